<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_licence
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_licence))
        Me.Label1 = New System.Windows.Forms.Label
        Me.L_serial = New System.Windows.Forms.Label
        Me.T_auth = New System.Windows.Forms.TextBox
        Me.P_exit = New System.Windows.Forms.PictureBox
        Me.P_pay = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.P_enter = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.L_INFO_ICON = New System.Windows.Forms.Label
        Me.L_show = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_pay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(378, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Serial  Code"
        '
        'L_serial
        '
        Me.L_serial.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.L_serial.BackColor = System.Drawing.Color.Transparent
        Me.L_serial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_serial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_serial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_serial.Location = New System.Drawing.Point(254, 140)
        Me.L_serial.Name = "L_serial"
        Me.L_serial.Size = New System.Drawing.Size(328, 103)
        Me.L_serial.TabIndex = 1
        Me.L_serial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_auth
        '
        Me.T_auth.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T_auth.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.T_auth.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_auth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_auth.ForeColor = System.Drawing.Color.SteelBlue
        Me.T_auth.Location = New System.Drawing.Point(272, 162)
        Me.T_auth.Multiline = True
        Me.T_auth.Name = "T_auth"
        Me.T_auth.Size = New System.Drawing.Size(292, 83)
        Me.T_auth.TabIndex = 3
        Me.T_auth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T_auth.Visible = False
        '
        'P_exit
        '
        Me.P_exit.BackColor = System.Drawing.Color.Transparent
        Me.P_exit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_exit.ErrorImage = Nothing
        Me.P_exit.Image = My.Resources.PersonalPrefBackUp2
        Me.P_exit.InitialImage = Nothing
        Me.P_exit.Location = New System.Drawing.Point(509, 243)
        Me.P_exit.Name = "P_exit"
        Me.P_exit.Size = New System.Drawing.Size(60, 34)
        Me.P_exit.TabIndex = 5
        Me.P_exit.TabStop = False
        '
        'P_pay
        '
        Me.P_pay.BackColor = System.Drawing.Color.Transparent
        Me.P_pay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_pay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_pay.ErrorImage = Nothing
        Me.P_pay.Image = CType(resources.GetObject("P_pay.Image"), System.Drawing.Image)
        Me.P_pay.InitialImage = Nothing
        Me.P_pay.Location = New System.Drawing.Point(268, 241)
        Me.P_pay.Name = "P_pay"
        Me.P_pay.Size = New System.Drawing.Size(63, 39)
        Me.P_pay.TabIndex = 7
        Me.P_pay.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(330, 243)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(59, 36)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'P_enter
        '
        Me.P_enter.BackColor = System.Drawing.Color.Transparent
        Me.P_enter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P_enter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_enter.ErrorImage = Nothing
        Me.P_enter.Image = My.Resources.PersonalPrefUpdateUp1
        Me.P_enter.Location = New System.Drawing.Point(388, 242)
        Me.P_enter.Name = "P_enter"
        Me.P_enter.Size = New System.Drawing.Size(121, 36)
        Me.P_enter.TabIndex = 11
        Me.P_enter.TabStop = False
        '
        'Timer1
        '
        '
        'L_INFO_ICON
        '
        Me.L_INFO_ICON.BackColor = System.Drawing.Color.Transparent
        Me.L_INFO_ICON.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_INFO_ICON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_INFO_ICON.Location = New System.Drawing.Point(269, 279)
        Me.L_INFO_ICON.Name = "L_INFO_ICON"
        Me.L_INFO_ICON.Size = New System.Drawing.Size(301, 55)
        Me.L_INFO_ICON.TabIndex = 60
        Me.L_INFO_ICON.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_show
        '
        Me.L_show.BackColor = System.Drawing.Color.Transparent
        Me.L_show.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_show.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_show.Location = New System.Drawing.Point(379, 226)
        Me.L_show.Name = "L_show"
        Me.L_show.Size = New System.Drawing.Size(105, 14)
        Me.L_show.TabIndex = 61
        Me.L_show.Text = "Show Activation Key"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(88, 316)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "version"
        '
        'F_licence
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(598, 341)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.L_show)
        Me.Controls.Add(Me.L_INFO_ICON)
        Me.Controls.Add(Me.P_exit)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.P_enter)
        Me.Controls.Add(Me.P_pay)
        Me.Controls.Add(Me.L_serial)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_auth)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Gray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_licence"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelsaNor personal"
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_pay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents L_serial As System.Windows.Forms.Label
    Friend WithEvents T_auth As System.Windows.Forms.TextBox
    Friend WithEvents P_exit As System.Windows.Forms.PictureBox
    Friend WithEvents P_pay As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents P_enter As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents L_INFO_ICON As System.Windows.Forms.Label
    Friend WithEvents L_show As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
