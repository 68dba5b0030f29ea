<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_preference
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_preference))
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.P_enter = New System.Windows.Forms.PictureBox
        Me.P_history = New System.Windows.Forms.PictureBox
        Me.L_INFO_ICON = New System.Windows.Forms.Label
        Me.CB_online = New System.Windows.Forms.CheckBox
        Me.CB_date = New System.Windows.Forms.CheckBox
        Me.CB_PDa = New System.Windows.Forms.CheckBox
        Me.CB_Day = New System.Windows.Forms.CheckBox
        Me.CB_WAP = New System.Windows.Forms.CheckBox
        Me.P_util = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LinkLabelONTHEGO = New System.Windows.Forms.LinkLabel
        Me.P_calendar = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_history, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_util, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_calendar.SuspendLayout()
        Me.SuspendLayout()
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MonthCalendar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthCalendar1.ForeColor = System.Drawing.Color.Black
        Me.MonthCalendar1.Location = New System.Drawing.Point(58, 43)
        Me.MonthCalendar1.Margin = New System.Windows.Forms.Padding(20)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.ShowToday = False
        Me.MonthCalendar1.TabIndex = 22
        Me.MonthCalendar1.TitleBackColor = System.Drawing.Color.Silver
        Me.MonthCalendar1.TitleForeColor = System.Drawing.Color.Black
        Me.MonthCalendar1.TrailingForeColor = System.Drawing.Color.Maroon
        Me.MonthCalendar1.Visible = False
        '
        'P_enter
        '
        Me.P_enter.BackColor = System.Drawing.Color.Transparent
        Me.P_enter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_enter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_enter.Image = My.Resources.Resources.PersonalOptionsBackUp2
        Me.P_enter.Location = New System.Drawing.Point(351, 369)
        Me.P_enter.Name = "P_enter"
        Me.P_enter.Size = New System.Drawing.Size(93, 42)
        Me.P_enter.TabIndex = 7
        Me.P_enter.TabStop = False
        '
        'P_history
        '
        Me.P_history.BackColor = System.Drawing.Color.Transparent
        Me.P_history.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_history.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_history.Image = My.Resources.Resources.PersonalOptionsHistoryUp3
        Me.P_history.Location = New System.Drawing.Point(17, 369)
        Me.P_history.Name = "P_history"
        Me.P_history.Size = New System.Drawing.Size(129, 38)
        Me.P_history.TabIndex = 8
        Me.P_history.TabStop = False
        '
        'L_INFO_ICON
        '
        Me.L_INFO_ICON.BackColor = System.Drawing.Color.Transparent
        Me.L_INFO_ICON.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_INFO_ICON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_INFO_ICON.Location = New System.Drawing.Point(50, 421)
        Me.L_INFO_ICON.Name = "L_INFO_ICON"
        Me.L_INFO_ICON.Size = New System.Drawing.Size(371, 38)
        Me.L_INFO_ICON.TabIndex = 60
        Me.L_INFO_ICON.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_online
        '
        Me.CB_online.AutoSize = True
        Me.CB_online.BackColor = System.Drawing.Color.Transparent
        Me.CB_online.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CB_online.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_online.ForeColor = System.Drawing.Color.Black
        Me.CB_online.Location = New System.Drawing.Point(356, 183)
        Me.CB_online.Name = "CB_online"
        Me.CB_online.Size = New System.Drawing.Size(59, 17)
        Me.CB_online.TabIndex = 16
        Me.CB_online.Text = "Online "
        Me.CB_online.UseVisualStyleBackColor = False
        '
        'CB_date
        '
        Me.CB_date.BackColor = System.Drawing.Color.Transparent
        Me.CB_date.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CB_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_date.ForeColor = System.Drawing.Color.Maroon
        Me.CB_date.Location = New System.Drawing.Point(186, 296)
        Me.CB_date.Name = "CB_date"
        Me.CB_date.Size = New System.Drawing.Size(229, 21)
        Me.CB_date.TabIndex = 10
        Me.CB_date.Text = "Lock program until "
        Me.CB_date.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CB_date.UseVisualStyleBackColor = False
        '
        'CB_PDa
        '
        Me.CB_PDa.AutoSize = True
        Me.CB_PDa.BackColor = System.Drawing.Color.Transparent
        Me.CB_PDa.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CB_PDa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_PDa.ForeColor = System.Drawing.Color.Black
        Me.CB_PDa.Location = New System.Drawing.Point(367, 233)
        Me.CB_PDa.Name = "CB_PDa"
        Me.CB_PDa.Size = New System.Drawing.Size(48, 17)
        Me.CB_PDa.TabIndex = 18
        Me.CB_PDa.Text = "PDA"
        Me.CB_PDa.UseVisualStyleBackColor = False
        '
        'CB_Day
        '
        Me.CB_Day.BackColor = System.Drawing.Color.Transparent
        Me.CB_Day.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CB_Day.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Day.ForeColor = System.Drawing.Color.Maroon
        Me.CB_Day.Location = New System.Drawing.Point(263, 323)
        Me.CB_Day.Name = "CB_Day"
        Me.CB_Day.Size = New System.Drawing.Size(152, 31)
        Me.CB_Day.TabIndex = 11
        Me.CB_Day.Text = "   Lock program for a day  after 3 unsuccessful logins "
        Me.CB_Day.UseVisualStyleBackColor = False
        '
        'CB_WAP
        '
        Me.CB_WAP.AutoSize = True
        Me.CB_WAP.BackColor = System.Drawing.Color.Transparent
        Me.CB_WAP.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CB_WAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_WAP.ForeColor = System.Drawing.Color.Black
        Me.CB_WAP.Location = New System.Drawing.Point(364, 206)
        Me.CB_WAP.Name = "CB_WAP"
        Me.CB_WAP.Size = New System.Drawing.Size(51, 17)
        Me.CB_WAP.TabIndex = 19
        Me.CB_WAP.Text = "WAP"
        Me.CB_WAP.UseVisualStyleBackColor = False
        '
        'P_util
        '
        Me.P_util.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_util.Image = My.Resources.Resources.PersonalOptionsUtilsUp1
        Me.P_util.Location = New System.Drawing.Point(146, 369)
        Me.P_util.Name = "P_util"
        Me.P_util.Size = New System.Drawing.Size(89, 38)
        Me.P_util.TabIndex = 62
        Me.P_util.TabStop = False
        '
        'Timer1
        '
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Image = My.Resources.Resources.PersonalOptionsOTGSectionUp
        Me.PictureBox1.Location = New System.Drawing.Point(34, 159)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(398, 95)
        Me.PictureBox1.TabIndex = 64
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Image = My.Resources.Resources.PersonalOptionsEnhancedUp
        Me.PictureBox2.Location = New System.Drawing.Point(35, 272)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(398, 93)
        Me.PictureBox2.TabIndex = 65
        Me.PictureBox2.TabStop = False
        '
        'LinkLabelONTHEGO
        '
        Me.LinkLabelONTHEGO.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabelONTHEGO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabelONTHEGO.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelONTHEGO.Location = New System.Drawing.Point(170, 187)
        Me.LinkLabelONTHEGO.Name = "LinkLabelONTHEGO"
        Me.LinkLabelONTHEGO.Size = New System.Drawing.Size(180, 40)
        Me.LinkLabelONTHEGO.TabIndex = 66
        Me.LinkLabelONTHEGO.TabStop = True
        Me.LinkLabelONTHEGO.Text = "To find out more, visit:  www. vendor.example "
        '
        'P_calendar
        '
        Me.P_calendar.BackColor = System.Drawing.Color.DarkGray
        Me.P_calendar.Controls.Add(Me.Label1)
        Me.P_calendar.Controls.Add(Me.MonthCalendar1)
        Me.P_calendar.ForeColor = System.Drawing.Color.White
        Me.P_calendar.Location = New System.Drawing.Point(106, 417)
        Me.P_calendar.Name = "P_calendar"
        Me.P_calendar.Size = New System.Drawing.Size(348, 268)
        Me.P_calendar.TabIndex = 67
        Me.P_calendar.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(75, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(211, 16)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Select a date from calendar below"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(163, 274)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 20)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Enhanced security"
        '
        'F_preference
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Options_BackgroundNoBuy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(470, 601)
        Me.ControlBox = False
        Me.Controls.Add(Me.P_calendar)
        Me.Controls.Add(Me.LinkLabelONTHEGO)
        Me.Controls.Add(Me.P_util)
        Me.Controls.Add(Me.L_INFO_ICON)
        Me.Controls.Add(Me.P_enter)
        Me.Controls.Add(Me.P_history)
        Me.Controls.Add(Me.CB_WAP)
        Me.Controls.Add(Me.CB_Day)
        Me.Controls.Add(Me.CB_PDa)
        Me.Controls.Add(Me.CB_date)
        Me.Controls.Add(Me.CB_online)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox2)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_preference"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelsaNor personal"
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_history, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_util, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_calendar.ResumeLayout(False)
        Me.P_calendar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents P_enter As System.Windows.Forms.PictureBox
    Friend WithEvents P_history As System.Windows.Forms.PictureBox
    Friend WithEvents L_INFO_ICON As System.Windows.Forms.Label
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents CB_online As System.Windows.Forms.CheckBox
    Friend WithEvents CB_date As System.Windows.Forms.CheckBox
    Friend WithEvents CB_PDa As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Day As System.Windows.Forms.CheckBox
    Friend WithEvents CB_WAP As System.Windows.Forms.CheckBox
    Friend WithEvents P_util As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelONTHEGO As System.Windows.Forms.LinkLabel
    Friend WithEvents P_calendar As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
