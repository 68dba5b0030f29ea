<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_action_c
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_action_c))
        Me.L_go = New System.Windows.Forms.Label
        Me.P_enter = New System.Windows.Forms.PictureBox
        Me.P_exit = New System.Windows.Forms.PictureBox
        Me.T_pda_sec = New System.Windows.Forms.TextBox
        Me.L_security = New System.Windows.Forms.Label
        Me.L2_mess = New System.Windows.Forms.Label
        Me.L1_mess = New System.Windows.Forms.Label
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.L_INFO_ICON = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L_go
        '
        Me.L_go.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.L_go.BackColor = System.Drawing.Color.Transparent
        Me.L_go.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_go.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_go.Location = New System.Drawing.Point(74, 213)
        Me.L_go.Name = "L_go"
        Me.L_go.Size = New System.Drawing.Size(323, 40)
        Me.L_go.TabIndex = 0
        Me.L_go.Text = "are u sure"
        Me.L_go.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.L_go.Visible = False
        '
        'P_enter
        '
        Me.P_enter.BackColor = System.Drawing.Color.Transparent
        Me.P_enter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_enter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_enter.Image = CType(resources.GetObject("P_enter.Image"), System.Drawing.Image)
        Me.P_enter.Location = New System.Drawing.Point(305, 295)
        Me.P_enter.Name = "P_enter"
        Me.P_enter.Size = New System.Drawing.Size(107, 51)
        Me.P_enter.TabIndex = 16
        Me.P_enter.TabStop = False
        '
        'P_exit
        '
        Me.P_exit.BackColor = System.Drawing.Color.Transparent
        Me.P_exit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_exit.Image = CType(resources.GetObject("P_exit.Image"), System.Drawing.Image)
        Me.P_exit.InitialImage = Nothing
        Me.P_exit.Location = New System.Drawing.Point(52, 295)
        Me.P_exit.Name = "P_exit"
        Me.P_exit.Size = New System.Drawing.Size(106, 52)
        Me.P_exit.TabIndex = 0
        Me.P_exit.TabStop = False
        '
        'T_pda_sec
        '
        Me.T_pda_sec.BackColor = System.Drawing.Color.White
        Me.T_pda_sec.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_pda_sec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_pda_sec.Location = New System.Drawing.Point(168, 251)
        Me.T_pda_sec.Margin = New System.Windows.Forms.Padding(6)
        Me.T_pda_sec.Name = "T_pda_sec"
        Me.T_pda_sec.Size = New System.Drawing.Size(127, 38)
        Me.T_pda_sec.TabIndex = 21
        Me.T_pda_sec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T_pda_sec.Visible = False
        '
        'L_security
        '
        Me.L_security.BackColor = System.Drawing.Color.WhiteSmoke
        Me.L_security.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_security.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.L_security.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_security.ForeColor = System.Drawing.Color.Black
        Me.L_security.Location = New System.Drawing.Point(168, 255)
        Me.L_security.Name = "L_security"
        Me.L_security.Padding = New System.Windows.Forms.Padding(6, 2, 6, 2)
        Me.L_security.Size = New System.Drawing.Size(128, 37)
        Me.L_security.TabIndex = 20
        Me.L_security.Text = "Label5"
        Me.L_security.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_security.Visible = False
        '
        'L2_mess
        '
        Me.L2_mess.BackColor = System.Drawing.Color.Transparent
        Me.L2_mess.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2_mess.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L2_mess.Location = New System.Drawing.Point(71, 214)
        Me.L2_mess.Name = "L2_mess"
        Me.L2_mess.Size = New System.Drawing.Size(325, 31)
        Me.L2_mess.TabIndex = 19
        Me.L2_mess.Text = "Label5"
        Me.L2_mess.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L2_mess.Visible = False
        '
        'L1_mess
        '
        Me.L1_mess.BackColor = System.Drawing.Color.Transparent
        Me.L1_mess.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L1_mess.Location = New System.Drawing.Point(119, 213)
        Me.L1_mess.Name = "L1_mess"
        Me.L1_mess.Size = New System.Drawing.Size(227, 32)
        Me.L1_mess.TabIndex = 18
        Me.L1_mess.Text = "Label5"
        Me.L1_mess.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L1_mess.Visible = False
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Select you Mobile Device synchronisation folder"
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'Timer1
        '
        '
        'L_INFO_ICON
        '
        Me.L_INFO_ICON.BackColor = System.Drawing.Color.Transparent
        Me.L_INFO_ICON.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_INFO_ICON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_INFO_ICON.Location = New System.Drawing.Point(72, 356)
        Me.L_INFO_ICON.Name = "L_INFO_ICON"
        Me.L_INFO_ICON.Size = New System.Drawing.Size(325, 38)
        Me.L_INFO_ICON.TabIndex = 60
        Me.L_INFO_ICON.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SaveFileDialog1
        '
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(203, 54)
        Me.PictureBox1.TabIndex = 61
        Me.PictureBox1.TabStop = False
        '
        'F_action_c
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(468, 599)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.L_go)
        Me.Controls.Add(Me.P_exit)
        Me.Controls.Add(Me.L_INFO_ICON)
        Me.Controls.Add(Me.P_enter)
        Me.Controls.Add(Me.L2_mess)
        Me.Controls.Add(Me.L1_mess)
        Me.Controls.Add(Me.L_security)
        Me.Controls.Add(Me.T_pda_sec)
        Me.ForeColor = System.Drawing.Color.Gray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_action_c"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelsaNor personal"
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents L_go As System.Windows.Forms.Label
    Friend WithEvents P_enter As System.Windows.Forms.PictureBox
    Friend WithEvents P_exit As System.Windows.Forms.PictureBox
    Friend WithEvents L_security As System.Windows.Forms.Label
    Friend WithEvents L2_mess As System.Windows.Forms.Label
    Friend WithEvents L1_mess As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents T_pda_sec As System.Windows.Forms.TextBox
    Friend WithEvents L_INFO_ICON As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
