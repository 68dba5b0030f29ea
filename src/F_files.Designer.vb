<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_files
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_files))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.P_add = New System.Windows.Forms.PictureBox
        Me.P_exit = New System.Windows.Forms.PictureBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.P_web = New System.Windows.Forms.PictureBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.P_restore = New System.Windows.Forms.PictureBox
        Me.P_save = New System.Windows.Forms.PictureBox
        Me.L_info_icon = New System.Windows.Forms.Label
        Me.L_work = New System.Windows.Forms.Label
        CType(Me.P_add, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_web, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_restore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_save, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'P_add
        '
        Me.P_add.BackColor = System.Drawing.Color.Transparent
        Me.P_add.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_add.ErrorImage = Nothing
        Me.P_add.Image = My.Resources.PersonalFilesAddUp1
        Me.P_add.InitialImage = Nothing
        Me.P_add.Location = New System.Drawing.Point(16, 379)
        Me.P_add.Name = "P_add"
        Me.P_add.Size = New System.Drawing.Size(68, 36)
        Me.P_add.TabIndex = 11
        Me.P_add.TabStop = False
        '
        'P_exit
        '
        Me.P_exit.BackColor = System.Drawing.Color.Transparent
        Me.P_exit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_exit.ErrorImage = Nothing
        Me.P_exit.Image = My.Resources.PersonalFilesCloseUp
        Me.P_exit.InitialImage = Nothing
        Me.P_exit.Location = New System.Drawing.Point(345, 108)
        Me.P_exit.Name = "P_exit"
        Me.P_exit.Size = New System.Drawing.Size(97, 43)
        Me.P_exit.TabIndex = 9
        Me.P_exit.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "Select file to secure"
        '
        'P_web
        '
        Me.P_web.BackColor = System.Drawing.Color.Transparent
        Me.P_web.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_web.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_web.ErrorImage = Nothing
        Me.P_web.Image = My.Resources.PersonalFilesHelpUp
        Me.P_web.InitialImage = CType(resources.GetObject("P_web.InitialImage"), System.Drawing.Image)
        Me.P_web.Location = New System.Drawing.Point(279, 108)
        Me.P_web.Name = "P_web"
        Me.P_web.Size = New System.Drawing.Size(66, 43)
        Me.P_web.TabIndex = 18
        Me.P_web.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Gray
        Me.ProgressBar1.Location = New System.Drawing.Point(41, 462)
        Me.ProgressBar1.MarqueeAnimationSpeed = 10
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(391, 12)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 27
        Me.ProgressBar1.Visible = False
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Select destination folder to save file"
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.LightSeaGreen
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView1.ColumnHeadersHeight = 22
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Green
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(32, 160)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.GrayText
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(404, 208)
        Me.DataGridView1.TabIndex = 25
        '
        'P_restore
        '
        Me.P_restore.BackColor = System.Drawing.Color.Transparent
        Me.P_restore.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_restore.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_restore.ErrorImage = Nothing
        Me.P_restore.Image = My.Resources.PersonalFilesRemoveBARUp
        Me.P_restore.Location = New System.Drawing.Point(82, 379)
        Me.P_restore.Name = "P_restore"
        Me.P_restore.Size = New System.Drawing.Size(82, 36)
        Me.P_restore.TabIndex = 28
        Me.P_restore.TabStop = False
        Me.P_restore.Visible = False
        '
        'P_save
        '
        Me.P_save.BackColor = System.Drawing.Color.Transparent
        Me.P_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_save.ErrorImage = Nothing
        Me.P_save.Image = My.Resources.FilesSECUREUp
        Me.P_save.InitialImage = Nothing
        Me.P_save.Location = New System.Drawing.Point(293, 379)
        Me.P_save.Name = "P_save"
        Me.P_save.Size = New System.Drawing.Size(159, 36)
        Me.P_save.TabIndex = 29
        Me.P_save.TabStop = False
        Me.P_save.Visible = False
        '
        'L_info_icon
        '
        Me.L_info_icon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.L_info_icon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_info_icon.Location = New System.Drawing.Point(36, 428)
        Me.L_info_icon.Name = "L_info_icon"
        Me.L_info_icon.Size = New System.Drawing.Size(396, 44)
        Me.L_info_icon.TabIndex = 30
        Me.L_info_icon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_work
        '
        Me.L_work.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.L_work.Location = New System.Drawing.Point(51, 439)
        Me.L_work.Name = "L_work"
        Me.L_work.Size = New System.Drawing.Size(361, 21)
        Me.L_work.TabIndex = 31
        Me.L_work.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F_files
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.PersonalFilesBaseNoBuy2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(470, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.L_info_icon)
        Me.Controls.Add(Me.L_work)
        Me.Controls.Add(Me.P_save)
        Me.Controls.Add(Me.P_restore)
        Me.Controls.Add(Me.P_add)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.P_exit)
        Me.Controls.Add(Me.P_web)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Gray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_files"
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelsaNor personal"
        CType(Me.P_add, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_web, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_restore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_save, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents P_add As System.Windows.Forms.PictureBox
    Friend WithEvents P_exit As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents P_web As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents P_restore As System.Windows.Forms.PictureBox
    Friend WithEvents P_save As System.Windows.Forms.PictureBox
    Friend WithEvents L_info_icon As System.Windows.Forms.Label
    Friend WithEvents L_work As System.Windows.Forms.Label

End Class
