<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Action
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Action))
        Me.P_next = New System.Windows.Forms.PictureBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.L_uplink = New System.Windows.Forms.Label
        Me.L_move = New System.Windows.Forms.Label
        Me.L_pda_move = New System.Windows.Forms.Label
        Me.L_delete = New System.Windows.Forms.Label
        Me.L_INFO_ICON = New System.Windows.Forms.Label
        Me.P_help = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.P_next, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_help, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'P_next
        '
        Me.P_next.BackColor = System.Drawing.Color.Transparent
        Me.P_next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_next.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_next.ErrorImage = Nothing
        Me.P_next.Image = Global.BelraNia.My.Resources.Resources.PersonalUtilsBackUp3
        Me.P_next.InitialImage = Nothing
        Me.P_next.Location = New System.Drawing.Point(326, 376)
        Me.P_next.Name = "P_next"
        Me.P_next.Size = New System.Drawing.Size(115, 35)
        Me.P_next.TabIndex = 0
        Me.P_next.TabStop = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'L_uplink
        '
        Me.L_uplink.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.L_uplink.BackColor = System.Drawing.Color.Transparent
        Me.L_uplink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_uplink.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_uplink.ForeColor = System.Drawing.Color.Gray
        Me.L_uplink.Image = Global.BelraNia.My.Resources.Resources.PersonalUtilsOnlineUp
        Me.L_uplink.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L_uplink.Location = New System.Drawing.Point(187, 219)
        Me.L_uplink.Name = "L_uplink"
        Me.L_uplink.Size = New System.Drawing.Size(220, 34)
        Me.L_uplink.TabIndex = 1
        Me.L_uplink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_uplink.Visible = False
        '
        'L_move
        '
        Me.L_move.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.L_move.BackColor = System.Drawing.Color.Transparent
        Me.L_move.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_move.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_move.ForeColor = System.Drawing.Color.Transparent
        Me.L_move.Image = Global.BelraNia.My.Resources.Resources.PersonalUtilsUSBUp1
        Me.L_move.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.L_move.Location = New System.Drawing.Point(195, 176)
        Me.L_move.Name = "L_move"
        Me.L_move.Size = New System.Drawing.Size(210, 45)
        Me.L_move.TabIndex = 0
        Me.L_move.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L_pda_move
        '
        Me.L_pda_move.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.L_pda_move.BackColor = System.Drawing.Color.Transparent
        Me.L_pda_move.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_pda_move.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_pda_move.ForeColor = System.Drawing.Color.Gray
        Me.L_pda_move.Image = Global.BelraNia.My.Resources.Resources.PersonalUtilsPDAUp1
        Me.L_pda_move.Location = New System.Drawing.Point(191, 256)
        Me.L_pda_move.Name = "L_pda_move"
        Me.L_pda_move.Size = New System.Drawing.Size(220, 44)
        Me.L_pda_move.TabIndex = 10
        Me.L_pda_move.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_delete
        '
        Me.L_delete.BackColor = System.Drawing.Color.Transparent
        Me.L_delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_delete.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_delete.ForeColor = System.Drawing.Color.Gray
        Me.L_delete.Image = Global.BelraNia.My.Resources.Resources.PersonalUtilsClearUp1
        Me.L_delete.Location = New System.Drawing.Point(191, 333)
        Me.L_delete.Name = "L_delete"
        Me.L_delete.Size = New System.Drawing.Size(220, 38)
        Me.L_delete.TabIndex = 3
        Me.L_delete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_INFO_ICON
        '
        Me.L_INFO_ICON.BackColor = System.Drawing.Color.Transparent
        Me.L_INFO_ICON.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_INFO_ICON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_INFO_ICON.Location = New System.Drawing.Point(44, 420)
        Me.L_INFO_ICON.Name = "L_INFO_ICON"
        Me.L_INFO_ICON.Size = New System.Drawing.Size(382, 39)
        Me.L_INFO_ICON.TabIndex = 60
        Me.L_INFO_ICON.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P_help
        '
        Me.P_help.BackColor = System.Drawing.Color.Transparent
        Me.P_help.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_help.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_help.ErrorImage = Nothing
        Me.P_help.Image = Global.BelraNia.My.Resources.Resources.PersonalUtilsHelpUp1
        Me.P_help.Location = New System.Drawing.Point(325, 120)
        Me.P_help.Name = "P_help"
        Me.P_help.Size = New System.Drawing.Size(115, 35)
        Me.P_help.TabIndex = 62
        Me.P_help.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.BelraNia.My.Resources.Resources.PersonalOTGSection
        Me.PictureBox1.Location = New System.Drawing.Point(43, 172)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(373, 128)
        Me.PictureBox1.TabIndex = 63
        Me.PictureBox1.TabStop = False
        '
        'F_Action
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.BelraNia.My.Resources.Resources.personalUtilsBaseNoBuy1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(470, 599)
        Me.ControlBox = False
        Me.Controls.Add(Me.P_help)
        Me.Controls.Add(Me.L_INFO_ICON)
        Me.Controls.Add(Me.L_uplink)
        Me.Controls.Add(Me.P_next)
        Me.Controls.Add(Me.L_delete)
        Me.Controls.Add(Me.L_pda_move)
        Me.Controls.Add(Me.L_move)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.Gray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Action"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelsaNor personal"
        CType(Me.P_next, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_help, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents P_next As System.Windows.Forms.PictureBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents L_move As System.Windows.Forms.Label
    Friend WithEvents L_pda_move As System.Windows.Forms.Label
    Friend WithEvents L_uplink As System.Windows.Forms.Label
    Friend WithEvents L_delete As System.Windows.Forms.Label
    Friend WithEvents L_INFO_ICON As System.Windows.Forms.Label
    Friend WithEvents P_help As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
