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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblWorks = New System.Windows.Forms.Label()
        Me.lbl3BarsVertical = New System.Windows.Forms.Label()
        Me.lblSpeaker = New System.Windows.Forms.Label()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.lblNotify = New System.Windows.Forms.Label()
        Me.lblCheck3 = New System.Windows.Forms.Label()
        Me.lblCheck2 = New System.Windows.Forms.Label()
        Me.lblCheck1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblContinue = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblMuteMyAds
        '
        Me.lblMuteMyAds.AutoSize = True
        Me.lblMuteMyAds.BackColor = System.Drawing.Color.Transparent
        Me.lblMuteMyAds.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMuteMyAds.Location = New System.Drawing.Point(207, 6)
        Me.lblMuteMyAds.Name = "lblMuteMyAds"
        Me.lblMuteMyAds.Size = New System.Drawing.Size(416, 73)
        Me.lblMuteMyAds.TabIndex = 8
        Me.lblMuteMyAds.Text = "Mute My Ads"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Black
        Me.lblVersion.Location = New System.Drawing.Point(577, 75)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(82, 16)
        Me.lblVersion.TabIndex = 13
        Me.lblVersion.Text = "version 1.2.0"
        '
        'lblzalraLin
        '
        Me.lblzalraLin.AutoSize = True
        Me.lblzalraLin.BackColor = System.Drawing.Color.SlateGray
        Me.lblzalraLin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblzalraLin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblzalraLin.ForeColor = System.Drawing.Color.Black
        Me.lblzalraLin.Location = New System.Drawing.Point(310, 479)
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
        Me.Label5.Location = New System.Drawing.Point(476, 291)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 20)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Notification area."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(341, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 20)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Touchscreen Friendly"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(0, 466)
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
        Me.Label10.Location = New System.Drawing.Point(612, 6)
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
        Me.Label11.Location = New System.Drawing.Point(670, 481)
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
        Me.lblMute.Location = New System.Drawing.Point(112, 216)
        Me.lblMute.Name = "lblMute"
        Me.lblMute.Size = New System.Drawing.Size(555, 24)
        Me.lblMute.TabIndex = 48
        Me.lblMute.Text = "Mute Annoying Ads that often play at the start of streaming videos."
        Me.lblMute.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChange
        '
        Me.lblChange.AutoSize = True
        Me.lblChange.BackColor = System.Drawing.Color.Transparent
        Me.lblChange.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChange.ForeColor = System.Drawing.Color.Black
        Me.lblChange.Location = New System.Drawing.Point(112, 132)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(243, 24)
        Me.lblChange.TabIndex = 50
        Me.lblChange.Text = "Change the volume quickly."
        Me.lblChange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(243, 291)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 20)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "Quick Tutorial"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWorks
        '
        Me.lblWorks.AutoSize = True
        Me.lblWorks.BackColor = System.Drawing.Color.Transparent
        Me.lblWorks.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWorks.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWorks.ForeColor = System.Drawing.Color.Black
        Me.lblWorks.Location = New System.Drawing.Point(112, 174)
        Me.lblWorks.Name = "lblWorks"
        Me.lblWorks.Size = New System.Drawing.Size(500, 24)
        Me.lblWorks.TabIndex = 77
        Me.lblWorks.Text = "Works with ALL browsers, programs, apps and extensions."
        Me.lblWorks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl3BarsVertical
        '
        Me.lbl3BarsVertical.BackColor = System.Drawing.Color.Transparent
        Me.lbl3BarsVertical.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl3BarsVertical.Image = My.Resources.Resources._3BarsVertical
        Me.lbl3BarsVertical.Location = New System.Drawing.Point(23, 292)
        Me.lbl3BarsVertical.Name = "lbl3BarsVertical"
        Me.lbl3BarsVertical.Size = New System.Drawing.Size(10, 120)
        Me.lbl3BarsVertical.TabIndex = 82
        '
        'lblSpeaker
        '
        Me.lblSpeaker.BackColor = System.Drawing.Color.Transparent
        Me.lblSpeaker.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSpeaker.Image = My.Resources.Resources.speaker32grey
        Me.lblSpeaker.Location = New System.Drawing.Point(12, 20)
        Me.lblSpeaker.Name = "lblSpeaker"
        Me.lblSpeaker.Size = New System.Drawing.Size(64, 47)
        Me.lblSpeaker.TabIndex = 81
        '
        'lblStart
        '
        Me.lblStart.BackColor = System.Drawing.Color.Transparent
        Me.lblStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStart.Image = My.Resources.Resources.windowsStart32
        Me.lblStart.Location = New System.Drawing.Point(12, 476)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(20, 20)
        Me.lblStart.TabIndex = 40
        '
        'lblNotify
        '
        Me.lblNotify.BackColor = System.Drawing.Color.SlateGray
        Me.lblNotify.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNotify.Image = My.Resources.Resources.speaker3226grey
        Me.lblNotify.Location = New System.Drawing.Point(695, 475)
        Me.lblNotify.Name = "lblNotify"
        Me.lblNotify.Size = New System.Drawing.Size(45, 25)
        Me.lblNotify.TabIndex = 38
        '
        'lblCheck3
        '
        Me.lblCheck3.BackColor = System.Drawing.Color.Transparent
        Me.lblCheck3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCheck3.Image = My.Resources.Resources.check
        Me.lblCheck3.Location = New System.Drawing.Point(47, 198)
        Me.lblCheck3.Name = "lblCheck3"
        Me.lblCheck3.Size = New System.Drawing.Size(69, 50)
        Me.lblCheck3.TabIndex = 79
        '
        'lblCheck2
        '
        Me.lblCheck2.BackColor = System.Drawing.Color.Transparent
        Me.lblCheck2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCheck2.Image = My.Resources.Resources.check
        Me.lblCheck2.Location = New System.Drawing.Point(47, 156)
        Me.lblCheck2.Name = "lblCheck2"
        Me.lblCheck2.Size = New System.Drawing.Size(69, 50)
        Me.lblCheck2.TabIndex = 78
        '
        'lblCheck1
        '
        Me.lblCheck1.BackColor = System.Drawing.Color.Transparent
        Me.lblCheck1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCheck1.Image = My.Resources.Resources.check
        Me.lblCheck1.Location = New System.Drawing.Point(47, 115)
        Me.lblCheck1.Name = "lblCheck1"
        Me.lblCheck1.Size = New System.Drawing.Size(69, 50)
        Me.lblCheck1.TabIndex = 62
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.SlateGray
        Me.Label7.Location = New System.Drawing.Point(0, 468)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(749, 39)
        Me.Label7.TabIndex = 84
        '
        'lblContinue
        '
        Me.lblContinue.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblContinue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblContinue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContinue.ForeColor = System.Drawing.Color.Black
        Me.lblContinue.Location = New System.Drawing.Point(63, 355)
        Me.lblContinue.Name = "lblContinue"
        Me.lblContinue.Size = New System.Drawing.Size(653, 53)
        Me.lblContinue.TabIndex = 85
        Me.lblContinue.Text = "Continue"
        Me.lblContinue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Image = My.Resources.Resources.check
        Me.Label8.Location = New System.Drawing.Point(179, 276)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 50)
        Me.Label8.TabIndex = 83
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Image = My.Resources.Resources.check
        Me.Label12.Location = New System.Drawing.Point(410, 276)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 50)
        Me.Label12.TabIndex = 80
        '
        'frmIntro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(762, 508)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblContinue)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblNotify)
        Me.Controls.Add(Me.lblzalraLin)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl3BarsVertical)
        Me.Controls.Add(Me.lblWorks)
        Me.Controls.Add(Me.lblChange)
        Me.Controls.Add(Me.lblMute)
        Me.Controls.Add(Me.lblSpeaker)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblMuteMyAds)
        Me.Controls.Add(Me.lblCheck3)
        Me.Controls.Add(Me.lblCheck2)
        Me.Controls.Add(Me.lblCheck1)
        Me.Controls.Add(Me.Label8)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIntro"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MuteMyAds Splash"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMuteMyAds As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblzalraLin As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblNotify As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblMute As System.Windows.Forms.Label
    Friend WithEvents lblChange As System.Windows.Forms.Label
    Friend WithEvents lblCheck1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblWorks As System.Windows.Forms.Label
    Friend WithEvents lblCheck2 As System.Windows.Forms.Label
    Friend WithEvents lblCheck3 As System.Windows.Forms.Label
    Friend WithEvents lblSpeaker As System.Windows.Forms.Label
    Friend WithEvents lbl3BarsVertical As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblContinue As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
