' Runs a small draggable bar form that hugs the left screen edge and acts as a launcher for news
' and web sites, a speech helper and a volume mute switch. Preferences persist as small text files
' in a per-user application-data folder: a marker file's presence hides a site, and News1–News3
' files hold custom site names that Load reads back. Dragging is shared by the form and lbl25Cover
' through dragDown, dragMove and dragUp, which keep the cursor's offset in drag, mousex and
' mousey. Hiding depends on swHide and a negative Left, which Timer1, Main_Click and the tray icon
' undo.
Imports System.Runtime.InteropServices
Imports System.IO

''' <summary>
''' Form fields are mostly untyped Objects, so comparisons such as swHide = "n" and cnt99 &lt;&gt;
''' 99 are late-bound.
''' </summary>
Public Class Main

    ''' <summary>
    ''' Roaming application-data path, captured in New; every file path below is built from it.
    ''' </summary>
    Public ApplicationData
    Public MyPath
    Public UserName
    ''' <summary>
    ''' Volume commands for WM_APPCOMMAND; the command sits in the high word of lParam, which is why
    ''' each value ends in four zero hex digits.
    ''' </summary>
    Const APPCOMMAND_VOLUME_MUTE As Integer = &H80000 '524288
    Const APPCOMMAND_VOLUME_UP As Integer = &HA0000 '655360
    Const APPCOMMAND_VOLUME_DOWN As Integer = &H90000 '589824

    Const WM_APPCOMMAND As Integer = &H319 '793
    Public screenWidth As Integer
    Public screenHeight As Integer
    ''' <summary>
    ''' Vertical space the working area gives up, e.g. a 1080-pixel screen with a 1040-pixel working
    ''' area gives 40; used to keep the bar above it when snapping.
    ''' </summary>
    Public taskbarHeight
    Dim synth As New System.Speech.Synthesis.SpeechSynthesizer
    ''' <summary>
    ''' posX and posY hold the cursor at mouse-down so mouse-up can tell a tap from a drag; cnt99 is
    ''' set to 99 once the hide help has been shown.
    ''' </summary>
    Dim posX, posY, cnt99
    Public SaveNews1, SaveNews2, SaveNews3
    ''' <summary>
    ''' Flag strings "y"/"n"; swHide = "y" stops Timer1 from pulling the bar back on screen, and
    ''' swTouchscreen chooses the wider bar in Load.
    ''' </summary>
    Public swTouchscreen, swHide

    ''' <summary>
    ''' Win32 SendMessage used only to post WM_APPCOMMAND volume commands to this form's own window.
    ''' </summary>
    Declare Function SendMessageW Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr


    ''' <summary>
    ''' Drag state: mousex and mousey are the cursor's offset from the form's top-left corner at
    ''' mouse-down.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Public Sub New()
        ApplicationData = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        MyPath = ApplicationData & "\NewsJunkie\"
        UserName = System.Environment.UserName
        screenWidth = Screen.PrimaryScreen.Bounds.Width
        screenHeight = Screen.PrimaryScreen.Bounds.Height
        taskbarHeight = (My.Computer.Screen.Bounds.Height - My.Computer.Screen.WorkingArea.Height)

        posX = 0
        posY = 0
        cnt99 = 0
        SaveNews1 = ""
        SaveNews2 = ""
        SaveNews3 = ""
        swTouchscreen = "n"
        swHide = "n"
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Errors are swallowed by On Error Resume Next; the offset recorded here is what dragMove
    ''' subtracts.
    ''' </summary>
    Private Sub dragDown()

        On Error Resume Next
        drag = True
        ' Example: cursor at x 150 with the form at Left 100 stores 50, so the form keeps that
        ' 50-pixel grip point while it moves.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Repositions only while drag is set, so plain mouse moves over the form do nothing.
    ''' </summary>
    Private Sub dragMove()
        On Error Resume Next
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub dragUp()
        drag = False
    End Sub

    ''' <summary>
    ''' A click while the bar is pushed off the left edge brings it back and clears the hide flag so
    ''' Timer1 keeps it visible.
    ''' </summary>
    Private Sub Main_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        If Me.Left < 0 Then
            Me.Left = 0
            swHide = "n"
        End If
    End Sub

    ''' <summary>
    ''' playswish only sounds when Left is negative, so the swish marks hovering over a hidden bar.
    ''' </summary>
    Private Sub Main_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter

        playswish()


    End Sub

    ''' <summary>
    ''' The long help text is spoken and shown only on the first double-click; afterwards cnt99 is
    ''' 99 and the bar just hides.
    ''' </summary>
    Private Sub Main_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        If cnt99 <> 99 Then
            cnt99 = 99
            frmText.lblText.Text = "The 2 part gray bar is now invisible. To restore the 2 part gray bar, move the cursor to the VERY FAR LEFT of your screen just below this large gray rectangular box, and click or tap. Note: You can always show the 2 part gray bar by clicking on the News Junkie speaker icon in the notification area located at the bottom right of your screen."
            speak(frmText.lblText.Text)
            frmText.Left = Me.Left
            ' frmText is placed directly above the bar with an 8-pixel gap.
            frmText.Top = Me.Top - frmText.Height - 8
            frmText.Show()
        End If
        ' DoEvents lets the help form paint and speech start before the sound plays and the bar
        ' moves.
        Application.DoEvents()
        playswishYES()
        swHide = "y"
        ' Moving to -10 with swHide = "y" keeps the bar partly off screen; Timer1 leaves it there
        ' until Main_Click or the tray icon resets swHide.
        Me.Left = -10

    End Sub

    ''' <summary>
    ''' Starts a drag and records where the press happened; unlike lbl25Cover this path never uses
    ''' posX/posY for a tap test.
    ''' </summary>
    Private Sub Me_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        dragDown()
        posX = Cursor.Position.X
        posY = Cursor.Position.Y
    End Sub

    Private Sub Me_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        dragMove()
    End Sub

    ''' <summary>
    ''' After a drag the bar is snapped back into bounds: a Left between 1 and 31 goes to 0, a Top
    ''' under 32 goes to 0, and right or bottom overflow is clamped.
    ''' </summary>
    Private Sub Me_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        dragUp()
        frmMute.Visible = False
        If Me.Left < 32 And Me.Left > 0 Then
            Me.Left = 0
            swHide = "n"
        End If
        ' Example: screenHeight 1080, Height 80, taskbar 40; a Top of 1010 exceeds 1000 and is set
        ' to 1080 - 80 - 40 - 8 = 952.
        If Me.Top > screenHeight - Me.Height Then
            Me.Top = screenHeight - Me.Height - taskbarHeight - 8
        End If
        If Me.Top < 32 Then
            Me.Top = 0
        End If
        If Me.Left > screenWidth - Me.Width Then
            Me.Left = screenWidth - Me.Width
        End If
    End Sub

    ''' <summary>
    ''' Hovering this cover label unmutes, the counterpart to lblSpeakerX which mutes on hover.
    ''' </summary>
    Private Sub lbl25Cover_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl25Cover.MouseEnter
        unmute()
        Me.ActiveControl = lbl25Cover
        playclick()
    End Sub

    Private Sub lbl25Cover_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl25Cover.MouseDown
        dragDown()
        posX = Cursor.Position.X
        posY = Cursor.Position.Y
    End Sub

    Private Sub lbl25Cover_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl25Cover.MouseMove
        dragMove()
    End Sub

    ''' <summary>
    ''' The same control both drags and opens the menu; the difference is decided from how far the
    ''' cursor moved since mouse-down.
    ''' </summary>
    Private Sub lbl25Cover_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl25Cover.MouseUp
        dragUp()
        If Me.Left < 32 And Me.Left > 0 Then
            Me.Left = 0
            swHide = "n"
        End If
        frmMute.Visible = False
        ' Moving more than 8 pixels on either axis counts as a drag and skips the menu. Example:
        ' down at (100, 200), up at (105, 203) opens the menu; up at (120, 200) does not.
        If Math.Abs(posX - Windows.Forms.Cursor.Position.X) > 8 _
           Or Math.Abs(posY - Windows.Forms.Cursor.Position.Y) > 8 Then Exit Sub

        ' The context menu opens 8 pixels to the right of the bar, top-aligned with it.
        Context1.Show(Me.Left + Me.Width + 8, Me.Top)


    End Sub

    ''' <summary>
    ''' Errors are swallowed, so a missing folder or unreadable file leaves that item in its default
    ''' state and Load continues.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        If Directory.Exists(ApplicationData & "\NewsJunkie\") Then

        Else
            Directory.CreateDirectory(ApplicationData & "\NewsJunkie\")
        End If

        ' Each marker file means the user chose to hide that site; its absence leaves the site
        ' visible.
        If File.Exists(ApplicationData & "\NewsJunkie\ABC.txt") Then
            frmAddWebSites.HideABC()
        End If
        If File.Exists(ApplicationData & "\NewsJunkie\CBS.txt") Then
            frmAddWebSites.HideCBS()
        End If
        If File.Exists(ApplicationData & "\NewsJunkie\CNN.txt") Then
            frmAddWebSites.HideCNN()
        End If
        If File.Exists(ApplicationData & "\NewsJunkie\Fox.txt") Then
            frmAddWebSites.HideFox()
        End If
        If File.Exists(ApplicationData & "\NewsJunkie\NBC.txt") Then
            frmAddWebSites.HideNBC()
        End If

        If File.Exists(ApplicationData & "\NewsJunkie\Google.txt") Then
            ShowGoogleNo()
        End If
        If File.Exists(ApplicationData & "\NewsJunkie\Facebook.txt") Then
            SHOWFaceBookNo()
        End If
        If File.Exists(ApplicationData & "\NewsJunkie\Twitter.txt") Then
            SHOWTwitterNo()
        End If
        If File.Exists(ApplicationData & "\NewsJunkie\YouTube.txt") Then
            SHOWYouTubeNo()
        End If

        ' Custom entries are read into SaveNews1–3, copied to the label, and the label plus its
        ' companion "a" label are shown together only when the file exists.
        If File.Exists(ApplicationData & "\NewsJunkie\News1.txt") Then
            ReadMe("News1.txt", SaveNews1)
            News1.Text = SaveNews1
            News1.Visible = True
            News1a.Visible = True
        Else
            News1.Visible = False
            News1a.Visible = False
        End If
        If File.Exists(ApplicationData & "\NewsJunkie\News2.txt") Then
            ReadMe("News2.txt", SaveNews2)
            News2.Text = SaveNews2
            News2.Visible = True
            News2a.Visible = True
        Else
            News2.Visible = False
            News2a.Visible = False
        End If
        If File.Exists(ApplicationData & "\NewsJunkie\News3.txt") Then
            ReadMe("News3.txt", SaveNews3)
            News3.Text = SaveNews3
            News3.Visible = True
            News3a.Visible = True
        Else
            News3.Visible = False
            News3a.Visible = False
        End If
        Application.DoEvents()
        ' swTouchscreen is public, so another form may set it before Load; "y" gives a 60-pixel
        ' bar and anything else 24.
        If swTouchscreen = "y" Then
            Me.Width = 60
        Else
            Me.Width = 24
        End If
        Me.Height = 80

        unmute()
    End Sub

    ''' <summary>
    ''' Reopens the menu at the same spot as lbl25Cover_MouseUp, used after a toggle so the changed
    ''' item is visible again.
    ''' </summary>
    Private Sub Context1Show()
        Context1.Show(Me.Left + Me.Width + 8, Me.Top)
    End Sub

    Public Sub GoogleOpen()
        Process.Start("http://google.com")
    End Sub

    Private Sub speakSoundOn()
        speak("on")
    End Sub

    ''' <summary>
    ''' volUp and volDown send one volume step each through the form's own handle, which serves as
    ''' the originating window in wParam.
    ''' </summary>
    Private Sub volUp()
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
    End Sub
    Private Sub volDown()
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
    End Sub
    ''' <summary>
    ''' Shows the bar at -60 first, then moves it to the left edge, with DoEvents between steps so
    ''' each move is processed before the next; swHide is cleared so Timer1 keeps it there.
    ''' </summary>
    Public Sub ShowLeft()
        Me.Left = -60
        Application.DoEvents()
        Me.Show()
        Application.DoEvents()
        Me.Left = 0
        Me.Top = 212
        Application.DoEvents()
        swHide = "n"
        Me.Show()
    End Sub

    ''' <summary>
    ''' Cancelling queued speech first means a new message replaces any one still playing instead of
    ''' queueing after it; the text is lowercased before speaking.
    ''' </summary>
    Public Sub speak(message)
        On Error Resume Next
        synth.SpeakAsyncCancelAll()
        synth.SpeakAsync(LCase(message))
    End Sub
    ''' <summary>
    ''' Cancels everything and queues a single space, leaving the synthesizer with an empty
    ''' utterance.
    ''' </summary>
    Public Sub StopSpeaking()
        On Error Resume Next
        synth.SpeakAsyncCancelAll()
        synth.SpeakAsync(" ")
    End Sub
    ''' <summary>
    ''' A step up then down leaves the level unchanged before the mute command is sent; VOLUME_MUTE
    ''' toggles, so calling this when already muted would unmute.
    ''' </summary>
    Public Sub mute()
        Application.DoEvents()
        volUp()
        Application.DoEvents()
        volDown()
        Application.DoEvents()
        Application.DoEvents()

        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_MUTE))
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Uses only the up/down round trip and sends no mute toggle, then hides the "Muted" popup.
    ''' </summary>
    Public Sub unmute()
        volUp()
        Application.DoEvents()
        volDown()
        Application.DoEvents()
        Application.DoEvents()
        frmMute.Visible = False
    End Sub
    ''' <summary>
    ''' Positions the "Muted" popup just right of lblSpeakerX (its width plus 8 pixels) and slightly
    ''' below its top.
    ''' </summary>
    Public Sub SoundMuted()
        frmMute.lblInfoText.Text = "Muted"
        frmMute.Left = Me.Left + lblSpeakerX.Width + 8
        frmMute.Top = Me.Top + lblSpeakerX.Top + 6
        frmMute.Show()
    End Sub

    ''' <summary>
    ''' Each news routine opens its site through the shell's default handler, then ControlALL resets
    ''' all five menu items to white so only the chosen one is marked WhiteSmoke.
    ''' </summary>
    Private Sub CNNnews()
        On Error Resume Next
        Process.Start("www.cnn.com")
        ControlALL()
        CNNToolStripMenuItem.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub FoxNews()
        On Error Resume Next
        Process.Start("www.foxnews.com")
        ControlALL()
        FoxNewsToolStripMenuItem.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub NBCNews()
        On Error Resume Next
        Process.Start("www.nbcnews.com")
        ControlALL()
        MSNBCNewsToolStripMenuItem.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub ABCnews()
        On Error Resume Next
        Process.Start("www.abcnews.com")
        ControlALL()
        ABCNewsToolStripMenuItem.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub CBSNews()
        On Error Resume Next
        Process.Start("www.cbsnews.com")
        ControlALL()
        CBSNewsToolStripMenuItem.BackColor = Color.WhiteSmoke
    End Sub

    ''' <summary>
    ''' Must run before highlighting one item; otherwise the previously chosen site would stay
    ''' marked too.
    ''' </summary>
    Private Sub ControlALL()
        CBSNewsToolStripMenuItem.BackColor = Color.White
        ABCNewsToolStripMenuItem.BackColor = Color.White
        MSNBCNewsToolStripMenuItem.BackColor = Color.White
        FoxNewsToolStripMenuItem.BackColor = Color.White
        CNNToolStripMenuItem.BackColor = Color.White
    End Sub


    Private Sub Google_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Google.Click
        On Error Resume Next
        Process.Start("www.google.com")
    End Sub

    ''' <summary>
    ''' Hovering the speaker label mutes at once, shows the popup and closes the menu;
    ''' lblSpeakerX_MouseLeave hides the popup again.
    ''' </summary>
    Private Sub lblSpeakerX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSpeakerX.MouseEnter
        lblSpeakerX.Focus()
        mute()
        SoundMuted()
        Context1.Hide()
    End Sub

    ''' <summary>
    ''' Disposes the synthesizer and tray icon, closes each helper form, and closes this form last;
    ''' errors are swallowed so one failing close does not stop the rest.
    ''' </summary>
    Public Sub ExitProgram()
        On Error Resume Next
        synth.Dispose()
        ' Mono's NotifyIcon does not join components, so closing this form would leave it in the tray.
        NotifyIcon1.Dispose()
        frmOptimizeForTouchscreen.Close()
        frmAddWebSites.Close()
        frmMute.Close()
        frmText.Close()
        frmIntro.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sends Escape twice, letting pending messages run in between.
    ''' </summary>
    Private Sub SendEscapeKeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        SendKeys.Send("{ESC}")
        Application.DoEvents()
        SendKeys.Send("{ESC}")
    End Sub

    ''' <summary>
    ''' Sounds play in the background from a file name relative to the working directory; a missing
    ''' file is ignored through On Error Resume Next.
    ''' </summary>
    Public Sub playclick()
        On Error Resume Next
        My.Computer.Audio.Play("clickpcm.wav", AudioPlayMode.Background)
    End Sub

    Public Sub playswish()
        On Error Resume Next
        If Me.Left < 0 Then My.Computer.Audio.Play("swish.wav", AudioPlayMode.Background)
    End Sub

    Public Sub playswishYES()
        On Error Resume Next
        My.Computer.Audio.Play("swish.wav", AudioPlayMode.Background)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ExitProgram()
    End Sub

    Private Sub HowToDrag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToDrag.Click
        frmText.lblText.Text = "To drag, place the cursor over the UPPER light gray bar or just to the RIGHT of the 2 part gray bar, press/hold/drag. IMPORTANT NOTE: If you are optimized for touchscreen, it is essential that you press your finger over the area to the RIGHT of the 2 part gray bar (about 1/2 inch away) and then press/hold/drag. To see your current target drag area, press and hold or just tap the Blue square."
        speak(frmText.lblText.Text)
        frmText.Left = Me.Left
        frmText.Top = Me.Top - frmText.Height - 8
        frmText.Show()
        frmText.lblGreen.Visible = True
        frmText.lblIcon.Visible = False
        frmText.lblUpArrow.Visible = False
    End Sub

    Private Sub HowToHideInvisibleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToHideInvisibleToolStripMenuItem.Click
        frmText.lblText.Text = "To make the 2 part gray bar invisible, DOUBLE click just to the RIGHT of the 2 part gray bar. There are 2 ways to get the 2 part gray bar back. (1) Tap or click to the VERY FAR LEFT of the screen where the 2 part gray bar was last seen. (2) Click on the ""News Junkie"" speaker icon in the notification area (if the speaker icon is hidden in the notification area, then click on the small up arrow first)."
        speak(frmText.lblText.Text)
        frmText.Left = Me.Left
        frmText.Top = Me.Top - frmText.Height - 8
        frmText.Show()
        frmText.lblIcon.Visible = True
        frmText.lblUpArrow.Visible = True
    End Sub

    Private Sub NotifyIcon1_BalloonTipClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon1.BalloonTipClicked

    End Sub

    ''' <summary>
    ''' Restores the bar from the tray: shows it at the left edge, clears swHide so Timer1 holds it
    ''' there, and runs unmute before the spoken confirmation.
    ''' </summary>
    Private Sub NotifyIcon1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon1.Click
        NotifyIcon1.ShowBalloonTip(2000)
        Me.Show()
        Me.Left = 0
        Me.Top = 196
        swHide = "n"
        unmute()
        speak("showing the News Junkie 2 part gray bar to the very far left of your screen")

    End Sub

    ''' <summary>
    ''' ByRef result: on any read error the error is swallowed and MyText keeps the value it had,
    ''' e.g. the empty string set in New.
    ''' </summary>
    Public Sub ReadMe(fileName, ByRef MyText)
        On Error Resume Next
        MyText = My.Computer.FileSystem.ReadAllText(ApplicationData & "\NewsJunkie\" & fileName)
    End Sub

    ''' <summary>
    ''' Append is False, so the file is replaced each time; the call creates it if absent.
    ''' </summary>
    Public Sub WriteMe(fileName, MyText)
        On Error Resume Next
        My.Computer.FileSystem.WriteAllText(ApplicationData & "\NewsJunkie\" & fileName, MyText, False)
    End Sub

    Private Sub ExitMMAprogram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMMAprogram.Click
        ExitProgram()
    End Sub

    Private Sub FaceBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaceBook.Click
        On Error Resume Next
        Process.Start("www.facebook.com")
    End Sub

    Private Sub Twitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Twitter.Click
        On Error Resume Next
        Process.Start("www.Twitter.com")
    End Sub

    ''' <summary>
    ''' The item's own caption is the state: "SHOW Google" means currently hidden, so the click
    ''' shows it and deletes the marker; otherwise it hides and writes the marker.
    ''' </summary>
    Private Sub ShowGoogle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowGoogle.Click
        On Error Resume Next
        If ShowGoogle.Text = "SHOW Google" Then
            ShowGoogleYes()
            ' If the marker is already gone, the delete error is swallowed by On Error Resume
            ' Next.
            My.Computer.FileSystem.DeleteFile(ApplicationData & "\NewsJunkie\Google.txt")
        Else
            ShowGoogleNo()
            WriteMe("Google.txt", "Hide")
        End If
        Context1Show()
    End Sub

    ''' <summary>
    ''' The Yes/No pair sets both site labels, the caption and the icon together; the caption must
    ''' match the compared string exactly or the toggle stops switching.
    ''' </summary>
    Private Sub ShowGoogleYes()
        Google.Visible = True
        Google1.Visible = True
        ShowGoogle.Text = " (Hide) Google"
        ShowGoogle.Image = My.Resources.google
    End Sub

    Private Sub ShowGoogleNo()
        Google.Visible = False
        Google1.Visible = False
        ShowGoogle.Text = "SHOW Google"
        ShowGoogle.Image = My.Resources.SquareGray
    End Sub

    ''' <summary>
    ''' Same caption-driven toggle as the first site, keeping the Facebook.txt marker in step with
    ''' visibility.
    ''' </summary>
    Private Sub SHOWFaceBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHOWFaceBook.Click
        On Error Resume Next
        If SHOWFaceBook.Text = "SHOW FaceBook" Then
            SHOWFaceBookYes()
            My.Computer.FileSystem.DeleteFile(ApplicationData & "\NewsJunkie\Facebook.txt")
        Else
            SHOWFaceBookNo()
            WriteMe("Facebook.txt", "Hide")
        End If
        Context1Show()
    End Sub

    Private Sub SHOWFaceBookYes()
        FaceBook.Visible = True
        FaceBook1.Visible = True
        SHOWFaceBook.Text = " (Hide) FaceBook"
        SHOWFaceBook.Image = My.Resources.Facebook32
    End Sub

    Private Sub SHOWFaceBookNo()
        FaceBook.Visible = False
        FaceBook1.Visible = False
        SHOWFaceBook.Text = "SHOW FaceBook"
        SHOWFaceBook.Image = My.Resources.SquareGray
    End Sub

    ''' <summary>
    ''' Same caption-driven toggle, with Twitter.txt as the marker.
    ''' </summary>
    Private Sub SHOWTwitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHOWTwitter.Click
        On Error Resume Next
        If SHOWTwitter.Text = "SHOW Twitter" Then
            SHOWTwitterYes()
            My.Computer.FileSystem.DeleteFile(ApplicationData & "\NewsJunkie\Twitter.txt")
        Else
            SHOWTwitterNo()
            WriteMe("Twitter.txt", "Hide")
        End If
        Context1Show()
    End Sub

    Private Sub SHOWTwitterYes()
        Twitter.Visible = True
        Twitter1.Visible = True
        SHOWTwitter.Text = " (Hide) Twitter"
        SHOWTwitter.Image = My.Resources.Twitter32
    End Sub

    Private Sub SHOWTwitterNo()
        Twitter.Visible = False
        Twitter1.Visible = False
        SHOWTwitter.Text = "SHOW Twitter"
        SHOWTwitter.Image = My.Resources.SquareGray
    End Sub

    Private Sub SHOWYouTubeYes()
        YouTube.Visible = True
        YouTube1.Visible = True
        ShowYouTube.Text = " (Hide) YouTube"
        ShowYouTube.Image = My.Resources.YouTube32
    End Sub

    Private Sub SHOWYouTubeNo()
        YouTube.Visible = False
        YouTube1.Visible = False
        ShowYouTube.Text = "SHOW YouTube"
        ShowYouTube.Image = My.Resources.SquareGray
    End Sub

    ''' <summary>
    ''' Same caption-driven toggle, with YouTube.txt as the marker.
    ''' </summary>
    Private Sub ShowYouTube_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowYouTube.Click
        On Error Resume Next
        If ShowYouTube.Text = "SHOW YouTube" Then
            SHOWYouTubeYes()
            My.Computer.FileSystem.DeleteFile(ApplicationData & "\NewsJunkie\YouTube.txt")
        Else
            SHOWYouTubeNo()
            WriteMe("YouTube.txt", "Hide")
        End If
        Context1Show()
    End Sub

    ''' <summary>
    ''' Pulls the bar back to the left edge whenever it sits off screen but is not meant to be
    ''' hidden, e.g. after a drag past the edge.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If swHide = "n" And Me.Left < 0 Then Me.Left = 0
    End Sub

    Private Sub YouTube_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YouTube.Click
        On Error Resume Next
        Process.Start("www.youtube.com")
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
    End Sub

    Private Sub ABCNewsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ABCNewsToolStripMenuItem.Click
        ABCnews()
    End Sub

    Private Sub CBSNewsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSNewsToolStripMenuItem.Click
        CBSNews()
    End Sub

    Private Sub CNNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CNNToolStripMenuItem.Click
        CNNnews()
    End Sub

    Private Sub FoxNewsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoxNewsToolStripMenuItem.Click
        FoxNews()
    End Sub

    Private Sub MSNBCNewsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSNBCNewsToolStripMenuItem.Click
        NBCNews()
    End Sub

    ''' <summary>
    ''' Opens the form that manages which sites are listed.
    ''' </summary>
    Private Sub NewsJunkie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewsJunkie.Click
        frmAddWebSites.Show()
    End Sub

    Private Sub News1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles News1.Click
        On Error Resume Next
        Process.Start("www." & News1.Text)
    End Sub

    Private Sub News2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles News2.Click
        On Error Resume Next
        Process.Start("www." & News2.Text)
    End Sub

    Private Sub News3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles News3.Click
        On Error Resume Next
        Process.Start("www." & News3.Text)
    End Sub

    Private Sub lblSpeaker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub lbl25Cover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl25Cover.Click

    End Sub


    Private Sub lblSpeakerX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSpeakerX.Click

    End Sub

    Private Sub lblSpeakerX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSpeakerX.MouseLeave
        frmMute.Hide()
    End Sub


End Class
