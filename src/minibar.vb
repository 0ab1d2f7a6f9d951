''' <summary>
''' Implements a narrow vertical toolbar form that sits at the top-right corner of the primary
''' screen and acts as a compact front end for the ExpressPaste form. Each numbered MinibarN button,
''' from 1 to 18, copies the text of the matching TextBoxN on the ExpressPaste default instance to
''' the clipboard, so this form holds no text of its own and depends on those eighteen text boxes
''' existing. The exit button swaps back to ExpressPaste, and two further buttons open web pages in
''' the browser.
''' </summary>
Public Class minibar
    Private Sub minibar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The size has to be set first, because the next line computes the horizontal position
        ' from Me.Width.
        Me.Size = New Size(59, 665)
        ' WorkingArea leaves out the taskbar, so subtracting the width makes the form flush with
        ' the usable right edge. For example, a working-area right of 1920 and a width of 59 give
        ' an x of 1861.
        Dim xpos As Integer = Screen.PrimaryScreen.WorkingArea.Right - Me.Width
        ' Using the working-area top instead of 0 keeps the form below a taskbar docked at the top
        ' of the screen.
        Dim ypos As Integer = Screen.PrimaryScreen.WorkingArea.Top
        Me.Location = New Point(xpos, ypos)
    End Sub

#Region "Funciones"

    ''' <summary>
    ''' Hiding rather than closing keeps this instance alive, so it can be shown again later with
    ''' its state intact.
    ''' </summary>
    Private Sub Minibarexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibarexit.Click
        Me.Hide()
        ExpressPaste.Show()
    End Sub

    Private Sub Minibar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar1.Click
        ' The clipboard is cleared before the check so that clicking with an empty TextBox1 leaves
        ' the clipboard empty instead of still holding earlier content. The empty branch is needed
        ' because Clipboard.SetText raises an ArgumentException for an empty string.
        Clipboard.Clear()
        If ExpressPaste.TextBox1.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox1.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same clear-then-copy pattern as Minibar1_Click. MinibarN is tied to ExpressPaste.TextBoxN,
    ''' so renaming or removing a text box on that form breaks the matching handler here.
    ''' </summary>
    Private Sub Minibar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar2.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox2.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox2.Text)
        End If
    End Sub

    Private Sub Minibar3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar3.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox3.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox3.Text)
        End If
    End Sub

    Private Sub Minibar4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar4.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox4.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox4.Text)
        End If
    End Sub

    Private Sub Minibar5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar5.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox5.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox5.Text)
        End If
    End Sub

    Private Sub Minibar6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar6.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox6.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox6.Text)
        End If
    End Sub

    Private Sub Minibar7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar7.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox7.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox7.Text)
        End If
    End Sub

    ''' <summary>
    ''' A whitespace-only text box is not treated as empty by this check, so its spaces are still
    ''' copied.
    ''' </summary>
    Private Sub Minibar8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar8.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox8.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox8.Text)
        End If
    End Sub

    Private Sub Minibar9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar9.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox9.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox9.Text)
        End If
    End Sub

    Private Sub Minibar10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar10.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox10.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox10.Text)
        End If
    End Sub

    Private Sub Minibar11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar11.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox11.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox11.Text)
        End If
    End Sub

    Private Sub Minibar12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar12.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox12.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox12.Text)
        End If
    End Sub

    Private Sub Minibar13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar13.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox13.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox13.Text)
        End If
    End Sub

    Private Sub Minibar14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar14.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox14.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox14.Text)
        End If
    End Sub

    Private Sub Minibar15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar15.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox15.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox15.Text)
        End If
    End Sub

    Private Sub Minibar16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar16.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox16.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox16.Text)
        End If
    End Sub

    Private Sub Minibar17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar17.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox17.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox17.Text)
        End If
    End Sub

    ''' <summary>
    ''' Last of the eighteen handlers. Adding a slot means adding both a TextBox19 on ExpressPaste
    ''' and a handler here following the same pattern.
    ''' </summary>
    Private Sub Minibar18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibar18.Click
        Clipboard.Clear()
        If ExpressPaste.TextBox18.Text = String.Empty Then
        Else
            Clipboard.SetText(ExpressPaste.TextBox18.Text)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Passing an http address to Process.Start on the .NET Framework goes through the shell, which
    ''' opens it in the user's default browser. It throws if no program is associated with web
    ''' addresses.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        System.Diagnostics.Process.Start("http://www.contoso-careers.example")
    End Sub

    ''' <summary>
    ''' Same shell-launch behaviour as Button1_Click, but with a different fixed web address.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        System.Diagnostics.Process.Start("http://www.facebook.com/pages/Express-Paste/100000000000001")
    End Sub
End Class
