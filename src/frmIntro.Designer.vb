<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIntro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIntro))
        Me.lblMuteMyAds = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblzalraLin = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblMute = New System.Windows.Forms.Label()
        Me.lblChange = New System.Windows.Forms.Label()
        Me.lblWorks = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblContinue = New System.Windows.Forms.Label()
        Me.lblCheck1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblSpeaker = New System.Windows.Forms.Label()
        Me.lblNotify = New System.Windows.Forms.Label()
        Me.lbl25Cover = New System.Windows.Forms.Label()
        Me.lblSpeakerX = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblMuteMyAds
        '
        Me.lblMuteMyAds.AutoSize = True
        Me.lblMuteMyAds.BackColor = System.Drawing.Color.Transparent
        Me.lblMuteMyAds.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMuteMyAds.Location = New System.Drawing.Point(227, 14)
        Me.lblMuteMyAds.Name = "lblMuteMyAds"
        Me.lblMuteMyAds.Size = New System.Drawing.Size(308, 55)
        Me.lblMuteMyAds.TabIndex = 8
        Me.lblMuteMyAds.Text = "News Junkie"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Black
        Me.lblVersion.Location = New System.Drawing.Point(522, 64)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(82, 16)
        Me.lblVersion.TabIndex = 13
        Me.lblVersion.Text = "version 1.0.1"
        '
        'lblzalraLin
        '
        Me.lblzalraLin.AutoSize = True
        Me.lblzalraLin.BackColor = System.Drawing.Color.SlateGray
        Me.lblzalraLin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblzalraLin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblzalraLin.ForeColor = System.Drawing.Color.Black
        Me.lblzalraLin.Location = New System.Drawing.Point(310, 453)
        Me.lblzalraLin.Name = "lblzalraLin"
        Me.lblzalraLin.Size = New System.Drawing.Size(128, 16)
        Me.lblzalraLin.TabIndex = 14
        Me.lblzalraLin.Text = "zalraLin.example"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(488, 291)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(126, 20)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Notification Area"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(301, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 20)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Touchscreen Friendly"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(0, 439)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(762, 2)
        Me.Label3.TabIndex = 39
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(517, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 16)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "(c)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.SlateGray
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label11.Location = New System.Drawing.Point(677, 455)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 25)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "^"
        '
        'lblMute
        '
        Me.lblMute.AutoSize = True
        Me.lblMute.BackColor = System.Drawing.Color.Transparent
        Me.lblMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMute.ForeColor = System.Drawing.Color.Black
        Me.lblMute.Location = New System.Drawing.Point(112, 133)
        Me.lblMute.Name = "lblMute"
        Me.lblMute.Size = New System.Drawing.Size(438, 24)
        Me.lblMute.TabIndex = 48
        Me.lblMute.Text = "Follow and compare various news sources quickly."
        Me.lblMute.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChange
        '
        Me.lblChange.AutoSize = True
        Me.lblChange.BackColor = System.Drawing.Color.Transparent
        Me.lblChange.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChange.ForeColor = System.Drawing.Color.Black
        Me.lblChange.Location = New System.Drawing.Point(112, 175)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(332, 24)
        Me.lblChange.TabIndex = 50
        Me.lblChange.Text = "Mute and change the volume instantly."
        Me.lblChange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWorks
        '
        Me.lblWorks.AutoSize = True
        Me.lblWorks.BackColor = System.Drawing.Color.Transparent
        Me.lblWorks.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWorks.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWorks.ForeColor = System.Drawing.Color.Black
        Me.lblWorks.Location = New System.Drawing.Point(112, 217)
        Me.lblWorks.Name = "lblWorks"
        Me.lblWorks.Size = New System.Drawing.Size(500, 24)
        Me.lblWorks.TabIndex = 77
        Me.lblWorks.Text = "Works with ALL browsers, programs, apps and extensions."
        Me.lblWorks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.SlateGray
        Me.Label7.Location = New System.Drawing.Point(0, 442)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(762, 39)
        Me.Label7.TabIndex = 84
        '
        'lblContinue
        '
        Me.lblContinue.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblContinue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblContinue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContinue.ForeColor = System.Drawing.Color.Black
        Me.lblContinue.Location = New System.Drawing.Point(41, 355)
        Me.lblContinue.Name = "lblContinue"
        Me.lblContinue.Size = New System.Drawing.Size(680, 53)
        Me.lblContinue.TabIndex = 85
        Me.lblContinue.Text = "Continue"
        Me.lblContinue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCheck1
        '
        Me.lblCheck1.AutoSize = True
        Me.lblCheck1.BackColor = System.Drawing.Color.Transparent
        Me.lblCheck1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCheck1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheck1.Location = New System.Drawing.Point(77, 132)
        Me.lblCheck1.Name = "lblCheck1"
        Me.lblCheck1.Size = New System.Drawing.Size(32, 25)
        Me.lblCheck1.TabIndex = 62
        Me.lblCheck1.Text = "1."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(77, 216)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 25)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "3."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(77, 174)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 25)
        Me.Label4.TabIndex = 87
        Me.Label4.Text = "2."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(212, 291)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(118, 20)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "Volume Control"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Image = My.Resources.Resources.check
        Me.Label13.Location = New System.Drawing.Point(148, 276)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(69, 50)
        Me.Label13.TabIndex = 89
        '
        'lblStart
        '
        Me.lblStart.BackColor = System.Drawing.Color.Transparent
        Me.lblStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStart.Image = My.Resources.Resources.windowsStart32
        Me.lblStart.Location = New System.Drawing.Point(12, 450)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(20, 20)
        Me.lblStart.TabIndex = 40
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Image = My.Resources.Resources.check
        Me.Label12.Location = New System.Drawing.Point(422, 276)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 50)
        Me.Label12.TabIndex = 80
        '
        'lblSpeaker
        '
        Me.lblSpeaker.BackColor = System.Drawing.Color.Transparent
        Me.lblSpeaker.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSpeaker.Image = My.Resources.Resources.newsX4
        Me.lblSpeaker.Location = New System.Drawing.Point(3, 3)
        Me.lblSpeaker.Name = "lblSpeaker"
        Me.lblSpeaker.Size = New System.Drawing.Size(64, 47)
        Me.lblSpeaker.TabIndex = 81
        '
        'lblNotify
        '
        Me.lblNotify.BackColor = System.Drawing.Color.Transparent
        Me.lblNotify.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNotify.Image = My.Resources.Resources.newsX4
        Me.lblNotify.Location = New System.Drawing.Point(701, 445)
        Me.lblNotify.Name = "lblNotify"
        Me.lblNotify.Size = New System.Drawing.Size(32, 32)
        Me.lblNotify.TabIndex = 90
        '
        'lbl25Cover
        '
        Me.lbl25Cover.BackColor = System.Drawing.Color.DarkGray
        Me.lbl25Cover.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl25Cover.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl25Cover.Location = New System.Drawing.Point(50, 148)
        Me.lbl25Cover.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl25Cover.Name = "lbl25Cover"
        Me.lbl25Cover.Size = New System.Drawing.Size(10, 40)
        Me.lbl25Cover.TabIndex = 92
        Me.lbl25Cover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpeakerX
        '
        Me.lblSpeakerX.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSpeakerX.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSpeakerX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeakerX.ForeColor = System.Drawing.Color.White
        Me.lblSpeakerX.Location = New System.Drawing.Point(50, 188)
        Me.lblSpeakerX.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSpeakerX.Name = "lblSpeakerX"
        Me.lblSpeakerX.Size = New System.Drawing.Size(10, 40)
        Me.lblSpeakerX.TabIndex = 91
        Me.lblSpeakerX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmIntro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(762, 481)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl25Cover)
        Me.Controls.Add(Me.lblSpeakerX)
        Me.Controls.Add(Me.lblNotify)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblContinue)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblzalraLin)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblWorks)
        Me.Controls.Add(Me.lblChange)
        Me.Controls.Add(Me.lblMute)
        Me.Controls.Add(Me.lblSpeaker)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblMuteMyAds)
        Me.Controls.Add(Me.lblCheck1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIntro"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewsJunkie Splash"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblMuteMyAds As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblzalraLin As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblMute As System.Windows.Forms.Label
    Friend WithEvents lblChange As System.Windows.Forms.Label
    Friend WithEvents lblCheck1 As System.Windows.Forms.Label
    Friend WithEvents lblWorks As System.Windows.Forms.Label
    Friend WithEvents lblSpeaker As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblContinue As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblNotify As System.Windows.Forms.Label
    Friend WithEvents lbl25Cover As System.Windows.Forms.Label
    Friend WithEvents lblSpeakerX As System.Windows.Forms.Label
End Class
