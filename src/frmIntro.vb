''' <summary>
''' Runs an intro window that unmutes sound on load and speaks a welcome prompt through Main.speak.
''' Clicking its labels reads their text aloud. Some labels open the helper forms frmText and
''' frmOptimizeForTouchscreen, placed just above this form. The form and lblMuteMyAds share one drag
''' state: mouse down sets it, mouse move applies it, and mouse up clears it. ContinueMe ends the
''' intro by showing Main's left bar and hiding both this form and frmText.
''' </summary>
Public Class frmIntro

    Private Sub Intro_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' DoEvents before and after Show lets pending window messages be handled, so the form can
        ' appear before speech begins.
        Application.DoEvents()
        Me.Show()
        Application.DoEvents()
        Main.unmute()
        Main.speak(lblMuteMyAds.Text + ", it is recommended that you first click Volume Control, and notification area.")
    End Sub

#Region "drag me shit"

    ''' <summary>
    ''' The drag flag and offsets are shared by the form's and the label's mouse handlers; mousex
    ''' and mousey store the cursor's offset from the form's top-left corner at mouse down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub dragDown()
        On Error Resume Next
        drag = True
        ' For example, a cursor at X=500 over a form at Left=300 gives mousex=200; moving the
        ' cursor to 550 then puts Left at 350, so the grab point stays under the cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub dragMove()
        On Error Resume Next
        ' The form moves only between a mouse down and the next mouse up; hovering alone leaves
        ' drag False.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub dragUp()
        drag = False
    End Sub

    Private Sub frmIntro_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        dragDown()
    End Sub

    Private Sub frmIntro_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        dragMove()
    End Sub

    Private Sub frmIntro_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        dragUp()
    End Sub

    ''' <summary>
    ''' The label receives its own mouse events instead of the form, so it forwards them to let the
    ''' form be dragged by the label too.
    ''' </summary>
    Private Sub lblMuteMyAds_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lblMuteMyAds.MouseDown
        dragDown()
    End Sub

    Private Sub lblMuteMyAds_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lblMuteMyAds.MouseMove
        dragMove()
    End Sub

    Private Sub lblMuteMyAds_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lblMuteMyAds.MouseUp
        dragUp()
    End Sub

#End Region

    Private Sub frmIntro_DoubleClick(sender As System.Object, e As System.EventArgs) Handles Me.DoubleClick
        Main.speak("")
    End Sub

    Private Sub lblzalraLin_Click(sender As System.Object, e As System.EventArgs) Handles lblzalraLin.Click
        ' If Process.Start throws, the error is silently skipped.
        On Error Resume Next
        System.Diagnostics.Process.Start("http://zalraLin.example")
    End Sub

    Private Sub lblVersion_Click(sender As System.Object, e As System.EventArgs) Handles lblVersion.Click
        Main.speak(lblMuteMyAds.Text + ", " + lblVersion.Text)
    End Sub

    Private Sub lblMute_Click(sender As System.Object, e As System.EventArgs) Handles lblMute.Click
        Main.speak(lblMute.Text)
    End Sub

    Private Sub lblChange_Click(sender As System.Object, e As System.EventArgs) Handles lblChange.Click
        Main.speak(lblChange.Text)
    End Sub

    Private Sub Muted()
        Main.mute()
        Main.SoundMuted()
    End Sub

    Private Sub lblWorks_Click(sender As System.Object, e As System.EventArgs) Handles lblWorks.Click
        Main.speak(lblWorks.Text)
    End Sub

    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs) Handles Label5.Click
        SpeakNotification()
    End Sub

    Private Sub lblContinue_Click(sender As System.Object, e As System.EventArgs) Handles lblContinue.Click
        ContinueMe()
    End Sub

    Private Sub ContinueMe()
        ' Each step still runs even if an earlier one raises an error.
        On Error Resume Next
        Main.unmute()
        Main.speak("")
        Main.ShowLeft()
        frmText.Hide()
        Me.Hide()
        ' lblGreen is hidden after frmText is, so it stays hidden the next time frmText is shown
        ' unless other code turns it back on.
        frmText.lblGreen.Visible = False
    End Sub

    Private Sub SpeakNotification()
        ' The label is filled before speaking so the spoken and displayed text match.
        frmText.lblText.Text = "The ""News Junkie"" icon is located in the notification area at the lower bottom right of your screen. Do you see it? You may have to first click on the small arrow poining up in the notification area to find the ""News Junkie"" icon. You can click on the icon at any time to show the 2 part gray bar at the VERY FAR LEFT of your screen. Try it now."
        Main.speak(frmText.lblText.Text)
        frmText.Left = Me.Left
        ' frmText's bottom edge sits 8 pixels above this form: with Me.Top=400 and Height=150, Top
        ' becomes 242.
        frmText.Top = Me.Top - frmText.Height - 8
        frmText.Show()
    End Sub

    Private Sub lblNotify_Click(sender As System.Object, e As System.EventArgs) Handles lblNotify.Click
        Main.speak("this is what the News Junkie icon looks like")
    End Sub

    Private Sub TryIt()
        ' The left bar is shown first, so it is already visible when the spoken text describes it.
        Main.ShowLeft()
        Main.unmute()
        frmText.lblText.Text = "The 2 part gray vertical bar is now showing to the VERY FAR LEFT of your screen. Do you see it? To instantly ""mute"" sound, click or tap the LOWER darker gray bar, to ""unmute"" sound, click or tap the UPPER lighter gray bar, and you can then adjust the volume quickly."
        Main.speak(frmText.lblText.Text)
        frmText.Left = Me.Left
        frmText.Top = Me.Top - frmText.Height - 8
        frmText.Show()
    End Sub

    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs) Handles Label6.Click
        ' Placed the same way as frmText, left-aligned with this form and 8 pixels above it.
        frmOptimizeForTouchscreen.Left = Me.Left
        frmOptimizeForTouchscreen.Top = Me.Top - frmOptimizeForTouchscreen.Height - 8
        frmOptimizeForTouchscreen.Show()
    End Sub

    Private Sub Label9_Click(sender As System.Object, e As System.EventArgs) Handles Label9.Click
        ' After TryIt shows frmText, lblGreen on that form is hidden.
        TryIt()
        frmText.lblGreen.Visible = False
    End Sub

End Class
