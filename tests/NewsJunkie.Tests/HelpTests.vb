''' <summary>
''' Tests the help texts shown in frmText and the intro's choices: which text appears, where frmText
''' is placed relative to the bar or the intro, and which of its markers show.
''' </summary>
Public Class HelpTests
    Inherits ProgramTest

    <Fact>
    Sub HowToDragShowsItsTextAboveTheBarWithTheBlueSquare()
        Forms.Main.ShowLeft()
        Forms.Main.HowToDrag.PerformClick()
        Dim text = Forms.frmText
        Assert.StartsWith("To drag,", text.lblText.Text)
        ' The text form is placed so that its bottom edge is 8 px above the bar's top.
        Assert.Equal(Forms.Main.Top - text.Height - 8, text.Top)
        Assert.True(text.lblGreen.Visible)
        ' The drag help shows the blue square and hides the icon, while the hide-invisible help
        ' shows both the icon and the up arrow.
        Assert.False(text.lblIcon.Visible)
    End Sub

    <Fact>
    Sub HowToHideInvisibleShowsTheIconAndTheRedXClosesIt()
        Forms.Main.ShowLeft()
        Forms.Main.HowToHideInvisibleToolStripMenuItem.PerformClick()
        Dim text = Forms.frmText
        Assert.StartsWith("To make the 2 part gray bar invisible", text.lblText.Text)
        Assert.True(text.lblIcon.Visible)
        Assert.True(text.lblUpArrow.Visible)
        Raise(text.lblRedX, "OnClick")
        ' The red X disposes the text form rather than just hiding it.
        Assert.True(text.IsDisposed)
    End Sub

    <Fact>
    Sub ContinueShowsTheBarAndHidesTheIntro()
        Dim intro = Forms.frmIntro
        intro.Show()
        Raise(intro.Label5, "OnClick")
        Assert.True(Forms.frmText.Visible)
        Assert.Equal(intro.Top - Forms.frmText.Height - 8, Forms.frmText.Top)
        Raise(intro.lblContinue, "OnClick")
        Assert.True(Forms.Main.Visible)
        ' Continue puts the bar at the left edge, 212 px down.
        Assert.Equal(New Point(0, 212), Forms.Main.Location)
        Assert.False(intro.Visible)
        Assert.False(Forms.frmText.Visible)
    End Sub

    <Fact>
    Sub VolumeControlShowsTheBarAndItsHelp()
        Forms.frmIntro.Show()
        Raise(Forms.frmIntro.Label9, "OnClick")
        Assert.True(Forms.Main.Visible)
        Assert.True(Forms.frmText.Visible)
        Assert.StartsWith("The 2 part gray vertical bar is now showing", Forms.frmText.lblText.Text)
    End Sub
End Class
