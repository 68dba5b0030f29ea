<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_data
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_data))
        Me.P_exit = New System.Windows.Forms.PictureBox()
        Me.P_enter = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.P_format = New System.Windows.Forms.PictureBox()
        Me.P_preference = New System.Windows.Forms.PictureBox()
        Me.Pi_PDA = New System.Windows.Forms.PictureBox()
        Me.Pi_WAP = New System.Windows.Forms.PictureBox()
        Me.Pi_web = New System.Windows.Forms.PictureBox()
        Me.T_data_web = New System.Windows.Forms.RichTextBox()
        Me.L_work = New System.Windows.Forms.Label()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.L_INFO_ICON = New System.Windows.Forms.Label()
        Me.Pi_PC = New System.Windows.Forms.PictureBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.T_data = New System.Windows.Forms.RichTextBox()
        Me.T_pda = New System.Windows.Forms.TextBox()
        Me.P_TAB = New System.Windows.Forms.PictureBox()
        Me.T_wap = New System.Windows.Forms.RichTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_format, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_preference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pi_PDA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pi_WAP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pi_web, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pi_PC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_TAB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'P_exit
        '
        Me.P_exit.BackColor = System.Drawing.Color.Transparent
        Me.P_exit.BackgroundImage = CType(resources.GetObject("P_exit.BackgroundImage"), System.Drawing.Image)
        Me.P_exit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_exit.Image = My.Resources.Resources.PersonalExitUp1
        Me.P_exit.InitialImage = CType(resources.GetObject("P_exit.InitialImage"), System.Drawing.Image)
        Me.P_exit.Location = New System.Drawing.Point(360, 85)
        Me.P_exit.Name = "P_exit"
        Me.P_exit.Size = New System.Drawing.Size(86, 51)
        Me.P_exit.TabIndex = 6
        Me.P_exit.TabStop = False
        '
        'P_enter
        '
        Me.P_enter.BackColor = System.Drawing.Color.Transparent
        Me.P_enter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_enter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_enter.Image = My.Resources.Resources.PersonalSaveUp1
        Me.P_enter.Location = New System.Drawing.Point(280, 85)
        Me.P_enter.Name = "P_enter"
        Me.P_enter.Size = New System.Drawing.Size(82, 51)
        Me.P_enter.TabIndex = 5
        Me.P_enter.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.PersonalFilesUp1
        Me.PictureBox2.Location = New System.Drawing.Point(194, 85)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(86, 51)
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        '
        'P_format
        '
        Me.P_format.BackColor = System.Drawing.Color.Transparent
        Me.P_format.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_format.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_format.Image = My.Resources.Resources.PersonalFormattingUp1
        Me.P_format.Location = New System.Drawing.Point(21, 86)
        Me.P_format.Name = "P_format"
        Me.P_format.Size = New System.Drawing.Size(128, 50)
        Me.P_format.TabIndex = 40
        Me.P_format.TabStop = False
        '
        'P_preference
        '
        Me.P_preference.BackColor = System.Drawing.Color.Transparent
        Me.P_preference.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_preference.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_preference.ErrorImage = Nothing
        Me.P_preference.Image = My.Resources.Resources.PersonalOptionsUp1
        Me.P_preference.InitialImage = Nothing
        Me.P_preference.Location = New System.Drawing.Point(348, 488)
        Me.P_preference.Name = "P_preference"
        Me.P_preference.Size = New System.Drawing.Size(100, 41)
        Me.P_preference.TabIndex = 41
        Me.P_preference.TabStop = False
        '
        'Pi_PDA
        '
        Me.Pi_PDA.BackColor = System.Drawing.Color.Transparent
        Me.Pi_PDA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Pi_PDA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pi_PDA.Image = My.Resources.Resources.PersonalPDAUp3
        Me.Pi_PDA.InitialImage = CType(resources.GetObject("Pi_PDA.InitialImage"), System.Drawing.Image)
        Me.Pi_PDA.Location = New System.Drawing.Point(244, 488)
        Me.Pi_PDA.Name = "Pi_PDA"
        Me.Pi_PDA.Size = New System.Drawing.Size(80, 41)
        Me.Pi_PDA.TabIndex = 42
        Me.Pi_PDA.TabStop = False
        '
        'Pi_WAP
        '
        Me.Pi_WAP.BackColor = System.Drawing.Color.Transparent
        Me.Pi_WAP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Pi_WAP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pi_WAP.Image = My.Resources.Resources.PersonalWAPUp1
        Me.Pi_WAP.InitialImage = Nothing
        Me.Pi_WAP.Location = New System.Drawing.Point(182, 488)
        Me.Pi_WAP.Name = "Pi_WAP"
        Me.Pi_WAP.Size = New System.Drawing.Size(65, 41)
        Me.Pi_WAP.TabIndex = 43
        Me.Pi_WAP.TabStop = False
        '
        'Pi_web
        '
        Me.Pi_web.BackColor = System.Drawing.Color.Transparent
        Me.Pi_web.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Pi_web.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pi_web.Image = My.Resources.Resources.PersonalWebUp2
        Me.Pi_web.InitialImage = Nothing
        Me.Pi_web.Location = New System.Drawing.Point(121, 488)
        Me.Pi_web.Name = "Pi_web"
        Me.Pi_web.Size = New System.Drawing.Size(64, 41)
        Me.Pi_web.TabIndex = 44
        Me.Pi_web.TabStop = False
        '
        'T_data_web
        '
        Me.T_data_web.AutoWordSelection = True
        Me.T_data_web.BackColor = System.Drawing.Color.White
        Me.T_data_web.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_data_web.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.T_data_web.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_data_web.ForeColor = System.Drawing.Color.Black
        Me.T_data_web.Location = New System.Drawing.Point(52, 156)
        Me.T_data_web.Margin = New System.Windows.Forms.Padding(6)
        Me.T_data_web.Name = "T_data_web"
        Me.T_data_web.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.T_data_web.Size = New System.Drawing.Size(367, 308)
        Me.T_data_web.TabIndex = 47
        Me.T_data_web.Text = ""
        '
        'L_work
        '
        Me.L_work.BackColor = System.Drawing.Color.Transparent
        Me.L_work.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_work.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_work.Location = New System.Drawing.Point(46, 537)
        Me.L_work.Margin = New System.Windows.Forms.Padding(0)
        Me.L_work.Name = "L_work"
        Me.L_work.Size = New System.Drawing.Size(384, 18)
        Me.L_work.TabIndex = 28
        Me.L_work.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_work.Visible = False
        '
        'FontDialog1
        '
        Me.FontDialog1.FontMustExist = True
        Me.FontDialog1.ShowApply = True
        Me.FontDialog1.ShowColor = True
        Me.FontDialog1.ShowHelp = True
        '
        'L_INFO_ICON
        '
        Me.L_INFO_ICON.BackColor = System.Drawing.Color.Transparent
        Me.L_INFO_ICON.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_INFO_ICON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_INFO_ICON.Location = New System.Drawing.Point(36, 538)
        Me.L_INFO_ICON.Name = "L_INFO_ICON"
        Me.L_INFO_ICON.Size = New System.Drawing.Size(400, 39)
        Me.L_INFO_ICON.TabIndex = 60
        Me.L_INFO_ICON.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pi_PC
        '
        Me.Pi_PC.BackColor = System.Drawing.Color.Transparent
        Me.Pi_PC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Pi_PC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pi_PC.Image = My.Resources.Resources.PersonalComputerUp1
        Me.Pi_PC.InitialImage = Nothing
        Me.Pi_PC.Location = New System.Drawing.Point(22, 488)
        Me.Pi_PC.Name = "Pi_PC"
        Me.Pi_PC.Size = New System.Drawing.Size(100, 41)
        Me.Pi_PC.TabIndex = 49
        Me.Pi_PC.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProgressBar1.BackColor = System.Drawing.Color.Gainsboro
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Gray
        Me.ProgressBar1.Location = New System.Drawing.Point(42, 560)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.ProgressBar1.MarqueeAnimationSpeed = 10
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(391, 16)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 28
        Me.ProgressBar1.Visible = False
        '
        'T_data
        '
        Me.T_data.AutoWordSelection = True
        Me.T_data.BackColor = System.Drawing.Color.White
        Me.T_data.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_data.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_data.Location = New System.Drawing.Point(36, 144)
        Me.T_data.Margin = New System.Windows.Forms.Padding(6)
        Me.T_data.Name = "T_data"
        Me.T_data.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.T_data.Size = New System.Drawing.Size(400, 335)
        Me.T_data.TabIndex = 0
        Me.T_data.Text = ""
        '
        'T_pda
        '
        Me.T_pda.BackColor = System.Drawing.Color.White
        Me.T_pda.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_pda.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_pda.ForeColor = System.Drawing.Color.Black
        Me.T_pda.Location = New System.Drawing.Point(107, 172)
        Me.T_pda.Margin = New System.Windows.Forms.Padding(6)
        Me.T_pda.MaxLength = 4000
        Me.T_pda.Multiline = True
        Me.T_pda.Name = "T_pda"
        Me.T_pda.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.T_pda.Size = New System.Drawing.Size(259, 279)
        Me.T_pda.TabIndex = 62
        '
        'P_TAB
        '
        Me.P_TAB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_TAB.Cursor = System.Windows.Forms.Cursors.Default
        Me.P_TAB.ErrorImage = Nothing
        Me.P_TAB.Image = My.Resources.Resources.PersonalMainPDATab
        Me.P_TAB.InitialImage = Nothing
        Me.P_TAB.Location = New System.Drawing.Point(20, 137)
        Me.P_TAB.Name = "P_TAB"
        Me.P_TAB.Size = New System.Drawing.Size(430, 352)
        Me.P_TAB.TabIndex = 63
        Me.P_TAB.TabStop = False
        Me.P_TAB.Visible = False
        '
        'T_wap
        '
        Me.T_wap.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_wap.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T_wap.Location = New System.Drawing.Point(147, 214)
        Me.T_wap.Margin = New System.Windows.Forms.Padding(6)
        Me.T_wap.MaxLength = 500
        Me.T_wap.Name = "T_wap"
        Me.T_wap.Size = New System.Drawing.Size(180, 196)
        Me.T_wap.TabIndex = 64
        Me.T_wap.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.personalBuyUp1
        Me.PictureBox1.Location = New System.Drawing.Point(296, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(154, 72)
        Me.PictureBox1.TabIndex = 65
        Me.PictureBox1.TabStop = False
        '
        'Timer2
        '
        '
        'F_data
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.PersonalBaseNoBuy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(470, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.T_wap)
        Me.Controls.Add(Me.P_TAB)
        Me.Controls.Add(Me.T_data)
        Me.Controls.Add(Me.P_format)
        Me.Controls.Add(Me.P_exit)
        Me.Controls.Add(Me.L_INFO_ICON)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.P_enter)
        Me.Controls.Add(Me.Pi_PDA)
        Me.Controls.Add(Me.P_preference)
        Me.Controls.Add(Me.Pi_WAP)
        Me.Controls.Add(Me.Pi_PC)
        Me.Controls.Add(Me.Pi_web)
        Me.Controls.Add(Me.T_data_web)
        Me.Controls.Add(Me.L_work)
        Me.Controls.Add(Me.T_pda)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Gray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_data"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelsaNor personal"
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_format, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_preference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pi_PDA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pi_WAP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pi_web, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pi_PC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_TAB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents P_exit As System.Windows.Forms.PictureBox
    Friend WithEvents P_enter As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents L_work As System.Windows.Forms.Label
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents P_format As System.Windows.Forms.PictureBox
    Friend WithEvents P_preference As System.Windows.Forms.PictureBox
    Friend WithEvents Pi_web As System.Windows.Forms.PictureBox
    Friend WithEvents Pi_WAP As System.Windows.Forms.PictureBox
    Friend WithEvents Pi_PDA As System.Windows.Forms.PictureBox
    Friend WithEvents T_data_web As System.Windows.Forms.RichTextBox
    Friend WithEvents L_INFO_ICON As System.Windows.Forms.Label
    Friend WithEvents Pi_PC As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents T_data As System.Windows.Forms.RichTextBox
    Friend WithEvents T_pda As System.Windows.Forms.TextBox
    Friend WithEvents P_TAB As System.Windows.Forms.PictureBox
    Friend WithEvents T_wap As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
