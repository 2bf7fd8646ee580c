''' <summary>
''' Shows a text label the user can drag to move the window, click to have Main.speak read aloud, or
''' close with the red X. Dragging stores the cursor's offset from the form's corner on MouseDown,
''' follows the cursor on MouseMove while the drag flag is set, and clears the flag on MouseUp. The
''' green label turns Main blue, restores pink and announces the input mode.
''' </summary>
Public Class frmText

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub dragDown()
        On Error Resume Next
        drag = True
        ' As an example, a cursor X of 500 with Left at 420 gives mousex 80, so a later cursor X
        ' of 600 puts Left at 520.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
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
    Private Sub lblText_MouseDown(sender As Object, e As MouseEventArgs) Handles lblText.MouseDown
        dragDown()
    End Sub
    Private Sub lblText_MouseMove(sender As Object, e As MouseEventArgs) Handles lblText.MouseMove
        dragMove()
    End Sub
    Private Sub lblText_MouseUp(sender As Object, e As MouseEventArgs) Handles lblText.MouseUp
        dragUp()
    End Sub

    Private Sub lblText_Click(sender As Object, e As EventArgs) Handles lblText.Click

        If lblText.Text.Contains("The idea is simple") Then
            Main.speak(lblText.Text)
        Else
            Main.speak(lblText.Text)
        End If

    End Sub

    Private Sub lblRedX_Click(sender As Object, e As EventArgs) Handles lblRedX.Click
        Me.Close()
        lblGreen.Visible = False
        Main.speak("")
    End Sub

    Private Sub lblGreen_Click(sender As Object, e As EventArgs) Handles lblGreen.Click
        Main.BackColor = Color.Blue
        ' Refresh paints the blue now, because the one-second Sleep below blocks the UI thread
        ' from painting.
        Main.Refresh()
        Main.Show()
        System.Threading.Thread.Sleep(1000) : Application.DoEvents()
        Main.BackColor = Color.LightPink
        Main.Show()
        ' Only an exact "y" picks the touchscreen message.
        If Main.swTouchscreen = "y" Then
            Main.speak("optimized for touchscreen")
        Else
            Main.speak("optimized for mouse")
        End If
    End Sub

    Private Sub lblGreen_MouseDown(sender As Object, e As MouseEventArgs) Handles lblGreen.MouseDown
        Main.BackColor = Color.Blue
        Main.Show()
    End Sub

    Private Sub lblGreen_MouseUp(sender As Object, e As MouseEventArgs) Handles lblGreen.MouseUp
        Main.BackColor = Color.LightPink
        Main.Show()
    End Sub

End Class
