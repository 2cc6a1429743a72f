<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmText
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmText))
        Me.lblText = New System.Windows.Forms.Label()
        Me.lblRedX = New System.Windows.Forms.Label()
        Me.lblGreen = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblText
        '
        Me.lblText.BackColor = System.Drawing.Color.Transparent
        Me.lblText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.ForeColor = System.Drawing.Color.Black
        Me.lblText.Location = New System.Drawing.Point(8, 8)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(737, 94)
        Me.lblText.TabIndex = 0
        Me.lblText.Text = "We the people of the United States"
        '
        'lblRedX
        '
        Me.lblRedX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRedX.Image = My.Resources.Resources.SquareRedX
        Me.lblRedX.Location = New System.Drawing.Point(727, 67)
        Me.lblRedX.Name = "lblRedX"
        Me.lblRedX.Size = New System.Drawing.Size(32, 32)
        Me.lblRedX.TabIndex = 1
        '
        'lblGreen
        '
        Me.lblGreen.BackColor = System.Drawing.Color.Blue
        Me.lblGreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGreen.Location = New System.Drawing.Point(692, 67)
        Me.lblGreen.Name = "lblGreen"
        Me.lblGreen.Size = New System.Drawing.Size(32, 32)
        Me.lblGreen.TabIndex = 2
        Me.lblGreen.Visible = False
        '
        'frmText
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(762, 102)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblGreen)
        Me.Controls.Add(Me.lblRedX)
        Me.Controls.Add(Me.lblText)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmText"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Mute My Ads Message"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblRedX As System.Windows.Forms.Label
    Friend WithEvents lblGreen As System.Windows.Forms.Label
End Class
