''' <summary>
''' Adds no code; tests read its lblInfoText label showing "Muted".
''' </summary>
Public Class frmMute

End Class
