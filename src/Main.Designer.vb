<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Context1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NewsJunkie1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Google1 = New System.Windows.Forms.ToolStripSeparator()
        Me.FaceBook1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Twitter1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.lbl25Cover = New System.Windows.Forms.Label()
        Me.lblSpeakerX = New System.Windows.Forms.Label()
        Me.lblSpeaker = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.YouTube1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NewsJunkie = New System.Windows.Forms.ToolStripMenuItem()
        Me.ABCNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CBSNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CNNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FoxNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSNBCNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddWebsites = New System.Windows.Forms.ToolStripMenuItem()
        Me.News1a = New System.Windows.Forms.ToolStripSeparator()
        Me.News1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.News2a = New System.Windows.Forms.ToolStripSeparator()
        Me.News2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.News3a = New System.Windows.Forms.ToolStripSeparator()
        Me.News3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Google = New System.Windows.Forms.ToolStripMenuItem()
        Me.FaceBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.Twitter = New System.Windows.Forms.ToolStripMenuItem()
        Me.YouTube = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeaturesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomizeYourContent = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowNewsJunkie = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShowGoogle = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.SHOWFaceBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SHOWTwitter = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.HowToDrag = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HowToHideInvisibleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMMAprogram = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowYouTube = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Context1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipText = "The 3 color bar is now showing to the VERY FAR LEFT of your screen."
        Me.NotifyIcon1.BalloonTipTitle = "Mute My Ads"
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Mute My Ads"
        Me.NotifyIcon1.Visible = True
        '
        'Context1
        '
        Me.Context1.BackColor = System.Drawing.Color.White
        Me.Context1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewsJunkie, Me.NewsJunkie1, Me.Google, Me.Google1, Me.FaceBook, Me.FaceBook1, Me.Twitter, Me.Twitter1, Me.YouTube, Me.YouTube1, Me.FeaturesToolStripMenuItem, Me.ToolStripSeparator5, Me.ExitMMAprogram})
        Me.Context1.Name = "ContextMenuStrip2"
        Me.Context1.Size = New System.Drawing.Size(242, 328)
        '
        'NewsJunkie1
        '
        Me.NewsJunkie1.Name = "NewsJunkie1"
        Me.NewsJunkie1.Size = New System.Drawing.Size(238, 6)
        '
        'Google1
        '
        Me.Google1.Name = "Google1"
        Me.Google1.Size = New System.Drawing.Size(238, 6)
        '
        'FaceBook1
        '
        Me.FaceBook1.Name = "FaceBook1"
        Me.FaceBook1.Size = New System.Drawing.Size(238, 6)
        '
        'Twitter1
        '
        Me.Twitter1.Name = "Twitter1"
        Me.Twitter1.Size = New System.Drawing.Size(238, 6)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(238, 6)
        '
        'lbl25Cover
        '
        Me.lbl25Cover.BackColor = System.Drawing.Color.Gray
        Me.lbl25Cover.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl25Cover.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl25Cover.Location = New System.Drawing.Point(0, 40)
        Me.lbl25Cover.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl25Cover.Name = "lbl25Cover"
        Me.lbl25Cover.Size = New System.Drawing.Size(10, 40)
        Me.lbl25Cover.TabIndex = 14
        Me.lbl25Cover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpeakerX
        '
        Me.lblSpeakerX.BackColor = System.Drawing.Color.DarkRed
        Me.lblSpeakerX.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSpeakerX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeakerX.ForeColor = System.Drawing.Color.White
        Me.lblSpeakerX.Location = New System.Drawing.Point(0, 80)
        Me.lblSpeakerX.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSpeakerX.Name = "lblSpeakerX"
        Me.lblSpeakerX.Size = New System.Drawing.Size(10, 40)
        Me.lblSpeakerX.TabIndex = 12
        Me.lblSpeakerX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpeaker
        '
        Me.lblSpeaker.BackColor = System.Drawing.Color.DimGray
        Me.lblSpeaker.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSpeaker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeaker.ForeColor = System.Drawing.Color.White
        Me.lblSpeaker.Location = New System.Drawing.Point(0, 0)
        Me.lblSpeaker.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSpeaker.Name = "lblSpeaker"
        Me.lblSpeaker.Size = New System.Drawing.Size(10, 40)
        Me.lblSpeaker.TabIndex = 11
        Me.lblSpeaker.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 5000
        '
        'YouTube1
        '
        Me.YouTube1.Name = "YouTube1"
        Me.YouTube1.Size = New System.Drawing.Size(238, 6)
        '
        'NewsJunkie
        '
        Me.NewsJunkie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NewsJunkie.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ABCNewsToolStripMenuItem, Me.CBSNewsToolStripMenuItem, Me.CNNToolStripMenuItem, Me.FoxNewsToolStripMenuItem, Me.MSNBCNewsToolStripMenuItem, Me.ToolStripSeparator7, Me.AddWebsites, Me.News1a, Me.News1, Me.News2a, Me.News2, Me.News3a, Me.News3})
        Me.NewsJunkie.Image = My.Resources.Resources.news321
        Me.NewsJunkie.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewsJunkie.Name = "NewsJunkie"
        Me.NewsJunkie.Size = New System.Drawing.Size(241, 38)
        Me.NewsJunkie.Text = "News Junkie"
        '
        'ABCNewsToolStripMenuItem
        '
        Me.ABCNewsToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.ABCNewsToolStripMenuItem.Image = My.Resources.Resources.abc32
        Me.ABCNewsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ABCNewsToolStripMenuItem.Name = "ABCNewsToolStripMenuItem"
        Me.ABCNewsToolStripMenuItem.Size = New System.Drawing.Size(242, 38)
        Me.ABCNewsToolStripMenuItem.Text = "ABC News"
        '
        'CBSNewsToolStripMenuItem
        '
        Me.CBSNewsToolStripMenuItem.Image = My.Resources.Resources.cbs32
        Me.CBSNewsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CBSNewsToolStripMenuItem.Name = "CBSNewsToolStripMenuItem"
        Me.CBSNewsToolStripMenuItem.Size = New System.Drawing.Size(242, 38)
        Me.CBSNewsToolStripMenuItem.Text = "CBS News"
        '
        'CNNToolStripMenuItem
        '
        Me.CNNToolStripMenuItem.Image = My.Resources.Resources.cnn32
        Me.CNNToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CNNToolStripMenuItem.Name = "CNNToolStripMenuItem"
        Me.CNNToolStripMenuItem.Size = New System.Drawing.Size(242, 38)
        Me.CNNToolStripMenuItem.Text = "CNN News"
        '
        'FoxNewsToolStripMenuItem
        '
        Me.FoxNewsToolStripMenuItem.Image = My.Resources.Resources.Fox32
        Me.FoxNewsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FoxNewsToolStripMenuItem.Name = "FoxNewsToolStripMenuItem"
        Me.FoxNewsToolStripMenuItem.Size = New System.Drawing.Size(242, 38)
        Me.FoxNewsToolStripMenuItem.Text = "Fox News"
        '
        'MSNBCNewsToolStripMenuItem
        '
        Me.MSNBCNewsToolStripMenuItem.Image = My.Resources.Resources.msnbc321
        Me.MSNBCNewsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSNBCNewsToolStripMenuItem.Name = "MSNBCNewsToolStripMenuItem"
        Me.MSNBCNewsToolStripMenuItem.Size = New System.Drawing.Size(242, 38)
        Me.MSNBCNewsToolStripMenuItem.Text = "NBC News"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(239, 6)
        '
        'AddWebsites
        '
        Me.AddWebsites.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AddWebsites.Image = My.Resources.Resources.PlusMinus
        Me.AddWebsites.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AddWebsites.Name = "AddWebsites"
        Me.AddWebsites.Size = New System.Drawing.Size(242, 38)
        Me.AddWebsites.Text = "Add/Remove News Websites"
        '
        'News1a
        '
        Me.News1a.Name = "News1a"
        Me.News1a.Size = New System.Drawing.Size(239, 6)
        Me.News1a.Visible = False
        '
        'News1
        '
        Me.News1.Image = My.Resources.Resources.SquareGreen
        Me.News1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.News1.Name = "News1"
        Me.News1.Size = New System.Drawing.Size(242, 38)
        Me.News1.Text = "News1"
        Me.News1.Visible = False
        '
        'News2a
        '
        Me.News2a.Name = "News2a"
        Me.News2a.Size = New System.Drawing.Size(239, 6)
        Me.News2a.Visible = False
        '
        'News2
        '
        Me.News2.Image = My.Resources.Resources.SquareYellow
        Me.News2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.News2.Name = "News2"
        Me.News2.Size = New System.Drawing.Size(242, 38)
        Me.News2.Text = "News2"
        Me.News2.Visible = False
        '
        'News3a
        '
        Me.News3a.Name = "News3a"
        Me.News3a.Size = New System.Drawing.Size(239, 6)
        Me.News3a.Visible = False
        '
        'News3
        '
        Me.News3.Image = My.Resources.Resources.SquareBlueDark
        Me.News3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.News3.Name = "News3"
        Me.News3.Size = New System.Drawing.Size(242, 38)
        Me.News3.Text = "News3"
        Me.News3.Visible = False
        '
        'Google
        '
        Me.Google.Image = My.Resources.Resources.google
        Me.Google.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Google.Name = "Google"
        Me.Google.Size = New System.Drawing.Size(241, 38)
        Me.Google.Text = "Google"
        '
        'FaceBook
        '
        Me.FaceBook.Image = My.Resources.Resources.Facebook32
        Me.FaceBook.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FaceBook.Name = "FaceBook"
        Me.FaceBook.Size = New System.Drawing.Size(241, 38)
        Me.FaceBook.Text = "FaceBook"
        '
        'Twitter
        '
        Me.Twitter.Image = My.Resources.Resources.Twitter32
        Me.Twitter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Twitter.Name = "Twitter"
        Me.Twitter.Size = New System.Drawing.Size(241, 38)
        Me.Twitter.Text = "Twitter"
        '
        'YouTube
        '
        Me.YouTube.Image = My.Resources.Resources.YouTube32
        Me.YouTube.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.YouTube.Name = "YouTube"
        Me.YouTube.Size = New System.Drawing.Size(241, 38)
        Me.YouTube.Text = "YouTube"
        '
        'FeaturesToolStripMenuItem
        '
        Me.FeaturesToolStripMenuItem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FeaturesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomizeYourContent, Me.ToolStripSeparator4, Me.HowToDrag, Me.ToolStripSeparator2, Me.HowToHideInvisibleToolStripMenuItem})
        Me.FeaturesToolStripMenuItem.Image = My.Resources.Resources.featureIs
        Me.FeaturesToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FeaturesToolStripMenuItem.Name = "FeaturesToolStripMenuItem"
        Me.FeaturesToolStripMenuItem.Size = New System.Drawing.Size(241, 38)
        Me.FeaturesToolStripMenuItem.Text = "Important Information ..."
        '
        'CustomizeYourContent
        '
        Me.CustomizeYourContent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomizeYourContent.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowNewsJunkie, Me.ToolStripSeparator1, Me.ShowGoogle, Me.ToolStripSeparator9, Me.SHOWFaceBook, Me.ToolStripSeparator3, Me.SHOWTwitter, Me.ToolStripSeparator6, Me.ShowYouTube})
        Me.CustomizeYourContent.Image = My.Resources.Resources.SquareLightBlue
        Me.CustomizeYourContent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CustomizeYourContent.Name = "CustomizeYourContent"
        Me.CustomizeYourContent.Size = New System.Drawing.Size(222, 38)
        Me.CustomizeYourContent.Text = "Customize Your  Content"
        '
        'ShowNewsJunkie
        '
        Me.ShowNewsJunkie.Image = My.Resources.Resources.SquareGreen
        Me.ShowNewsJunkie.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ShowNewsJunkie.Name = "ShowNewsJunkie"
        Me.ShowNewsJunkie.Size = New System.Drawing.Size(191, 38)
        Me.ShowNewsJunkie.Text = "(Hide) News Junkie"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(188, 6)
        '
        'ShowGoogle
        '
        Me.ShowGoogle.Image = My.Resources.Resources.SquareGreen
        Me.ShowGoogle.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ShowGoogle.Name = "ShowGoogle"
        Me.ShowGoogle.Size = New System.Drawing.Size(191, 38)
        Me.ShowGoogle.Text = "(Hide) Google"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(188, 6)
        '
        'SHOWFaceBook
        '
        Me.SHOWFaceBook.Image = My.Resources.Resources.SquareGreen
        Me.SHOWFaceBook.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SHOWFaceBook.Name = "SHOWFaceBook"
        Me.SHOWFaceBook.Size = New System.Drawing.Size(191, 38)
        Me.SHOWFaceBook.Text = "(Hide) FaceBook"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(188, 6)
        '
        'SHOWTwitter
        '
        Me.SHOWTwitter.Image = My.Resources.Resources.SquareGreen
        Me.SHOWTwitter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SHOWTwitter.Name = "SHOWTwitter"
        Me.SHOWTwitter.Size = New System.Drawing.Size(191, 38)
        Me.SHOWTwitter.Text = "(Hide) Twitter"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(219, 6)
        '
        'HowToDrag
        '
        Me.HowToDrag.Image = My.Resources.Resources.Drag32
        Me.HowToDrag.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HowToDrag.Name = "HowToDrag"
        Me.HowToDrag.Size = New System.Drawing.Size(222, 38)
        Me.HowToDrag.Text = "How To Drag"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(219, 6)
        '
        'HowToHideInvisibleToolStripMenuItem
        '
        Me.HowToHideInvisibleToolStripMenuItem.Image = My.Resources.Resources.ghost32
        Me.HowToHideInvisibleToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HowToHideInvisibleToolStripMenuItem.Name = "HowToHideInvisibleToolStripMenuItem"
        Me.HowToHideInvisibleToolStripMenuItem.Size = New System.Drawing.Size(222, 38)
        Me.HowToHideInvisibleToolStripMenuItem.Text = "How To Hide Invisible"
        '
        'ExitMMAprogram
        '
        Me.ExitMMAprogram.Image = My.Resources.Resources.SquareRedX
        Me.ExitMMAprogram.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitMMAprogram.Name = "ExitMMAprogram"
        Me.ExitMMAprogram.Size = New System.Drawing.Size(241, 38)
        Me.ExitMMAprogram.Text = "Exit ""Mute My Ads"" Program"
        '
        'ShowYouTube
        '
        Me.ShowYouTube.Image = My.Resources.Resources.SquareGreen
        Me.ShowYouTube.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ShowYouTube.Name = "ShowYouTube"
        Me.ShowYouTube.Size = New System.Drawing.Size(191, 38)
        Me.ShowYouTube.Text = "(Hide) YouTube"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(188, 6)
        '
        'Main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightPink
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(24, 120)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl25Cover)
        Me.Controls.Add(Me.lblSpeakerX)
        Me.Controls.Add(Me.lblSpeaker)
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Main"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MuteMyAds"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.LightPink
        Me.Context1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSpeaker As System.Windows.Forms.Label
    Friend WithEvents lblSpeakerX As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents lbl25Cover As System.Windows.Forms.Label
    Friend WithEvents Context1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NewsJunkie As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ABCNewsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CBSNewsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CNNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FoxNewsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSNBCNewsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewsJunkie1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Google As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeaturesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Google1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HowToDrag As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HowToHideInvisibleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomizeYourContent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowGoogle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowNewsJunkie As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddWebsites As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMMAprogram As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents News1a As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents News1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents News2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents News3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents News2a As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents News3a As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FaceBook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FaceBook1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Twitter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Twitter1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SHOWFaceBook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SHOWTwitter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents YouTube As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YouTube1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShowYouTube As System.Windows.Forms.ToolStripMenuItem

End Class
