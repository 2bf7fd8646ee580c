''' <summary>
''' Lets the user hide or show Main's five built-in news menu entries and set captions for three
''' custom site entries. Load copies Main's saved captions into the boxes. A label click flips its
''' entry: the label's caption alone records the state, a hide writes a "Hide" file through
''' Main.WriteMe and a show deletes that file from the NewsJunkie folder under Main.ApplicationData.
''' Save writes or deletes each custom file and updates Main's entry, separator and saved caption.
''' The public Hide methods set the hidden state without touching files.
''' </summary>
Public Class frmAddWebSites

    Private Sub frmAddWebSites_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Load runs only before the form is first shown, so the boxes are filled from the saved
        ' captions once per form instance.
        txtNews1.Text = Main.SaveNews1
        txtNews2.Text = Main.SaveNews2
        txtNews3.Text = Main.SaveNews3
    End Sub

    Public Sub HideABC()
        HideSite(lblABC, Main.ABCNewsToolStripMenuItem)
    End Sub

    Public Sub HideCBS()
        HideSite(lblCBS, Main.CBSNewsToolStripMenuItem)
    End Sub

    Public Sub HideCNN()
        HideSite(lblCNN, Main.CNNToolStripMenuItem)
    End Sub

    Public Sub HideFox()
        HideSite(lblFox, Main.FoxNewsToolStripMenuItem)
    End Sub

    Public Sub HideNBC()
        ' The NBC label pairs with the MSNBC menu entry, and its click uses NBC.txt.
        HideSite(lblNBC, Main.MSNBCNewsToolStripMenuItem)
    End Sub

    Private Sub HideSite(lbl As Label, item As ToolStripMenuItem)
        item.Visible = False
        ' ToggleSite compares against this exact caption, so for an entry whose text is "CBS News"
        ' the hidden caption is "SHOW CBS News".
        lbl.Text = "SHOW " & item.Text
        lbl.Image = My.Resources.SquareGray
    End Sub

    Private Sub ShowSite(lbl As Label, item As ToolStripMenuItem)
        item.Visible = True
        ' Any caption other than the SHOW form counts as shown when the label is next clicked.
        lbl.Text = " (Hide) " & item.Text
        lbl.Image = item.Image
    End Sub

    ''' <summary>
    ''' The caption is the only record of state, as in Main's Customize Your Content toggles. The
    ''' file's name is the one that Main's Load checks.
    ''' </summary>
    Private Sub ToggleSite(lbl As Label, item As ToolStripMenuItem, fileName As String)
        ' DeleteFile raises an error when the file is absent, and this lets the toggle finish
        ' anyway.
        On Error Resume Next
        If lbl.Text = "SHOW " & item.Text Then
            ShowSite(lbl, item)
            My.Computer.FileSystem.DeleteFile(Main.ApplicationData & "\NewsJunkie\" & fileName)
        Else
            HideSite(lbl, item)
            ' Every hide writes the same "Hide" text, so the file's presence is what marks the
            ' site as hidden.
            Main.WriteMe(fileName, "Hide")
        End If
    End Sub

    Private Sub lblABC_Click(sender As System.Object, e As System.EventArgs) Handles lblABC.Click
        ToggleSite(lblABC, Main.ABCNewsToolStripMenuItem, "ABC.txt")
    End Sub

    Private Sub lblCBS_Click(sender As System.Object, e As System.EventArgs) Handles lblCBS.Click
        ToggleSite(lblCBS, Main.CBSNewsToolStripMenuItem, "CBS.txt")
    End Sub

    Private Sub lblCNN_Click(sender As System.Object, e As System.EventArgs) Handles lblCNN.Click
        ToggleSite(lblCNN, Main.CNNToolStripMenuItem, "CNN.txt")
    End Sub

    Private Sub lblFox_Click(sender As System.Object, e As System.EventArgs) Handles lblFox.Click
        ToggleSite(lblFox, Main.FoxNewsToolStripMenuItem, "Fox.txt")
    End Sub

    Private Sub lblNBC_Click(sender As System.Object, e As System.EventArgs) Handles lblNBC.Click
        ToggleSite(lblNBC, Main.MSNBCNewsToolStripMenuItem, "NBC.txt")
    End Sub

    ''' <summary>
    ''' A filled box writes its file and shows its entry with that caption. An empty box deletes the
    ''' file and hides the entry, as Main's Load does when the file is absent.
    ''' </summary>
    Private Sub SaveNews(txt As TextBox, item As ToolStripMenuItem, sep As ToolStripSeparator, fileName As String, ByRef MyText As Object)
        ' An empty box whose file was never written would raise an error on DeleteFile, and this
        ' lets the rest of the save go on.
        On Error Resume Next
        ' The caption is stored before the branch, so an empty box also stores "" and the next
        ' Load shows an empty box.
        MyText = txt.Text
        ' Only an exact empty string counts as empty; a box holding a single space writes a file
        ' and shows a blank entry.
        If txt.Text = "" Then
            item.Visible = False
            sep.Visible = False
            My.Computer.FileSystem.DeleteFile(Main.ApplicationData & "\NewsJunkie\" & fileName)
        Else
            Main.WriteMe(fileName, txt.Text)
            item.Text = txt.Text
            item.Visible = True
            sep.Visible = True
        End If
    End Sub

    Private Sub lblSave_Click(sender As System.Object, e As System.EventArgs) Handles lblSave.Click
        ' Each slot has its own entry, separator, file and saved caption, so clearing one box
        ' leaves the other two as they are.
        SaveNews(txtNews1, Main.News1, Main.News1a, "News1.txt", Main.SaveNews1)
        SaveNews(txtNews2, Main.News2, Main.News2a, "News2.txt", Main.SaveNews2)
        SaveNews(txtNews3, Main.News3, Main.News3a, "News3.txt", Main.SaveNews3)
    End Sub

    Private Sub lblRedX_Click(sender As Object, e As EventArgs) Handles lblRedX.Click
        ' Hiding keeps this instance and its label captions, so reopening it shows the same state.
        Me.Hide()
    End Sub

End Class
