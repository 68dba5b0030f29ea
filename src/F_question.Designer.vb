<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_question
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_question))
        Me.T_sec_ans = New System.Windows.Forms.TextBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.P_enter = New System.Windows.Forms.PictureBox
        Me.P_exit = New System.Windows.Forms.PictureBox
        Me.L_INFO_ICON = New System.Windows.Forms.Label
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'T_sec_ans
        '
        Me.T_sec_ans.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_sec_ans.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_sec_ans.ForeColor = System.Drawing.Color.Black
        Me.T_sec_ans.Location = New System.Drawing.Point(141, 340)
        Me.T_sec_ans.Name = "T_sec_ans"
        Me.T_sec_ans.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.T_sec_ans.Size = New System.Drawing.Size(273, 17)
        Me.T_sec_ans.TabIndex = 1
        Me.T_sec_ans.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(145, 117)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(5)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox1.Size = New System.Drawing.Size(240, 176)
        Me.ListBox1.TabIndex = 1
        '
        'P_enter
        '
        Me.P_enter.BackColor = System.Drawing.Color.Transparent
        Me.P_enter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_enter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_enter.Image = Global.BelraNia.My.Resources.Resources.PersonalMemorableNextUp1
        Me.P_enter.Location = New System.Drawing.Point(382, 368)
        Me.P_enter.Name = "P_enter"
        Me.P_enter.Size = New System.Drawing.Size(74, 36)
        Me.P_enter.TabIndex = 5
        Me.P_enter.TabStop = False
        '
        'P_exit
        '
        Me.P_exit.BackColor = System.Drawing.Color.Transparent
        Me.P_exit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_exit.Image = Global.BelraNia.My.Resources.Resources.PersonalMemorableExitUp
        Me.P_exit.InitialImage = CType(resources.GetObject("P_exit.InitialImage"), System.Drawing.Image)
        Me.P_exit.Location = New System.Drawing.Point(306, 362)
        Me.P_exit.Name = "P_exit"
        Me.P_exit.Size = New System.Drawing.Size(76, 41)
        Me.P_exit.TabIndex = 6
        Me.P_exit.TabStop = False
        '
        'L_INFO_ICON
        '
        Me.L_INFO_ICON.BackColor = System.Drawing.Color.Transparent
        Me.L_INFO_ICON.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_INFO_ICON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_INFO_ICON.Location = New System.Drawing.Point(28, 417)
        Me.L_INFO_ICON.Name = "L_INFO_ICON"
        Me.L_INFO_ICON.Size = New System.Drawing.Size(412, 51)
        Me.L_INFO_ICON.TabIndex = 60
        Me.L_INFO_ICON.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F_question
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.BelraNia.My.Resources.Resources.PersonalMemorable
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(470, 500)
        Me.ControlBox = False
        Me.Controls.Add(Me.P_enter)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.P_exit)
        Me.Controls.Add(Me.T_sec_ans)
        Me.Controls.Add(Me.L_INFO_ICON)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_question"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelsaNor personal"
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents T_sec_ans As System.Windows.Forms.TextBox
    Friend WithEvents P_enter As System.Windows.Forms.PictureBox
    Friend WithEvents P_exit As System.Windows.Forms.PictureBox
    Friend WithEvents L_INFO_ICON As System.Windows.Forms.Label
End Class
