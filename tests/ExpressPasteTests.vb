<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The jobs of the program, through the default instances (My.Forms) that its own code joins.
''' </summary>
Public Class ExpressPasteTests
    ''' <summary>
    ''' The default form instances are shared by every test, so tests run one at a time; assigning
    ''' Nothing to one disposes it, and the next access creates a fresh form.
    ''' </summary>
    Private ReadOnly Forms As Global.ExpressPaste.My.MyProject.MyForms = Global.ExpressPaste.My.MyProject.Forms
    Private ReadOnly Settings As Global.ExpressPaste.My.MySettings = Global.ExpressPaste.My.MySettings.Default

    <Fact>
    Public Sub StartShowsTheSavedSnippets()
        For i = 1 To 18
            Settings("TextBox" & i) = "saved " & i
        Next
        ' A form left open by another test would keep its old text, so a fresh instance has to
        ' read the 18 values saved above.
        Forms.ExpressPaste = Nothing
        Forms.ExpressPaste.Show()
        For i = 1 To 18
            Assert.Equal("saved " & i, Forms.ExpressPaste.Controls("TextBox" & i).Text)
        Next
    End Sub

    <Fact>
    Public Sub TypedTextReachesTheSettingOfTheSameName()
        Forms.ExpressPaste.Show()
        For i = 1 To 18
            ' No save call follows the typing, so each box is expected to write its setting as
            ' soon as its text changes.
            Forms.ExpressPaste.Controls("TextBox" & i).Text = "typed " & i
        Next
        For i = 1 To 18
            Assert.Equal("typed " & i, Settings("TextBox" & i))
        Next
    End Sub

    <Fact>
    Public Sub MainButtonOpensTheMiniBar()
        Forms.minibar.Hide()
        Forms.ExpressPaste.Show()
        Forms.ExpressPaste.Minibaropen.PerformClick()
        Assert.False(Forms.ExpressPaste.Visible)
        Assert.True(Forms.minibar.Visible)
    End Sub

    <Fact>
    Public Sub MiniBarDocksAtTheTopRight()
        Forms.minibar = Nothing
        Forms.minibar.Show()
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Assert.Equal(New Size(59, 665), Forms.minibar.Size)
        ' With a working area whose right edge is at 1920 and whose top is at 0, the bar sits at
        ' (1861, 0), flush with that right edge.
        Assert.Equal(New Point(area.Right - 59, area.Top), Forms.minibar.Location)
    End Sub

    <Fact>
    Public Sub EachMiniBarButtonCopiesItsOwnBox()
        Forms.ExpressPaste.Show()
        Forms.minibar.Show()
        For i = 1 To 18
            Forms.ExpressPaste.Controls("TextBox" & i).Text = "snippet " & i
        Next
        For i = 1 To 18
            ' The button numbered i pairs with TextBox i, for all 18 pairs.
            CType(Forms.minibar.Controls("Minibar" & i), Button).PerformClick()
            Assert.Equal("snippet " & i, Clipboard.GetText())
        Next

        Clipboard.SetText("earlier")
        Forms.ExpressPaste.TextBox3.Text = ""
        Forms.minibar.Minibar3.PerformClick()
        ' An empty box must also clear the clipboard, not leave "earlier" on it.
        Assert.False(Clipboard.ContainsText())
    End Sub

    <Fact>
    Public Sub ExitButtonLeavesTheMiniBar()
        Forms.ExpressPaste.Hide()
        Forms.minibar.Show()
        Forms.minibar.Minibarexit.PerformClick()
        Assert.False(Forms.minibar.Visible)
        Assert.True(Forms.ExpressPaste.Visible)
    End Sub
End Class
