<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class minibar
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(minibar))
        Me.Minibar15 = New System.Windows.Forms.Button
        Me.Minibar14 = New System.Windows.Forms.Button
        Me.Minibar13 = New System.Windows.Forms.Button
        Me.Minibar12 = New System.Windows.Forms.Button
        Me.Minibar11 = New System.Windows.Forms.Button
        Me.Minibar10 = New System.Windows.Forms.Button
        Me.Minibar9 = New System.Windows.Forms.Button
        Me.Minibar8 = New System.Windows.Forms.Button
        Me.Minibar7 = New System.Windows.Forms.Button
        Me.Minibar6 = New System.Windows.Forms.Button
        Me.Minibar5 = New System.Windows.Forms.Button
        Me.Minibar4 = New System.Windows.Forms.Button
        Me.Minibar3 = New System.Windows.Forms.Button
        Me.Minibar2 = New System.Windows.Forms.Button
        Me.Minibar1 = New System.Windows.Forms.Button
        Me.Minibar16 = New System.Windows.Forms.Button
        Me.Minibar17 = New System.Windows.Forms.Button
        Me.Minibar18 = New System.Windows.Forms.Button
        Me.Minibarexit = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Minibar15
        '
        Me.Minibar15.Image = CType(resources.GetObject("Minibar15.Image"), System.Drawing.Image)
        Me.Minibar15.Location = New System.Drawing.Point(8, 445)
        Me.Minibar15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar15.Name = "Minibar15"
        Me.Minibar15.Size = New System.Drawing.Size(36, 23)
        Me.Minibar15.TabIndex = 119
        Me.Minibar15.UseVisualStyleBackColor = True
        '
        'Minibar14
        '
        Me.Minibar14.Image = CType(resources.GetObject("Minibar14.Image"), System.Drawing.Image)
        Me.Minibar14.Location = New System.Drawing.Point(8, 416)
        Me.Minibar14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar14.Name = "Minibar14"
        Me.Minibar14.Size = New System.Drawing.Size(36, 23)
        Me.Minibar14.TabIndex = 118
        Me.Minibar14.UseVisualStyleBackColor = True
        '
        'Minibar13
        '
        Me.Minibar13.Image = CType(resources.GetObject("Minibar13.Image"), System.Drawing.Image)
        Me.Minibar13.Location = New System.Drawing.Point(8, 387)
        Me.Minibar13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar13.Name = "Minibar13"
        Me.Minibar13.Size = New System.Drawing.Size(36, 23)
        Me.Minibar13.TabIndex = 117
        Me.Minibar13.UseVisualStyleBackColor = True
        '
        'Minibar12
        '
        Me.Minibar12.Image = CType(resources.GetObject("Minibar12.Image"), System.Drawing.Image)
        Me.Minibar12.Location = New System.Drawing.Point(8, 358)
        Me.Minibar12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar12.Name = "Minibar12"
        Me.Minibar12.Size = New System.Drawing.Size(36, 23)
        Me.Minibar12.TabIndex = 116
        Me.Minibar12.UseVisualStyleBackColor = True
        '
        'Minibar11
        '
        Me.Minibar11.Image = CType(resources.GetObject("Minibar11.Image"), System.Drawing.Image)
        Me.Minibar11.Location = New System.Drawing.Point(8, 329)
        Me.Minibar11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar11.Name = "Minibar11"
        Me.Minibar11.Size = New System.Drawing.Size(36, 23)
        Me.Minibar11.TabIndex = 115
        Me.Minibar11.UseVisualStyleBackColor = True
        '
        'Minibar10
        '
        Me.Minibar10.Image = CType(resources.GetObject("Minibar10.Image"), System.Drawing.Image)
        Me.Minibar10.Location = New System.Drawing.Point(8, 300)
        Me.Minibar10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar10.Name = "Minibar10"
        Me.Minibar10.Size = New System.Drawing.Size(36, 23)
        Me.Minibar10.TabIndex = 114
        Me.Minibar10.UseVisualStyleBackColor = True
        '
        'Minibar9
        '
        Me.Minibar9.Image = CType(resources.GetObject("Minibar9.Image"), System.Drawing.Image)
        Me.Minibar9.Location = New System.Drawing.Point(8, 271)
        Me.Minibar9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar9.Name = "Minibar9"
        Me.Minibar9.Size = New System.Drawing.Size(36, 23)
        Me.Minibar9.TabIndex = 113
        Me.Minibar9.UseVisualStyleBackColor = True
        '
        'Minibar8
        '
        Me.Minibar8.Image = CType(resources.GetObject("Minibar8.Image"), System.Drawing.Image)
        Me.Minibar8.Location = New System.Drawing.Point(8, 242)
        Me.Minibar8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar8.Name = "Minibar8"
        Me.Minibar8.Size = New System.Drawing.Size(36, 23)
        Me.Minibar8.TabIndex = 112
        Me.Minibar8.UseVisualStyleBackColor = True
        '
        'Minibar7
        '
        Me.Minibar7.Image = CType(resources.GetObject("Minibar7.Image"), System.Drawing.Image)
        Me.Minibar7.Location = New System.Drawing.Point(8, 213)
        Me.Minibar7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar7.Name = "Minibar7"
        Me.Minibar7.Size = New System.Drawing.Size(36, 23)
        Me.Minibar7.TabIndex = 111
        Me.Minibar7.UseVisualStyleBackColor = True
        '
        'Minibar6
        '
        Me.Minibar6.Image = CType(resources.GetObject("Minibar6.Image"), System.Drawing.Image)
        Me.Minibar6.Location = New System.Drawing.Point(8, 184)
        Me.Minibar6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar6.Name = "Minibar6"
        Me.Minibar6.Size = New System.Drawing.Size(36, 23)
        Me.Minibar6.TabIndex = 110
        Me.Minibar6.UseVisualStyleBackColor = True
        '
        'Minibar5
        '
        Me.Minibar5.Image = CType(resources.GetObject("Minibar5.Image"), System.Drawing.Image)
        Me.Minibar5.Location = New System.Drawing.Point(8, 155)
        Me.Minibar5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar5.Name = "Minibar5"
        Me.Minibar5.Size = New System.Drawing.Size(36, 23)
        Me.Minibar5.TabIndex = 109
        Me.Minibar5.UseVisualStyleBackColor = True
        '
        'Minibar4
        '
        Me.Minibar4.Image = CType(resources.GetObject("Minibar4.Image"), System.Drawing.Image)
        Me.Minibar4.Location = New System.Drawing.Point(8, 126)
        Me.Minibar4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar4.Name = "Minibar4"
        Me.Minibar4.Size = New System.Drawing.Size(36, 23)
        Me.Minibar4.TabIndex = 108
        Me.Minibar4.UseVisualStyleBackColor = True
        '
        'Minibar3
        '
        Me.Minibar3.Image = CType(resources.GetObject("Minibar3.Image"), System.Drawing.Image)
        Me.Minibar3.Location = New System.Drawing.Point(8, 97)
        Me.Minibar3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar3.Name = "Minibar3"
        Me.Minibar3.Size = New System.Drawing.Size(36, 23)
        Me.Minibar3.TabIndex = 107
        Me.Minibar3.UseVisualStyleBackColor = True
        '
        'Minibar2
        '
        Me.Minibar2.Image = CType(resources.GetObject("Minibar2.Image"), System.Drawing.Image)
        Me.Minibar2.Location = New System.Drawing.Point(8, 70)
        Me.Minibar2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar2.Name = "Minibar2"
        Me.Minibar2.Size = New System.Drawing.Size(36, 23)
        Me.Minibar2.TabIndex = 106
        Me.Minibar2.UseVisualStyleBackColor = True
        '
        'Minibar1
        '
        Me.Minibar1.Image = CType(resources.GetObject("Minibar1.Image"), System.Drawing.Image)
        Me.Minibar1.Location = New System.Drawing.Point(8, 41)
        Me.Minibar1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar1.Name = "Minibar1"
        Me.Minibar1.Size = New System.Drawing.Size(36, 23)
        Me.Minibar1.TabIndex = 105
        Me.Minibar1.UseVisualStyleBackColor = True
        '
        'Minibar16
        '
        Me.Minibar16.Image = CType(resources.GetObject("Minibar16.Image"), System.Drawing.Image)
        Me.Minibar16.Location = New System.Drawing.Point(8, 474)
        Me.Minibar16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar16.Name = "Minibar16"
        Me.Minibar16.Size = New System.Drawing.Size(36, 23)
        Me.Minibar16.TabIndex = 120
        Me.Minibar16.UseVisualStyleBackColor = True
        '
        'Minibar17
        '
        Me.Minibar17.Image = CType(resources.GetObject("Minibar17.Image"), System.Drawing.Image)
        Me.Minibar17.Location = New System.Drawing.Point(8, 503)
        Me.Minibar17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar17.Name = "Minibar17"
        Me.Minibar17.Size = New System.Drawing.Size(36, 23)
        Me.Minibar17.TabIndex = 121
        Me.Minibar17.UseVisualStyleBackColor = True
        '
        'Minibar18
        '
        Me.Minibar18.Image = CType(resources.GetObject("Minibar18.Image"), System.Drawing.Image)
        Me.Minibar18.Location = New System.Drawing.Point(8, 532)
        Me.Minibar18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibar18.Name = "Minibar18"
        Me.Minibar18.Size = New System.Drawing.Size(36, 23)
        Me.Minibar18.TabIndex = 122
        Me.Minibar18.UseVisualStyleBackColor = True
        '
        'Minibarexit
        '
        Me.Minibarexit.Image = CType(resources.GetObject("Minibarexit.Image"), System.Drawing.Image)
        Me.Minibarexit.Location = New System.Drawing.Point(8, 12)
        Me.Minibarexit.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minibarexit.Name = "Minibarexit"
        Me.Minibarexit.Size = New System.Drawing.Size(36, 23)
        Me.Minibarexit.TabIndex = 123
        Me.Minibarexit.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(8, 577)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(36, 23)
        Me.Button1.TabIndex = 124
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(8, 606)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(36, 23)
        Me.Button2.TabIndex = 125
        Me.Button2.UseVisualStyleBackColor = True
        '
        'minibar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(53, 641)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Minibarexit)
        Me.Controls.Add(Me.Minibar18)
        Me.Controls.Add(Me.Minibar17)
        Me.Controls.Add(Me.Minibar16)
        Me.Controls.Add(Me.Minibar15)
        Me.Controls.Add(Me.Minibar14)
        Me.Controls.Add(Me.Minibar13)
        Me.Controls.Add(Me.Minibar12)
        Me.Controls.Add(Me.Minibar11)
        Me.Controls.Add(Me.Minibar10)
        Me.Controls.Add(Me.Minibar9)
        Me.Controls.Add(Me.Minibar8)
        Me.Controls.Add(Me.Minibar7)
        Me.Controls.Add(Me.Minibar6)
        Me.Controls.Add(Me.Minibar5)
        Me.Controls.Add(Me.Minibar4)
        Me.Controls.Add(Me.Minibar3)
        Me.Controls.Add(Me.Minibar2)
        Me.Controls.Add(Me.Minibar1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "minibar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "EP Mini"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Minibar15 As System.Windows.Forms.Button
    Friend WithEvents Minibar14 As System.Windows.Forms.Button
    Friend WithEvents Minibar13 As System.Windows.Forms.Button
    Friend WithEvents Minibar12 As System.Windows.Forms.Button
    Friend WithEvents Minibar11 As System.Windows.Forms.Button
    Friend WithEvents Minibar10 As System.Windows.Forms.Button
    Friend WithEvents Minibar9 As System.Windows.Forms.Button
    Friend WithEvents Minibar8 As System.Windows.Forms.Button
    Friend WithEvents Minibar7 As System.Windows.Forms.Button
    Friend WithEvents Minibar6 As System.Windows.Forms.Button
    Friend WithEvents Minibar5 As System.Windows.Forms.Button
    Friend WithEvents Minibar4 As System.Windows.Forms.Button
    Friend WithEvents Minibar3 As System.Windows.Forms.Button
    Friend WithEvents Minibar2 As System.Windows.Forms.Button
    Friend WithEvents Minibar1 As System.Windows.Forms.Button
    Friend WithEvents Minibar16 As System.Windows.Forms.Button
    Friend WithEvents Minibar17 As System.Windows.Forms.Button
    Friend WithEvents Minibar18 As System.Windows.Forms.Button
    Friend WithEvents Minibarexit As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
