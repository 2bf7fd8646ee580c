''' <summary>
''' Tests Main's load-time reading of setting files, its menu toggles and highlight, and how the bar
''' snaps, hides and reappears. The tests act on the forms through clicks, raised handlers and set
''' fields.
''' </summary>
Public Class MainTests
    Inherits ProgramTest

    <Fact>
    Sub OwnSiteFromNews1ShowsInTheMenuOnlyWhenTheFileIsThere()
        File.WriteAllText(Setting("News1.txt"), "bbc.com")
        Forms.Main.Show()
        Assert.True(Forms.Main.News1.Available)
        Assert.Equal("bbc.com", Forms.Main.News1.Text)
        Assert.True(Forms.Main.News1a.Available)
        ' There is no News3.txt, so the third custom entry and its separator stay hidden.
        Assert.False(Forms.Main.News3.Available)
        Assert.False(Forms.Main.News3a.Available)
    End Sub

    <Fact>
    Sub CustomizeYourContentHidesAndShowsGoogle()
        Dim main = Forms.Main
        main.Show()
        ' One toggle hides two entries, Google and Google1, and changes its own caption to the
        ' SHOW form.
        main.ShowGoogle.PerformClick()
        Assert.True(File.Exists(Setting("Google.txt")))
        Assert.False(main.Google.Available)
        Assert.False(main.Google1.Available)
        Assert.Equal("SHOW Google", main.ShowGoogle.Text)
        main.ShowGoogle.PerformClick()
        Assert.False(File.Exists(Setting("Google.txt")))
        Assert.True(main.Google.Available)
        Assert.True(main.Google1.Available)
    End Sub

    <Fact>
    Sub YouTubeFileHidesYouTubeAtLoad()
        File.WriteAllText(Setting("YouTube.txt"), "Hide")
        Forms.Main.Show()
        Assert.False(Forms.Main.YouTube.Available)
        Assert.Equal("SHOW YouTube", Forms.Main.ShowYouTube.Text)
    End Sub

    <Fact>
    Sub OpeningASiteMovesTheHighlight()
        Dim main = Forms.Main
        main.Show()
        Dim sites = {main.CNNToolStripMenuItem, main.FoxNewsToolStripMenuItem, main.ABCNewsToolStripMenuItem, main.CBSNewsToolStripMenuItem, main.MSNBCNewsToolStripMenuItem}
        ' Opening CNN again after all five sites checks that the highlight moves back and that the
        ' site opened before it loses it.
        For Each opened In sites.Concat(sites.Take(1))
            opened.PerformClick()
            For Each site In sites
                Assert.Equal(If(site Is opened, Color.WhiteSmoke, Color.White), site.BackColor)
            Next
        Next
    End Sub

    <Fact>
    Sub ReleasingTheBarSnapsItIntoPlace()
        Dim main = Forms.Main
        main.Show()
        Dim release = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
        main.Location = New Point(31, 100)
        ' At x 31 the bar snaps left to x 0, and its top of 100 is kept.
        Raise(main, "OnMouseUp", release)
        Assert.Equal(New Point(0, 100), main.Location)
        main.Location = New Point(-10, 31)
        ' At y 31 the bar snaps to the top, and the hidden position x -10 is kept.
        Raise(main, "OnMouseUp", release)
        Assert.Equal(New Point(-10, 0), main.Location)
        main.taskbarHeight = 40
        main.Location = New Point(main.screenWidth, main.screenHeight - main.Height + 1)
        Raise(main, "OnMouseUp", release)
        Assert.Equal(main.screenWidth - main.Width, main.Left)
        ' With a taskbar height of 40 the bar stops 48 px above the bottom; for a screen height of
        ' 1080 and a bar height of 300, its top is 1080 - 300 - 48 = 732.
        Assert.Equal(main.screenHeight - main.Height - 48, main.Top)
    End Sub

    <Fact>
    Sub DoubleClickHidesTheBarAndAClickBringsItBack()
        Dim main = Forms.Main
        main.ShowLeft()
        Raise(main, "OnDoubleClick")
        Assert.Equal("y", main.swHide)
        ' A double-click moves the bar to x -10, sets swHide and shows the "now invisible" text.
        Assert.Equal(-10, main.Left)
        Assert.True(Forms.frmText.Visible)
        Assert.StartsWith("The 2 part gray bar is now invisible.", Forms.frmText.lblText.Text)
        Raise(main.Timer1, "OnTick")
        ' While swHide is "y", a tick leaves the bar at -10.
        Assert.Equal(-10, main.Left)
        Raise(main, "OnClick")
        Assert.Equal(0, main.Left)
        Assert.Equal("n", main.swHide)
        Forms.frmText.Hide()
        Raise(main, "OnDoubleClick")
        ' After the text form has been hidden once, a second double-click leaves it hidden.
        Assert.False(Forms.frmText.Visible)
        main.swHide = "n"
        Raise(main.Timer1, "OnTick")
        ' With swHide set back to "n", a tick keeps the bar at 0.
        Assert.Equal(0, main.Left)
    End Sub

    <Fact>
    Sub TrayIconShowsTheBar()
        Dim main = Forms.Main
        main.swHide = "y"
        Raise(main.NotifyIcon1, "OnClick")
        Assert.True(main.Visible)
        ' A tray click shows the bar at the left edge, 196 px down, and clears swHide.
        Assert.Equal(New Point(0, 196), main.Location)
        Assert.Equal("n", main.swHide)
    End Sub

    <Fact>
    Sub ExitClosesTheForms()
        Dim main = Forms.Main, intro = Forms.frmIntro, text = Forms.frmText
        intro.Show()
        main.ShowLeft()
        text.Show()
        ' Exit disposes Main, the intro and the text form together.
        main.ExitMMAprogram.PerformClick()
        Assert.True(main.IsDisposed)
        Assert.True(intro.IsDisposed)
        Assert.True(text.IsDisposed)
    End Sub
End Class
