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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptimizeForTouchscreen))
        Me.lblMouse = New System.Windows.Forms.Label()
        Me.lblTouchScreen = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblMuteMyAds = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblMouse
        '
        Me.lblMouse.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblMouse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMouse.ForeColor = System.Drawing.Color.Black
        Me.lblMouse.Location = New System.Drawing.Point(39, 73)
        Me.lblMouse.Name = "lblMouse"
        Me.lblMouse.Size = New System.Drawing.Size(247, 41)
        Me.lblMouse.TabIndex = 86
        Me.lblMouse.Text = "Optimize For Mouse"
        Me.lblMouse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTouchScreen
        '
        Me.lblTouchScreen.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblTouchScreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTouchScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTouchScreen.ForeColor = System.Drawing.Color.Black
        Me.lblTouchScreen.Location = New System.Drawing.Point(302, 73)
        Me.lblTouchScreen.Name = "lblTouchScreen"
        Me.lblTouchScreen.Size = New System.Drawing.Size(247, 41)
        Me.lblTouchScreen.TabIndex = 87
        Me.lblTouchScreen.Text = "Optimize For Touchscreen"
        Me.lblTouchScreen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(346, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 13)
        Me.Label10.TabIndex = 89
        Me.Label10.Text = "(c)"
        '
        'lblMuteMyAds
        '
        Me.lblMuteMyAds.AutoSize = True
        Me.lblMuteMyAds.BackColor = System.Drawing.Color.Transparent
        Me.lblMuteMyAds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMuteMyAds.Location = New System.Drawing.Point(238, 23)
        Me.lblMuteMyAds.Name = "lblMuteMyAds"
        Me.lblMuteMyAds.Size = New System.Drawing.Size(112, 20)
        Me.lblMuteMyAds.TabIndex = 88
        Me.lblMuteMyAds.Text = "Mute My Ads"
        '
        'frmOptimizeForTouchscreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.ClientSize = New System.Drawing.Size(588, 152)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblMuteMyAds)
        Me.Controls.Add(Me.lblTouchScreen)
        Me.Controls.Add(Me.lblMouse)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptimizeForTouchscreen"
        Me.ShowInTaskbar = False
        Me.Text = "Optimize For Touchscreen?"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMouse As System.Windows.Forms.Label
    Friend WithEvents lblTouchScreen As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblMuteMyAds As System.Windows.Forms.Label
End Class
