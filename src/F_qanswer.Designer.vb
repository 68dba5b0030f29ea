<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_qanswer
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_qanswer))
        Me.L_1 = New System.Windows.Forms.Label
        Me.L_2 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.L_password = New System.Windows.Forms.Label
        Me.L_INFO_ICON = New System.Windows.Forms.Label
        Me.P_enter = New System.Windows.Forms.PictureBox
        Me.P_exit = New System.Windows.Forms.PictureBox
        Me.L_user = New System.Windows.Forms.Label
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L_1
        '
        Me.L_1.BackColor = System.Drawing.Color.Transparent
        Me.L_1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.L_1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_1.ForeColor = System.Drawing.Color.Black
        Me.L_1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.L_1.Location = New System.Drawing.Point(140, 190)
        Me.L_1.Name = "L_1"
        Me.L_1.Size = New System.Drawing.Size(284, 22)
        Me.L_1.TabIndex = 1
        Me.L_1.Text = "label"
        Me.L_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_2
        '
        Me.L_2.BackColor = System.Drawing.Color.Transparent
        Me.L_2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.L_2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_2.ForeColor = System.Drawing.Color.Black
        Me.L_2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.L_2.Location = New System.Drawing.Point(140, 237)
        Me.L_2.Name = "L_2"
        Me.L_2.Size = New System.Drawing.Size(284, 22)
        Me.L_2.TabIndex = 1
        Me.L_2.Text = "Label"
        Me.L_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'L_password
        '
        Me.L_password.BackColor = System.Drawing.Color.Transparent
        Me.L_password.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.L_password.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_password.ForeColor = System.Drawing.Color.Black
        Me.L_password.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.L_password.Location = New System.Drawing.Point(140, 142)
        Me.L_password.Name = "L_password"
        Me.L_password.Size = New System.Drawing.Size(284, 22)
        Me.L_password.TabIndex = 1
        Me.L_password.Text = "Label"
        Me.L_password.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_INFO_ICON
        '
        Me.L_INFO_ICON.BackColor = System.Drawing.Color.Transparent
        Me.L_INFO_ICON.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_INFO_ICON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_INFO_ICON.Location = New System.Drawing.Point(35, 326)
        Me.L_INFO_ICON.Name = "L_INFO_ICON"
        Me.L_INFO_ICON.Size = New System.Drawing.Size(402, 46)
        Me.L_INFO_ICON.TabIndex = 60
        Me.L_INFO_ICON.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P_enter
        '
        Me.P_enter.BackColor = System.Drawing.Color.Transparent
        Me.P_enter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_enter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_enter.Image = Global.BelraNia.My.Resources.Resources.PersonaInfoNextUp
        Me.P_enter.Location = New System.Drawing.Point(385, 270)
        Me.P_enter.Name = "P_enter"
        Me.P_enter.Size = New System.Drawing.Size(74, 40)
        Me.P_enter.TabIndex = 5
        Me.P_enter.TabStop = False
        '
        'P_exit
        '
        Me.P_exit.BackColor = System.Drawing.Color.Transparent
        Me.P_exit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P_exit.Image = Global.BelraNia.My.Resources.Resources.PersonaInfoEditUp
        Me.P_exit.InitialImage = CType(resources.GetObject("P_exit.InitialImage"), System.Drawing.Image)
        Me.P_exit.Location = New System.Drawing.Point(306, 270)
        Me.P_exit.Name = "P_exit"
        Me.P_exit.Size = New System.Drawing.Size(79, 40)
        Me.P_exit.TabIndex = 6
        Me.P_exit.TabStop = False
        '
        'L_user
        '
        Me.L_user.BackColor = System.Drawing.Color.Transparent
        Me.L_user.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.L_user.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_user.ForeColor = System.Drawing.Color.Black
        Me.L_user.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.L_user.Location = New System.Drawing.Point(140, 96)
        Me.L_user.Name = "L_user"
        Me.L_user.Size = New System.Drawing.Size(284, 22)
        Me.L_user.TabIndex = 61
        Me.L_user.Text = "Label"
        Me.L_user.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F_qanswer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(470, 400)
        Me.ControlBox = False
        Me.Controls.Add(Me.L_user)
        Me.Controls.Add(Me.L_2)
        Me.Controls.Add(Me.L_1)
        Me.Controls.Add(Me.P_enter)
        Me.Controls.Add(Me.L_password)
        Me.Controls.Add(Me.L_INFO_ICON)
        Me.Controls.Add(Me.P_exit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_qanswer"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelsaNor personal"
        CType(Me.P_enter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_exit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents L_1 As System.Windows.Forms.Label
    Friend WithEvents L_2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents L_password As System.Windows.Forms.Label
    Friend WithEvents L_INFO_ICON As System.Windows.Forms.Label
    Friend WithEvents P_enter As System.Windows.Forms.PictureBox
    Friend WithEvents P_exit As System.Windows.Forms.PictureBox
    Friend WithEvents L_user As System.Windows.Forms.Label
End Class
