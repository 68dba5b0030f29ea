<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_start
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_start))
        Dim label3 As System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.L_activation = New System.Windows.Forms.Label
        Me.L_ver = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.waitime = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.L_date_usage = New System.Windows.Forms.Label
        label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'label3
        '
        label3.Anchor = System.Windows.Forms.AnchorStyles.None
        label3.AutoSize = True
        label3.BackColor = System.Drawing.Color.Transparent
        label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        label3.ForeColor = System.Drawing.Color.Silver
        label3.Location = New System.Drawing.Point(273, 238)
        label3.Margin = New System.Windows.Forms.Padding(0)
        label3.Name = "label3"
        label3.Size = New System.Drawing.Size(75, 13)
        label3.TabIndex = 5
        label3.Text = "Activation Key"
        '
        'Label2
        '
        Me.Label2.AccessibleRole = System.Windows.Forms.AccessibleRole.Client
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(276, 163)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Serial "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(217, 375)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 13)
        Me.Label4.TabIndex = 3
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 100
        '
        'L_activation
        '
        Me.L_activation.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.L_activation.BackColor = System.Drawing.Color.Transparent
        Me.L_activation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_activation.ForeColor = System.Drawing.Color.Gray
        Me.L_activation.Location = New System.Drawing.Point(254, 145)
        Me.L_activation.Name = "L_activation"
        Me.L_activation.Size = New System.Drawing.Size(320, 121)
        Me.L_activation.TabIndex = 7
        Me.L_activation.Text = "Unregistered"
        Me.L_activation.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.L_activation.UseWaitCursor = True
        '
        'L_ver
        '
        Me.L_ver.AutoSize = True
        Me.L_ver.Location = New System.Drawing.Point(271, 375)
        Me.L_ver.Name = "L_ver"
        Me.L_ver.Size = New System.Drawing.Size(0, 13)
        Me.L_ver.TabIndex = 8
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 60
        '
        'waitime
        '
        Me.waitime.Interval = 1000
        '
        'Timer3
        '
        '
        'L_date_usage
        '
        Me.L_date_usage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.L_date_usage.BackColor = System.Drawing.Color.Transparent
        Me.L_date_usage.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.L_date_usage.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_date_usage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_date_usage.Location = New System.Drawing.Point(312, 179)
        Me.L_date_usage.Margin = New System.Windows.Forms.Padding(0)
        Me.L_date_usage.Name = "L_date_usage"
        Me.L_date_usage.Size = New System.Drawing.Size(218, 87)
        Me.L_date_usage.TabIndex = 11
        Me.L_date_usage.Text = " This program is locked    No access allowed until"
        Me.L_date_usage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_date_usage.Visible = False
        '
        'F_start
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Desktop
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(604, 345)
        Me.Controls.Add(Me.L_date_usage)
        Me.Controls.Add(Me.L_ver)
        Me.Controls.Add(Me.L_activation)
        Me.Controls.Add(label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Transparent
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_start"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelsaNor personal"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents L_activation As System.Windows.Forms.Label
    Friend WithEvents L_ver As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents waitime As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents L_date_usage As System.Windows.Forms.Label
End Class
