''' <summary>
''' Tests the added forms by raising their private handlers the way a user would, then checking
''' Main's menu entries, the files in the per-test settings folder and where forms are placed. Each
''' test starts from fresh default forms.
''' </summary>
Public Class AddedFormsTests
    Inherits ProgramTest

    <Fact>
    Sub LowerBarShowsTheMutedNoteAndUpperBarHidesIt()
        Dim main = Forms.Main
        main.ShowLeft()
        Raise(main.lblSpeakerX, "OnMouseEnter")
        Dim note = Forms.frmMute
        Assert.True(note.Visible)
        Assert.Equal("Muted", note.lblInfoText.Text)
        ' The note sits 8 px to the right of the speaker label and 6 px below its top.
        Assert.Equal(main.Left + main.lblSpeakerX.Width + 8, note.Left)
        Assert.Equal(main.Top + main.lblSpeakerX.Top + 6, note.Top)
        ' Moving onto the upper part of the bar hides the note again.
        Raise(main.lbl25Cover, "OnMouseEnter")
        Assert.False(note.Visible)
    End Sub

    <Fact>
    Sub HidingABCFromTheFormTakesItOutOfTheMenuAndBack()
        Forms.Main.Show()
        Forms.frmAddWebSites.Show()
        Raise(Forms.frmAddWebSites.lblABC, "OnClick")
        Assert.True(File.Exists(Setting("ABC.txt")))
        ' Available reflects the entry's own setting, while Visible would read False whenever its
        ' menu is closed.
        Assert.False(Forms.Main.ABCNewsToolStripMenuItem.Available)
        Raise(Forms.frmAddWebSites.lblABC, "OnClick")
        Assert.False(File.Exists(Setting("ABC.txt")))
        Assert.True(Forms.Main.ABCNewsToolStripMenuItem.Available)
    End Sub

    <Fact>
    Sub CBSFileHidesCBSAtLoad()
        ' The file is written before Show so that it already exists when Main loads.
        File.WriteAllText(Setting("CBS.txt"), "Hide")
        Forms.Main.Show()
        Assert.False(Forms.Main.CBSNewsToolStripMenuItem.Available)
        ' The site form carries the hidden caption even though it was never shown.
        Assert.Equal("SHOW CBS News", Forms.frmAddWebSites.lblCBS.Text)
    End Sub

    <Fact>
    Sub SavingAnOwnSiteAddsItAndAnEmptyBoxRemovesIt()
        Forms.Main.Show()
        Dim sites = Forms.frmAddWebSites
        sites.Show()
        sites.txtNews1.Text = "bbc.com"
        Raise(sites.lblSave, "OnClick")
        Assert.Equal("bbc.com", File.ReadAllText(Setting("News1.txt")))
        Assert.True(Forms.Main.News1.Available)
        Assert.True(Forms.Main.News1a.Available)
        Assert.Equal("bbc.com", Forms.Main.News1.Text)
        Assert.Equal("bbc.com", Forms.Main.SaveNews1)
        ' Clearing the box and saving again removes the file, the entry and its separator.
        sites.txtNews1.Text = ""
        Raise(sites.lblSave, "OnClick")
        Assert.False(File.Exists(Setting("News1.txt")))
        Assert.False(Forms.Main.News1.Available)
        Assert.False(Forms.Main.News1a.Available)
    End Sub

    <Fact>
    Sub TouchscreenAndMouseSetTheBarsWidth()
        Forms.frmIntro.Show()
        ' This intro label opens the touchscreen choice, which then sets the bar's width.
        Raise(Forms.frmIntro.Label6, "OnClick")
        Dim optimize = Forms.frmOptimizeForTouchscreen
        Assert.True(optimize.Visible)
        Raise(optimize.lblTouchscreen, "OnClick")
        Assert.Equal("y", Forms.Main.swTouchscreen)
        Assert.Equal(60, Forms.Main.Width)
        Raise(optimize.lblMouse, "OnClick")
        Assert.Equal("n", Forms.Main.swTouchscreen)
        Assert.Equal(24, Forms.Main.Width)
    End Sub
End Class
