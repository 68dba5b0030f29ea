<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_email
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_email))
        Me.P_send = New System.Windows.Forms.PictureBox
        Me.P_exit = New System.Windows.Forms.PictureBox
        Me.L_INFO_ICON = New System.Windows.Forms.Label
        Me.T_from = New System.Windows.Forms.TextBox
        Me.L_serial = New System.Windows.Forms.Label
        Me.T_comments = New System.Windows.Forms.TextBox
        CType(Me.P_send, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'P_send
        '
        Me.P_send.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_send.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_send.ErrorImage = Nothing
        Me.P_send.Image = Global.BelraNia.My.Resources.Resources.PersonalEmail2SendUp
        Me.P_send.InitialImage = Nothing
        Me.P_send.Location = New System.Drawing.Point(299, 423)
        Me.P_send.Name = "P_send"
        Me.P_send.Size = New System.Drawing.Size(71, 35)
        Me.P_send.TabIndex = 6
        Me.P_send.TabStop = False
        Me.P_send.Visible = False
        '
        'P_exit
        '
        Me.P_exit.BackColor = System.Drawing.Color.Transparent
        Me.P_exit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_exit.ErrorImage = Nothing
        Me.P_exit.Image = CType(resources.GetObject("P_exit.Image"), System.Drawing.Image)
        Me.P_exit.InitialImage = Nothing
        Me.P_exit.Location = New System.Drawing.Point(372, 423)
        Me.P_exit.Name = "P_exit"
        Me.P_exit.Size = New System.Drawing.Size(67, 34)
        Me.P_exit.TabIndex = 8
        Me.P_exit.TabStop = False
        '
        'L_INFO_ICON
        '
        Me.L_INFO_ICON.BackColor = System.Drawing.Color.Transparent
        Me.L_INFO_ICON.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_INFO_ICON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_INFO_ICON.Location = New System.Drawing.Point(42, 466)
        Me.L_INFO_ICON.Name = "L_INFO_ICON"
        Me.L_INFO_ICON.Size = New System.Drawing.Size(384, 40)
        Me.L_INFO_ICON.TabIndex = 61
        Me.L_INFO_ICON.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_from
        '
        Me.T_from.BackColor = System.Drawing.Color.White
        Me.T_from.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_from.Location = New System.Drawing.Point(131, 95)
        Me.T_from.Name = "T_from"
        Me.T_from.Size = New System.Drawing.Size(280, 15)
        Me.T_from.TabIndex = 0
        '
        'L_serial
        '
        Me.L_serial.BackColor = System.Drawing.Color.Transparent
        Me.L_serial.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_serial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_serial.Location = New System.Drawing.Point(129, 175)
        Me.L_serial.Margin = New System.Windows.Forms.Padding(0)
        Me.L_serial.Name = "L_serial"
        Me.L_serial.Size = New System.Drawing.Size(281, 68)
        Me.L_serial.TabIndex = 63
        Me.L_serial.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_comments
        '
        Me.T_comments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_comments.Location = New System.Drawing.Point(132, 268)
        Me.T_comments.Multiline = True
        Me.T_comments.Name = "T_comments"
        Me.T_comments.Size = New System.Drawing.Size(276, 136)
        Me.T_comments.TabIndex = 1
        '
        'F_email
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(464, 536)
        Me.ControlBox = False
        Me.Controls.Add(Me.T_comments)
        Me.Controls.Add(Me.L_serial)
        Me.Controls.Add(Me.T_from)
        Me.Controls.Add(Me.L_INFO_ICON)
        Me.Controls.Add(Me.P_exit)
        Me.Controls.Add(Me.P_send)
        Me.ForeColor = System.Drawing.Color.Gray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_email"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelsaNor personal"
        CType(Me.P_send, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents P_send As System.Windows.Forms.PictureBox
    Friend WithEvents P_exit As System.Windows.Forms.PictureBox
    Friend WithEvents L_INFO_ICON As System.Windows.Forms.Label
    Friend WithEvents T_from As System.Windows.Forms.TextBox
    Friend WithEvents L_serial As System.Windows.Forms.Label
    Friend WithEvents T_comments As System.Windows.Forms.TextBox
End Class
