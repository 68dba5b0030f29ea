<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_access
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_access))
        Me.L_INFO_ICON = New System.Windows.Forms.Label()
        Me.T_pass = New System.Windows.Forms.TextBox()
        Me.T_user = New System.Windows.Forms.TextBox()
        Me.P_reg = New System.Windows.Forms.PictureBox()
        Me.P_next = New System.Windows.Forms.PictureBox()
        Me.P_exit = New System.Windows.Forms.PictureBox()
        Me.P_npassw = New System.Windows.Forms.PictureBox()
        Me.T_npass = New System.Windows.Forms.TextBox()
        Me.P_web = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.P_reg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_next, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_npassw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_web, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L_INFO_ICON
        '
        Me.L_INFO_ICON.BackColor = System.Drawing.Color.Transparent
        Me.L_INFO_ICON.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_INFO_ICON.ForeColor = System.Drawing.Color.DimGray
        Me.L_INFO_ICON.Location = New System.Drawing.Point(31, 319)
        Me.L_INFO_ICON.Name = "L_INFO_ICON"
        Me.L_INFO_ICON.Size = New System.Drawing.Size(405, 58)
        Me.L_INFO_ICON.TabIndex = 1
        Me.L_INFO_ICON.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_pass
        '
        Me.T_pass.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_pass.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.T_pass.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.T_pass.ForeColor = System.Drawing.Color.Black
        Me.T_pass.Location = New System.Drawing.Point(149, 178)
        Me.T_pass.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.T_pass.Name = "T_pass"
        Me.T_pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.T_pass.Size = New System.Drawing.Size(249, 18)
        Me.T_pass.TabIndex = 1
        '
        'T_user
        '
        Me.T_user.AccessibleName = "username"
        Me.T_user.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_user.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.T_user.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.T_user.ForeColor = System.Drawing.Color.Black
        Me.T_user.Location = New System.Drawing.Point(149, 125)
        Me.T_user.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.T_user.Name = "T_user"
        Me.T_user.Size = New System.Drawing.Size(249, 18)
        Me.T_user.TabIndex = 0
        '
        'P_reg
        '
        Me.P_reg.BackColor = System.Drawing.Color.Transparent
        Me.P_reg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_reg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_reg.ErrorImage = Nothing
        Me.P_reg.Image = Global.BelraNia.My.Resources.Resources.RegRUp
        Me.P_reg.InitialImage = Nothing
        Me.P_reg.Location = New System.Drawing.Point(90, 270)
        Me.P_reg.Name = "P_reg"
        Me.P_reg.Size = New System.Drawing.Size(148, 41)
        Me.P_reg.TabIndex = 64
        Me.P_reg.TabStop = False
        '
        'P_next
        '
        Me.P_next.BackColor = System.Drawing.Color.Transparent
        Me.P_next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_next.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_next.ErrorImage = Nothing
        Me.P_next.Image = Global.BelraNia.My.Resources.Resources.NextRUp
        Me.P_next.Location = New System.Drawing.Point(384, 270)
        Me.P_next.Name = "P_next"
        Me.P_next.Size = New System.Drawing.Size(71, 41)
        Me.P_next.TabIndex = 70
        Me.P_next.TabStop = False
        Me.P_next.Visible = False
        '
        'P_exit
        '
        Me.P_exit.BackColor = System.Drawing.Color.Transparent
        Me.P_exit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_exit.ErrorImage = Nothing
        Me.P_exit.Image = Global.BelraNia.My.Resources.Resources.ExitLUp
        Me.P_exit.InitialImage = Nothing
        Me.P_exit.Location = New System.Drawing.Point(305, 270)
        Me.P_exit.Margin = New System.Windows.Forms.Padding(0)
        Me.P_exit.Name = "P_exit"
        Me.P_exit.Size = New System.Drawing.Size(80, 41)
        Me.P_exit.TabIndex = 71
        Me.P_exit.TabStop = False
        Me.P_exit.Tag = ""
        '
        'P_npassw
        '
        Me.P_npassw.BackColor = System.Drawing.Color.Transparent
        Me.P_npassw.Image = CType(resources.GetObject("P_npassw.Image"), System.Drawing.Image)
        Me.P_npassw.Location = New System.Drawing.Point(15, 207)
        Me.P_npassw.Name = "P_npassw"
        Me.P_npassw.Size = New System.Drawing.Size(438, 60)
        Me.P_npassw.TabIndex = 72
        Me.P_npassw.TabStop = False
        Me.P_npassw.Visible = False
        '
        'T_npass
        '
        Me.T_npass.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_npass.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.T_npass.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.T_npass.ForeColor = System.Drawing.Color.Black
        Me.T_npass.Location = New System.Drawing.Point(149, 228)
        Me.T_npass.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.T_npass.Name = "T_npass"
        Me.T_npass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.T_npass.Size = New System.Drawing.Size(249, 18)
        Me.T_npass.TabIndex = 0
        Me.T_npass.Visible = False
        '
        'P_web
        '
        Me.P_web.BackColor = System.Drawing.Color.Transparent
        Me.P_web.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_web.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_web.Image = Global.BelraNia.My.Resources.Resources.HelpLUp
        Me.P_web.Location = New System.Drawing.Point(8, 270)
        Me.P_web.Name = "P_web"
        Me.P_web.Size = New System.Drawing.Size(83, 41)
        Me.P_web.TabIndex = 73
        Me.P_web.TabStop = False
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'F_access
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.BelraNia.My.Resources.Resources.PersonalLoginBase
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(469, 400)
        Me.ControlBox = False
        Me.Controls.Add(Me.P_web)
        Me.Controls.Add(Me.T_npass)
        Me.Controls.Add(Me.L_INFO_ICON)
        Me.Controls.Add(Me.P_next)
        Me.Controls.Add(Me.P_exit)
        Me.Controls.Add(Me.P_reg)
        Me.Controls.Add(Me.T_pass)
        Me.Controls.Add(Me.T_user)
        Me.Controls.Add(Me.P_npassw)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.Color.Transparent
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KeyPreview = True
        Me.Name = "F_access"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelsaNor Personal"
        CType(Me.P_reg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_next, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_npassw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_web, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents L_INFO_ICON As System.Windows.Forms.Label
    Friend WithEvents T_pass As System.Windows.Forms.TextBox
    Friend WithEvents T_user As System.Windows.Forms.TextBox
    Friend WithEvents P_reg As System.Windows.Forms.PictureBox
    Friend WithEvents P_next As System.Windows.Forms.PictureBox
    Friend WithEvents P_exit As System.Windows.Forms.PictureBox
    Friend WithEvents P_npassw As System.Windows.Forms.PictureBox
    Friend WithEvents T_npass As System.Windows.Forms.TextBox
    Friend WithEvents P_web As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As Timer
End Class
