Public Class frmOptimizeForTouchscreen

    ''' <summary>
    ''' The bar is 60 px wide in touchscreen mode and 24 px otherwise, as Main's Load sizes it.
    ''' </summary>
    Private Sub lblTouchscreen_Click(sender As System.Object, e As System.EventArgs) Handles lblTouchscreen.Click
        Main.swTouchscreen = "y"
        Main.Width = 60
        Main.speak("optimized for touchscreen")
        Me.Hide()
    End Sub

    Private Sub lblMouse_Click(sender As System.Object, e As System.EventArgs) Handles lblMouse.Click
        Main.swTouchscreen = "n"
        Main.Width = 24
        Main.speak("optimized for mouse")
        Me.Hide()
    End Sub

End Class
