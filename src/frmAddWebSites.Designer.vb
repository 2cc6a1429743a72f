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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddWebSites))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.btn1Save = New System.Windows.Forms.Button()
        Me.btn1Remove = New System.Windows.Forms.Button()
        Me.btn2Remove = New System.Windows.Forms.Button()
        Me.btn2Save = New System.Windows.Forms.Button()
        Me.btn3Remove = New System.Windows.Forms.Button()
        Me.btn3Save = New System.Windows.Forms.Button()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.lblCustomize = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.lblShowRemove = New System.Windows.Forms.Label()
        Me.lblABC = New System.Windows.Forms.Label()
        Me.lblCBS = New System.Windows.Forms.Label()
        Me.lblCNN = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnShowABC = New System.Windows.Forms.Button()
        Me.btnHideABC = New System.Windows.Forms.Button()
        Me.lblCheckABC = New System.Windows.Forms.Label()
        Me.btnHideCBS = New System.Windows.Forms.Button()
        Me.btnShowCBS = New System.Windows.Forms.Button()
        Me.lblCheckCBS = New System.Windows.Forms.Label()
        Me.btnHideCNN = New System.Windows.Forms.Button()
        Me.btnShowCNN = New System.Windows.Forms.Button()
        Me.lblCheckCNN = New System.Windows.Forms.Label()
        Me.btnHideFox = New System.Windows.Forms.Button()
        Me.btnShowFox = New System.Windows.Forms.Button()
        Me.lblCheckFox = New System.Windows.Forms.Label()
        Me.btnHideNBC = New System.Windows.Forms.Button()
        Me.btnShowNBC = New System.Windows.Forms.Button()
        Me.lblCheckNBC = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.DarkGray
        Me.TextBox1.Location = New System.Drawing.Point(29, 375)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(226, 26)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "breitbart.com"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.DarkGray
        Me.TextBox2.Location = New System.Drawing.Point(29, 409)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(226, 26)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Text = "breakingnews.com"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.DarkGray
        Me.TextBox3.Location = New System.Drawing.Point(29, 443)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(226, 26)
        Me.TextBox3.TabIndex = 8
        Me.TextBox3.Text = "drudgereport.com"
        '
        'btn1Save
        '
        Me.btn1Save.BackColor = System.Drawing.Color.SlateGray
        Me.btn1Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn1Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1Save.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btn1Save.FlatAppearance.BorderSize = 0
        Me.btn1Save.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btn1Save.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btn1Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn1Save.Location = New System.Drawing.Point(338, 375)
        Me.btn1Save.Name = "btn1Save"
        Me.btn1Save.Size = New System.Drawing.Size(75, 26)
        Me.btn1Save.TabIndex = 2
        Me.btn1Save.Text = "Save"
        Me.btn1Save.UseVisualStyleBackColor = False
        '
        'btn1Remove
        '
        Me.btn1Remove.BackColor = System.Drawing.Color.SlateGray
        Me.btn1Remove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn1Remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1Remove.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btn1Remove.FlatAppearance.BorderSize = 0
        Me.btn1Remove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btn1Remove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btn1Remove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1Remove.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn1Remove.Location = New System.Drawing.Point(421, 375)
        Me.btn1Remove.Name = "btn1Remove"
        Me.btn1Remove.Size = New System.Drawing.Size(86, 26)
        Me.btn1Remove.TabIndex = 3
        Me.btn1Remove.Text = "Remove"
        Me.btn1Remove.UseVisualStyleBackColor = False
        '
        'btn2Remove
        '
        Me.btn2Remove.BackColor = System.Drawing.Color.SlateGray
        Me.btn2Remove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn2Remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn2Remove.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btn2Remove.FlatAppearance.BorderSize = 0
        Me.btn2Remove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btn2Remove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btn2Remove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2Remove.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn2Remove.Location = New System.Drawing.Point(421, 409)
        Me.btn2Remove.Name = "btn2Remove"
        Me.btn2Remove.Size = New System.Drawing.Size(86, 26)
        Me.btn2Remove.TabIndex = 7
        Me.btn2Remove.Text = "Remove"
        Me.btn2Remove.UseVisualStyleBackColor = False
        '
        'btn2Save
        '
        Me.btn2Save.BackColor = System.Drawing.Color.SlateGray
        Me.btn2Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn2Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn2Save.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btn2Save.FlatAppearance.BorderSize = 0
        Me.btn2Save.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btn2Save.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btn2Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn2Save.Location = New System.Drawing.Point(338, 409)
        Me.btn2Save.Name = "btn2Save"
        Me.btn2Save.Size = New System.Drawing.Size(75, 26)
        Me.btn2Save.TabIndex = 6
        Me.btn2Save.Text = "Save"
        Me.btn2Save.UseVisualStyleBackColor = False
        '
        'btn3Remove
        '
        Me.btn3Remove.BackColor = System.Drawing.Color.SlateGray
        Me.btn3Remove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn3Remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn3Remove.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btn3Remove.FlatAppearance.BorderSize = 0
        Me.btn3Remove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btn3Remove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btn3Remove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn3Remove.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn3Remove.Location = New System.Drawing.Point(421, 443)
        Me.btn3Remove.Name = "btn3Remove"
        Me.btn3Remove.Size = New System.Drawing.Size(86, 26)
        Me.btn3Remove.TabIndex = 11
        Me.btn3Remove.Text = "Remove"
        Me.btn3Remove.UseVisualStyleBackColor = False
        '
        'btn3Save
        '
        Me.btn3Save.BackColor = System.Drawing.Color.SlateGray
        Me.btn3Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn3Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn3Save.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btn3Save.FlatAppearance.BorderSize = 0
        Me.btn3Save.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btn3Save.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btn3Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn3Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn3Save.Location = New System.Drawing.Point(338, 443)
        Me.btn3Save.Name = "btn3Save"
        Me.btn3Save.Size = New System.Drawing.Size(75, 26)
        Me.btn3Save.TabIndex = 10
        Me.btn3Save.Text = "Save"
        Me.btn3Save.UseVisualStyleBackColor = False
        '
        'btnContinue
        '
        Me.btnContinue.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnContinue.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnContinue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnContinue.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btnContinue.FlatAppearance.BorderSize = 0
        Me.btnContinue.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnContinue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btnContinue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnContinue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnContinue.Location = New System.Drawing.Point(29, 492)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(478, 36)
        Me.btnContinue.TabIndex = 12
        Me.btnContinue.Text = "Continue"
        Me.btnContinue.UseVisualStyleBackColor = False
        '
        'lblCustomize
        '
        Me.lblCustomize.AutoSize = True
        Me.lblCustomize.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomize.Location = New System.Drawing.Point(70, 330)
        Me.lblCustomize.Name = "lblCustomize"
        Me.lblCustomize.Size = New System.Drawing.Size(396, 24)
        Me.lblCustomize.TabIndex = 93
        Me.lblCustomize.Text = "Name Your Favorite News Websites (optional)"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(261, 382)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(68, 13)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Try This Link"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(261, 416)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(68, 13)
        Me.LinkLabel2.TabIndex = 5
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Try This Link"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(261, 450)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(68, 13)
        Me.LinkLabel3.TabIndex = 9
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Try This Link"
        '
        'lblShowRemove
        '
        Me.lblShowRemove.AutoSize = True
        Me.lblShowRemove.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowRemove.Location = New System.Drawing.Point(114, 28)
        Me.lblShowRemove.Name = "lblShowRemove"
        Me.lblShowRemove.Size = New System.Drawing.Size(308, 24)
        Me.lblShowRemove.TabIndex = 94
        Me.lblShowRemove.Text = "Show/Hide Popular News Websites"
        '
        'lblABC
        '
        Me.lblABC.Image = My.Resources.Resources.abc32
        Me.lblABC.Location = New System.Drawing.Point(67, 75)
        Me.lblABC.Name = "lblABC"
        Me.lblABC.Size = New System.Drawing.Size(32, 32)
        Me.lblABC.TabIndex = 95
        '
        'lblCBS
        '
        Me.lblCBS.Image = My.Resources.Resources.cbs32
        Me.lblCBS.Location = New System.Drawing.Point(67, 115)
        Me.lblCBS.Name = "lblCBS"
        Me.lblCBS.Size = New System.Drawing.Size(32, 32)
        Me.lblCBS.TabIndex = 96
        '
        'lblCNN
        '
        Me.lblCNN.Image = My.Resources.Resources.cnn32
        Me.lblCNN.Location = New System.Drawing.Point(67, 155)
        Me.lblCNN.Name = "lblCNN"
        Me.lblCNN.Size = New System.Drawing.Size(32, 32)
        Me.lblCNN.TabIndex = 97
        '
        'Label3
        '
        Me.Label3.Image = My.Resources.Resources.Fox32
        Me.Label3.Location = New System.Drawing.Point(67, 195)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 32)
        Me.Label3.TabIndex = 98
        '
        'Label4
        '
        Me.Label4.Image = My.Resources.Resources.msnbc321
        Me.Label4.Location = New System.Drawing.Point(67, 235)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 32)
        Me.Label4.TabIndex = 99
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(67, 301)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(375, 4)
        Me.Label1.TabIndex = 100
        '
        'btnShowABC
        '
        Me.btnShowABC.BackColor = System.Drawing.Color.SlateGray
        Me.btnShowABC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnShowABC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowABC.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btnShowABC.FlatAppearance.BorderSize = 0
        Me.btnShowABC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnShowABC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btnShowABC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowABC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnShowABC.Location = New System.Drawing.Point(155, 81)
        Me.btnShowABC.Name = "btnShowABC"
        Me.btnShowABC.Size = New System.Drawing.Size(137, 26)
        Me.btnShowABC.TabIndex = 101
        Me.btnShowABC.Text = "Show"
        Me.btnShowABC.UseVisualStyleBackColor = False
        '
        'btnHideABC
        '
        Me.btnHideABC.BackColor = System.Drawing.Color.SlateGray
        Me.btnHideABC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnHideABC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHideABC.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btnHideABC.FlatAppearance.BorderSize = 0
        Me.btnHideABC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnHideABC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btnHideABC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHideABC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnHideABC.Location = New System.Drawing.Point(305, 81)
        Me.btnHideABC.Name = "btnHideABC"
        Me.btnHideABC.Size = New System.Drawing.Size(137, 26)
        Me.btnHideABC.TabIndex = 102
        Me.btnHideABC.Text = "Hide"
        Me.btnHideABC.UseVisualStyleBackColor = False
        '
        'lblCheckABC
        '
        Me.lblCheckABC.BackColor = System.Drawing.Color.Transparent
        Me.lblCheckABC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCheckABC.Image = My.Resources.Resources.check
        Me.lblCheckABC.Location = New System.Drawing.Point(101, 61)
        Me.lblCheckABC.Name = "lblCheckABC"
        Me.lblCheckABC.Size = New System.Drawing.Size(69, 50)
        Me.lblCheckABC.TabIndex = 103
        '
        'btnHideCBS
        '
        Me.btnHideCBS.BackColor = System.Drawing.Color.SlateGray
        Me.btnHideCBS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnHideCBS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHideCBS.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btnHideCBS.FlatAppearance.BorderSize = 0
        Me.btnHideCBS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnHideCBS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btnHideCBS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHideCBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnHideCBS.Location = New System.Drawing.Point(305, 117)
        Me.btnHideCBS.Name = "btnHideCBS"
        Me.btnHideCBS.Size = New System.Drawing.Size(137, 26)
        Me.btnHideCBS.TabIndex = 105
        Me.btnHideCBS.Text = "Hide"
        Me.btnHideCBS.UseVisualStyleBackColor = False
        '
        'btnShowCBS
        '
        Me.btnShowCBS.BackColor = System.Drawing.Color.SlateGray
        Me.btnShowCBS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnShowCBS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowCBS.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btnShowCBS.FlatAppearance.BorderSize = 0
        Me.btnShowCBS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnShowCBS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btnShowCBS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowCBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnShowCBS.Location = New System.Drawing.Point(155, 117)
        Me.btnShowCBS.Name = "btnShowCBS"
        Me.btnShowCBS.Size = New System.Drawing.Size(137, 26)
        Me.btnShowCBS.TabIndex = 104
        Me.btnShowCBS.Text = "Show"
        Me.btnShowCBS.UseVisualStyleBackColor = False
        '
        'lblCheckCBS
        '
        Me.lblCheckCBS.BackColor = System.Drawing.Color.Transparent
        Me.lblCheckCBS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCheckCBS.Image = My.Resources.Resources.check
        Me.lblCheckCBS.Location = New System.Drawing.Point(101, 97)
        Me.lblCheckCBS.Name = "lblCheckCBS"
        Me.lblCheckCBS.Size = New System.Drawing.Size(69, 50)
        Me.lblCheckCBS.TabIndex = 106
        '
        'btnHideCNN
        '
        Me.btnHideCNN.BackColor = System.Drawing.Color.SlateGray
        Me.btnHideCNN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnHideCNN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHideCNN.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btnHideCNN.FlatAppearance.BorderSize = 0
        Me.btnHideCNN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnHideCNN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btnHideCNN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHideCNN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnHideCNN.Location = New System.Drawing.Point(305, 157)
        Me.btnHideCNN.Name = "btnHideCNN"
        Me.btnHideCNN.Size = New System.Drawing.Size(137, 26)
        Me.btnHideCNN.TabIndex = 108
        Me.btnHideCNN.Text = "Hide"
        Me.btnHideCNN.UseVisualStyleBackColor = False
        '
        'btnShowCNN
        '
        Me.btnShowCNN.BackColor = System.Drawing.Color.SlateGray
        Me.btnShowCNN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnShowCNN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowCNN.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btnShowCNN.FlatAppearance.BorderSize = 0
        Me.btnShowCNN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnShowCNN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btnShowCNN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowCNN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnShowCNN.Location = New System.Drawing.Point(155, 157)
        Me.btnShowCNN.Name = "btnShowCNN"
        Me.btnShowCNN.Size = New System.Drawing.Size(137, 26)
        Me.btnShowCNN.TabIndex = 107
        Me.btnShowCNN.Text = "Show"
        Me.btnShowCNN.UseVisualStyleBackColor = False
        '
        'lblCheckCNN
        '
        Me.lblCheckCNN.BackColor = System.Drawing.Color.Transparent
        Me.lblCheckCNN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCheckCNN.Image = My.Resources.Resources.check
        Me.lblCheckCNN.Location = New System.Drawing.Point(101, 137)
        Me.lblCheckCNN.Name = "lblCheckCNN"
        Me.lblCheckCNN.Size = New System.Drawing.Size(69, 50)
        Me.lblCheckCNN.TabIndex = 109
        '
        'btnHideFox
        '
        Me.btnHideFox.BackColor = System.Drawing.Color.SlateGray
        Me.btnHideFox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnHideFox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHideFox.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btnHideFox.FlatAppearance.BorderSize = 0
        Me.btnHideFox.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnHideFox.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btnHideFox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHideFox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnHideFox.Location = New System.Drawing.Point(305, 197)
        Me.btnHideFox.Name = "btnHideFox"
        Me.btnHideFox.Size = New System.Drawing.Size(137, 26)
        Me.btnHideFox.TabIndex = 111
        Me.btnHideFox.Text = "Hide"
        Me.btnHideFox.UseVisualStyleBackColor = False
        '
        'btnShowFox
        '
        Me.btnShowFox.BackColor = System.Drawing.Color.SlateGray
        Me.btnShowFox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnShowFox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowFox.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btnShowFox.FlatAppearance.BorderSize = 0
        Me.btnShowFox.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnShowFox.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btnShowFox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowFox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnShowFox.Location = New System.Drawing.Point(155, 197)
        Me.btnShowFox.Name = "btnShowFox"
        Me.btnShowFox.Size = New System.Drawing.Size(137, 26)
        Me.btnShowFox.TabIndex = 110
        Me.btnShowFox.Text = "Show"
        Me.btnShowFox.UseVisualStyleBackColor = False
        '
        'lblCheckFox
        '
        Me.lblCheckFox.BackColor = System.Drawing.Color.Transparent
        Me.lblCheckFox.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCheckFox.Image = My.Resources.Resources.check
        Me.lblCheckFox.Location = New System.Drawing.Point(101, 177)
        Me.lblCheckFox.Name = "lblCheckFox"
        Me.lblCheckFox.Size = New System.Drawing.Size(69, 50)
        Me.lblCheckFox.TabIndex = 112
        '
        'btnHideNBC
        '
        Me.btnHideNBC.BackColor = System.Drawing.Color.SlateGray
        Me.btnHideNBC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnHideNBC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHideNBC.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btnHideNBC.FlatAppearance.BorderSize = 0
        Me.btnHideNBC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnHideNBC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btnHideNBC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHideNBC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnHideNBC.Location = New System.Drawing.Point(305, 237)
        Me.btnHideNBC.Name = "btnHideNBC"
        Me.btnHideNBC.Size = New System.Drawing.Size(137, 26)
        Me.btnHideNBC.TabIndex = 114
        Me.btnHideNBC.Text = "Hide"
        Me.btnHideNBC.UseVisualStyleBackColor = False
        '
        'btnShowNBC
        '
        Me.btnShowNBC.BackColor = System.Drawing.Color.SlateGray
        Me.btnShowNBC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnShowNBC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowNBC.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.btnShowNBC.FlatAppearance.BorderSize = 0
        Me.btnShowNBC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnShowNBC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.btnShowNBC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowNBC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnShowNBC.Location = New System.Drawing.Point(155, 237)
        Me.btnShowNBC.Name = "btnShowNBC"
        Me.btnShowNBC.Size = New System.Drawing.Size(137, 26)
        Me.btnShowNBC.TabIndex = 113
        Me.btnShowNBC.Text = "Show"
        Me.btnShowNBC.UseVisualStyleBackColor = False
        '
        'lblCheckNBC
        '
        Me.lblCheckNBC.BackColor = System.Drawing.Color.Transparent
        Me.lblCheckNBC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCheckNBC.Image = My.Resources.Resources.check
        Me.lblCheckNBC.Location = New System.Drawing.Point(101, 217)
        Me.lblCheckNBC.Name = "lblCheckNBC"
        Me.lblCheckNBC.Size = New System.Drawing.Size(69, 50)
        Me.lblCheckNBC.TabIndex = 115
        '
        'frmAddWebSites
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.ClientSize = New System.Drawing.Size(537, 557)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnHideNBC)
        Me.Controls.Add(Me.btnShowNBC)
        Me.Controls.Add(Me.btnHideFox)
        Me.Controls.Add(Me.btnShowFox)
        Me.Controls.Add(Me.btnHideCNN)
        Me.Controls.Add(Me.btnShowCNN)
        Me.Controls.Add(Me.btnHideCBS)
        Me.Controls.Add(Me.btnShowCBS)
        Me.Controls.Add(Me.btnHideABC)
        Me.Controls.Add(Me.btnShowABC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblCNN)
        Me.Controls.Add(Me.lblCBS)
        Me.Controls.Add(Me.lblABC)
        Me.Controls.Add(Me.lblShowRemove)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.lblCustomize)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.btn3Remove)
        Me.Controls.Add(Me.btn3Save)
        Me.Controls.Add(Me.btn2Remove)
        Me.Controls.Add(Me.btn2Save)
        Me.Controls.Add(Me.btn1Remove)
        Me.Controls.Add(Me.btn1Save)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lblCheckNBC)
        Me.Controls.Add(Me.lblCheckFox)
        Me.Controls.Add(Me.lblCheckCNN)
        Me.Controls.Add(Me.lblCheckCBS)
        Me.Controls.Add(Me.lblCheckABC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddWebSites"
        Me.ShowInTaskbar = False
        Me.Text = "Add News Websites"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents btn1Save As System.Windows.Forms.Button
    Friend WithEvents btn1Remove As System.Windows.Forms.Button
    Friend WithEvents btn2Remove As System.Windows.Forms.Button
    Friend WithEvents btn2Save As System.Windows.Forms.Button
    Friend WithEvents btn3Remove As System.Windows.Forms.Button
    Friend WithEvents btn3Save As System.Windows.Forms.Button
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents lblCustomize As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblShowRemove As System.Windows.Forms.Label
    Friend WithEvents lblABC As System.Windows.Forms.Label
    Friend WithEvents lblCBS As System.Windows.Forms.Label
    Friend WithEvents lblCNN As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnShowABC As System.Windows.Forms.Button
    Friend WithEvents btnHideABC As System.Windows.Forms.Button
    Friend WithEvents lblCheckABC As System.Windows.Forms.Label
    Friend WithEvents btnHideCBS As System.Windows.Forms.Button
    Friend WithEvents btnShowCBS As System.Windows.Forms.Button
    Friend WithEvents lblCheckCBS As System.Windows.Forms.Label
    Friend WithEvents btnHideCNN As System.Windows.Forms.Button
    Friend WithEvents btnShowCNN As System.Windows.Forms.Button
    Friend WithEvents lblCheckCNN As System.Windows.Forms.Label
    Friend WithEvents btnHideFox As System.Windows.Forms.Button
    Friend WithEvents btnShowFox As System.Windows.Forms.Button
    Friend WithEvents lblCheckFox As System.Windows.Forms.Label
    Friend WithEvents btnHideNBC As System.Windows.Forms.Button
    Friend WithEvents btnShowNBC As System.Windows.Forms.Button
    Friend WithEvents lblCheckNBC As System.Windows.Forms.Label
End Class
