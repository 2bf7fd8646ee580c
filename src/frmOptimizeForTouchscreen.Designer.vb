<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptimizeForTouchscreen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTouchscreen = New System.Windows.Forms.Label()
        Me.lblMouse = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblTouchscreen
        '
        Me.lblTouchscreen.BackColor = System.Drawing.Color.White
        Me.lblTouchscreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTouchscreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTouchscreen.ForeColor = System.Drawing.Color.Black
        Me.lblTouchscreen.Location = New System.Drawing.Point(8, 8)
        Me.lblTouchscreen.Name = "lblTouchscreen"
        Me.lblTouchscreen.Size = New System.Drawing.Size(180, 44)
        Me.lblTouchscreen.TabIndex = 0
        Me.lblTouchscreen.Text = "Touchscreen"
        Me.lblTouchscreen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMouse
        '
        Me.lblMouse.BackColor = System.Drawing.Color.White
        Me.lblMouse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMouse.ForeColor = System.Drawing.Color.Black
        Me.lblMouse.Location = New System.Drawing.Point(196, 8)
        Me.lblMouse.Name = "lblMouse"
        Me.lblMouse.Size = New System.Drawing.Size(180, 44)
        Me.lblMouse.TabIndex = 1
        Me.lblMouse.Text = "Mouse"
        Me.lblMouse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmOptimizeForTouchscreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(384, 60)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblTouchscreen)
        Me.Controls.Add(Me.lblMouse)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptimizeForTouchscreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Optimize For Touchscreen"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTouchscreen As System.Windows.Forms.Label
    Friend WithEvents lblMouse As System.Windows.Forms.Label
End Class
