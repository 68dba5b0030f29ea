<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_time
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_time))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.L_time_left = New System.Windows.Forms.Label
        Me.L_count = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 30
        '
        'L_time_left
        '
        Me.L_time_left.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.L_time_left.BackColor = System.Drawing.Color.Transparent
        Me.L_time_left.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_time_left.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_time_left.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L_time_left.Location = New System.Drawing.Point(32, 115)
        Me.L_time_left.Name = "L_time_left"
        Me.L_time_left.Size = New System.Drawing.Size(359, 36)
        Me.L_time_left.TabIndex = 0
        Me.L_time_left.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_count
        '
        Me.L_count.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.L_count.BackColor = System.Drawing.Color.Transparent
        Me.L_count.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_count.ForeColor = System.Drawing.Color.DimGray
        Me.L_count.Location = New System.Drawing.Point(59, 75)
        Me.L_count.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_count.Name = "L_count"
        Me.L_count.Size = New System.Drawing.Size(31, 23)
        Me.L_count.TabIndex = 1
        Me.L_count.Text = "50"
        Me.L_count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer2
        '
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Image = My.Resources.RegBuyUp
        Me.PictureBox1.Location = New System.Drawing.Point(230, 28)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(161, 70)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'F_time
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Desktop
        Me.BackgroundImage = My.Resources.regBase
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(418, 172)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.L_count)
        Me.Controls.Add(Me.L_time_left)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_time"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelsaNor personal"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents L_time_left As System.Windows.Forms.Label
    Friend WithEvents L_count As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
