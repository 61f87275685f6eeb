<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class login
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(login))
        Me.username = New System.Windows.Forms.TextBox
        Me.password = New System.Windows.Forms.TextBox
        Me.usernamelabel = New System.Windows.Forms.Label
        Me.passwordlabel = New System.Windows.Forms.Label
        Me.confirmationlabel = New System.Windows.Forms.Label
        Me.confirmation = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.authorized = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.close = New System.Windows.Forms.Button
        Me.enter1 = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'username
        '
        Me.username.Location = New System.Drawing.Point(377, 241)
        Me.username.Name = "username"
        Me.username.Size = New System.Drawing.Size(198, 20)
        Me.username.TabIndex = 1
        '
        'password
        '
        Me.password.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.password.Location = New System.Drawing.Point(377, 267)
        Me.password.Name = "password"
        Me.password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.password.Size = New System.Drawing.Size(198, 20)
        Me.password.TabIndex = 2
        '
        'usernamelabel
        '
        Me.usernamelabel.BackColor = System.Drawing.Color.Navy
        Me.usernamelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usernamelabel.Location = New System.Drawing.Point(269, 241)
        Me.usernamelabel.Name = "usernamelabel"
        Me.usernamelabel.Size = New System.Drawing.Size(102, 20)
        Me.usernamelabel.TabIndex = 3
        Me.usernamelabel.Text = "USER NAME"
        Me.usernamelabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'passwordlabel
        '
        Me.passwordlabel.BackColor = System.Drawing.Color.Navy
        Me.passwordlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.passwordlabel.Location = New System.Drawing.Point(269, 267)
        Me.passwordlabel.Name = "passwordlabel"
        Me.passwordlabel.Size = New System.Drawing.Size(100, 20)
        Me.passwordlabel.TabIndex = 4
        Me.passwordlabel.Text = "PASSWORD"
        Me.passwordlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'confirmationlabel
        '
        Me.confirmationlabel.BackColor = System.Drawing.Color.Navy
        Me.confirmationlabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.confirmationlabel.Location = New System.Drawing.Point(220, 287)
        Me.confirmationlabel.Name = "confirmationlabel"
        Me.confirmationlabel.Size = New System.Drawing.Size(179, 31)
        Me.confirmationlabel.TabIndex = 5
        Me.confirmationlabel.Text = "CONFIRMATION"
        Me.confirmationlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'confirmation
        '
        Me.confirmation.BackColor = System.Drawing.SystemColors.ControlLight
        Me.confirmation.Location = New System.Drawing.Point(377, 293)
        Me.confirmation.Name = "confirmation"
        Me.confirmation.ReadOnly = True
        Me.confirmation.Size = New System.Drawing.Size(198, 20)
        Me.confirmation.TabIndex = 6
        Me.confirmation.Text = "PLEASE LOG IN"
        Me.confirmation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(276, 323)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(299, 307)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'authorized
        '
        Me.authorized.BackColor = System.Drawing.Color.Navy
        Me.authorized.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.authorized.ForeColor = System.Drawing.Color.White
        Me.authorized.Location = New System.Drawing.Point(597, 323)
        Me.authorized.Name = "authorized"
        Me.authorized.Size = New System.Drawing.Size(223, 58)
        Me.authorized.TabIndex = 1
        Me.authorized.Text = "This program is for authorized use only and illegal behavior will be monitored "
        Me.authorized.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(597, 371)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(223, 259)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'close
        '
        Me.close.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.close.Location = New System.Drawing.Point(597, 293)
        Me.close.Name = "close"
        Me.close.Size = New System.Drawing.Size(223, 24)
        Me.close.TabIndex = 10
        Me.close.Text = "CLOSE"
        Me.close.UseVisualStyleBackColor = False
        '
        'enter1
        '
        Me.enter1.BackColor = System.Drawing.Color.Red
        Me.enter1.Font = New System.Drawing.Font("Nina", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.enter1.ForeColor = System.Drawing.Color.Black
        Me.enter1.Location = New System.Drawing.Point(596, 241)
        Me.enter1.Name = "enter1"
        Me.enter1.Size = New System.Drawing.Size(224, 48)
        Me.enter1.TabIndex = 0
        Me.enter1.Text = "ENTER"
        Me.enter1.UseVisualStyleBackColor = False
        '
        'login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1292, 812)
        Me.Controls.Add(Me.close)
        Me.Controls.Add(Me.authorized)
        Me.Controls.Add(Me.confirmation)
        Me.Controls.Add(Me.confirmationlabel)
        Me.Controls.Add(Me.passwordlabel)
        Me.Controls.Add(Me.usernamelabel)
        Me.Controls.Add(Me.password)
        Me.Controls.Add(Me.username)
        Me.Controls.Add(Me.enter1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dark Usurp Tools"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents username As System.Windows.Forms.TextBox
    Friend WithEvents password As System.Windows.Forms.TextBox
    Friend WithEvents usernamelabel As System.Windows.Forms.Label
    Friend WithEvents passwordlabel As System.Windows.Forms.Label
    Friend WithEvents confirmationlabel As System.Windows.Forms.Label
    Friend WithEvents confirmation As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents authorized As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents close As System.Windows.Forms.Button
    Friend WithEvents enter1 As System.Windows.Forms.Button
End Class
