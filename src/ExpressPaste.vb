Public Class ExpressPaste

    ''' <summary>
    ''' The reverse of minibar's Minibarexit_Click: the main window hides and the bar is shown.
    ''' </summary>
    Private Sub Minibaropen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minibaropen.Click
        Me.Hide()
        minibar.Show()
    End Sub
End Class
