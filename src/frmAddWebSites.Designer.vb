<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddWebSites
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblRedX = New System.Windows.Forms.Label()
        Me.lblABC = New System.Windows.Forms.Label()
        Me.lblCBS = New System.Windows.Forms.Label()
        Me.lblCNN = New System.Windows.Forms.Label()
        Me.lblFox = New System.Windows.Forms.Label()
        Me.lblNBC = New System.Windows.Forms.Label()
        Me.lblOwn = New System.Windows.Forms.Label()
        Me.txtNews1 = New System.Windows.Forms.TextBox()
        Me.txtNews2 = New System.Windows.Forms.TextBox()
        Me.txtNews3 = New System.Windows.Forms.TextBox()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(240, 24)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "News Junkie (+/-)"
        '
        'lblRedX
        '
        Me.lblRedX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRedX.Image = My.Resources.Resources.SquareRedX
        Me.lblRedX.Location = New System.Drawing.Point(260, 8)
        Me.lblRedX.Name = "lblRedX"
        Me.lblRedX.Size = New System.Drawing.Size(32, 32)
        Me.lblRedX.TabIndex = 1
        '
        'lblABC
        '
        Me.lblABC.BackColor = System.Drawing.Color.White
        Me.lblABC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblABC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblABC.Image = My.Resources.Resources.abc32
        Me.lblABC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblABC.Location = New System.Drawing.Point(8, 48)
        Me.lblABC.Name = "lblABC"
        Me.lblABC.Size = New System.Drawing.Size(284, 38)
        Me.lblABC.TabIndex = 2
        Me.lblABC.Text = " (Hide) ABC News"
        Me.lblABC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCBS
        '
        Me.lblCBS.BackColor = System.Drawing.Color.White
        Me.lblCBS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCBS.Image = My.Resources.Resources.cbs32
        Me.lblCBS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCBS.Location = New System.Drawing.Point(8, 90)
        Me.lblCBS.Name = "lblCBS"
        Me.lblCBS.Size = New System.Drawing.Size(284, 38)
        Me.lblCBS.TabIndex = 3
        Me.lblCBS.Text = " (Hide) CBS News"
        Me.lblCBS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCNN
        '
        Me.lblCNN.BackColor = System.Drawing.Color.White
        Me.lblCNN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCNN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCNN.Image = My.Resources.Resources.cnn32
        Me.lblCNN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCNN.Location = New System.Drawing.Point(8, 132)
        Me.lblCNN.Name = "lblCNN"
        Me.lblCNN.Size = New System.Drawing.Size(284, 38)
        Me.lblCNN.TabIndex = 4
        Me.lblCNN.Text = " (Hide) CNN News"
        Me.lblCNN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFox
        '
        Me.lblFox.BackColor = System.Drawing.Color.White
        Me.lblFox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFox.Image = My.Resources.Resources.Fox32
        Me.lblFox.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFox.Location = New System.Drawing.Point(8, 174)
        Me.lblFox.Name = "lblFox"
        Me.lblFox.Size = New System.Drawing.Size(284, 38)
        Me.lblFox.TabIndex = 5
        Me.lblFox.Text = " (Hide) Fox News"
        Me.lblFox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNBC
        '
        Me.lblNBC.BackColor = System.Drawing.Color.White
        Me.lblNBC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNBC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNBC.Image = My.Resources.Resources.msnbc321
        Me.lblNBC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNBC.Location = New System.Drawing.Point(8, 216)
        Me.lblNBC.Name = "lblNBC"
        Me.lblNBC.Size = New System.Drawing.Size(284, 38)
        Me.lblNBC.TabIndex = 6
        Me.lblNBC.Text = " (Hide) NBC News"
        Me.lblNBC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOwn
        '
        Me.lblOwn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOwn.Location = New System.Drawing.Point(8, 262)
        Me.lblOwn.Name = "lblOwn"
        Me.lblOwn.Size = New System.Drawing.Size(284, 20)
        Me.lblOwn.TabIndex = 7
        Me.lblOwn.Text = "Your own news sites, without www. (e.g. bbc.com)"
        '
        'txtNews1
        '
        Me.txtNews1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNews1.Location = New System.Drawing.Point(8, 286)
        Me.txtNews1.Name = "txtNews1"
        Me.txtNews1.Size = New System.Drawing.Size(284, 26)
        Me.txtNews1.TabIndex = 8
        '
        'txtNews2
        '
        Me.txtNews2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNews2.Location = New System.Drawing.Point(8, 318)
        Me.txtNews2.Name = "txtNews2"
        Me.txtNews2.Size = New System.Drawing.Size(284, 26)
        Me.txtNews2.TabIndex = 9
        '
        'txtNews3
        '
        Me.txtNews3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNews3.Location = New System.Drawing.Point(8, 350)
        Me.txtNews3.Name = "txtNews3"
        Me.txtNews3.Size = New System.Drawing.Size(284, 26)
        Me.txtNews3.TabIndex = 10
        '
        'lblSave
        '
        Me.lblSave.BackColor = System.Drawing.Color.White
        Me.lblSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.Location = New System.Drawing.Point(8, 384)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(284, 32)
        Me.lblSave.TabIndex = 11
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmAddWebSites
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(300, 424)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblRedX)
        Me.Controls.Add(Me.lblABC)
        Me.Controls.Add(Me.lblCBS)
        Me.Controls.Add(Me.lblCNN)
        Me.Controls.Add(Me.lblFox)
        Me.Controls.Add(Me.lblNBC)
        Me.Controls.Add(Me.lblOwn)
        Me.Controls.Add(Me.txtNews1)
        Me.Controls.Add(Me.txtNews2)
        Me.Controls.Add(Me.txtNews3)
        Me.Controls.Add(Me.lblSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddWebSites"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "News Junkie (+/-)"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblRedX As System.Windows.Forms.Label
    Friend WithEvents lblABC As System.Windows.Forms.Label
    Friend WithEvents lblCBS As System.Windows.Forms.Label
    Friend WithEvents lblCNN As System.Windows.Forms.Label
    Friend WithEvents lblFox As System.Windows.Forms.Label
    Friend WithEvents lblNBC As System.Windows.Forms.Label
    Friend WithEvents lblOwn As System.Windows.Forms.Label
    Friend WithEvents txtNews1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNews2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNews3 As System.Windows.Forms.TextBox
    Friend WithEvents lblSave As System.Windows.Forms.Label
End Class
