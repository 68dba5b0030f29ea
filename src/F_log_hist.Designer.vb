<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_log_hist
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_log_hist))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.P_Main = New System.Windows.Forms.PictureBox
        Me.DG_audit = New System.Windows.Forms.DataGridView
        Me.P_enter = New System.Windows.Forms.PictureBox
        CType(Me.P_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_audit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'P_Main
        '
        Me.P_Main.BackColor = System.Drawing.Color.Transparent
        Me.P_Main.BackgroundImage = CType(resources.GetObject("P_Main.BackgroundImage"), System.Drawing.Image)
        Me.P_Main.Location = New System.Drawing.Point(6, 91)
        Me.P_Main.Name = "P_Main"
        Me.P_Main.Size = New System.Drawing.Size(464, 392)
        Me.P_Main.TabIndex = 24
        Me.P_Main.TabStop = False
        '
        'DG_audit
        '
        Me.DG_audit.AllowUserToAddRows = False
        Me.DG_audit.AllowUserToDeleteRows = False
        Me.DG_audit.AllowUserToResizeColumns = False
        Me.DG_audit.AllowUserToResizeRows = False
        Me.DG_audit.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.DG_audit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_audit.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DG_audit.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_audit.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DG_audit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DG_audit.ColumnHeadersVisible = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_audit.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG_audit.GridColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.DG_audit.Location = New System.Drawing.Point(53, 169)
        Me.DG_audit.MultiSelect = False
        Me.DG_audit.Name = "DG_audit"
        Me.DG_audit.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_audit.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DG_audit.RowHeadersVisible = False
        Me.DG_audit.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DG_audit.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.DG_audit.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DG_audit.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.DG_audit.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.DG_audit.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DG_audit.Size = New System.Drawing.Size(360, 243)
        Me.DG_audit.TabIndex = 26
        '
        'P_enter
        '
        Me.P_enter.BackColor = System.Drawing.Color.Transparent
        Me.P_enter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_enter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_enter.Image = CType(resources.GetObject("P_enter.Image"), System.Drawing.Image)
        Me.P_enter.Location = New System.Drawing.Point(352, 431)
        Me.P_enter.Name = "P_enter"
        Me.P_enter.Size = New System.Drawing.Size(93, 36)
        Me.P_enter.TabIndex = 27
        Me.P_enter.TabStop = False
        '
        'F_log_hist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(469, 596)
        Me.ControlBox = False
        Me.Controls.Add(Me.DG_audit)
        Me.Controls.Add(Me.P_enter)
        Me.Controls.Add(Me.P_Main)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_log_hist"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelsaNor Personal"
        CType(Me.P_Main, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_audit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents P_Main As System.Windows.Forms.PictureBox
    Friend WithEvents DG_audit As System.Windows.Forms.DataGridView
    Friend WithEvents P_enter As System.Windows.Forms.PictureBox
End Class
