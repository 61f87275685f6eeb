<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cryptform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cryptform))
        Me.decrypt97 = New System.Windows.Forms.TextBox()
        Me.decrypt98 = New System.Windows.Forms.TextBox()
        Me.decrypt99 = New System.Windows.Forms.TextBox()
        Me.after2 = New System.Windows.Forms.TextBox()
        Me.after = New System.Windows.Forms.TextBox()
        Me.before = New System.Windows.Forms.TextBox()
        Me.encrypt = New System.Windows.Forms.Button()
        Me.decrypt = New System.Windows.Forms.Button()
        Me.after3 = New System.Windows.Forms.TextBox()
        Me.decrypt100 = New System.Windows.Forms.TextBox()
        Me.after4 = New System.Windows.Forms.TextBox()
        Me.decrypt101 = New System.Windows.Forms.TextBox()
        Me.after5 = New System.Windows.Forms.TextBox()
        Me.decrypt102 = New System.Windows.Forms.TextBox()
        Me.decrypt96 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'decrypt97
        '
        Me.decrypt97.Location = New System.Drawing.Point(456, 247)
        Me.decrypt97.Multiline = True
        Me.decrypt97.Name = "decrypt97"
        Me.decrypt97.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.decrypt97.Size = New System.Drawing.Size(353, 27)
        Me.decrypt97.TabIndex = 56
        '
        'decrypt98
        '
        Me.decrypt98.Location = New System.Drawing.Point(531, 204)
        Me.decrypt98.Multiline = True
        Me.decrypt98.Name = "decrypt98"
        Me.decrypt98.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.decrypt98.Size = New System.Drawing.Size(278, 32)
        Me.decrypt98.TabIndex = 55
        '
        'decrypt99
        '
        Me.decrypt99.Location = New System.Drawing.Point(531, 163)
        Me.decrypt99.Multiline = True
        Me.decrypt99.Name = "decrypt99"
        Me.decrypt99.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.decrypt99.Size = New System.Drawing.Size(278, 24)
        Me.decrypt99.TabIndex = 54
        '
        'after2
        '
        Me.after2.Location = New System.Drawing.Point(12, 112)
        Me.after2.Multiline = True
        Me.after2.Name = "after2"
        Me.after2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.after2.Size = New System.Drawing.Size(220, 32)
        Me.after2.TabIndex = 53
        '
        'after
        '
        Me.after.Location = New System.Drawing.Point(12, 61)
        Me.after.Multiline = True
        Me.after.Name = "after"
        Me.after.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.after.Size = New System.Drawing.Size(220, 35)
        Me.after.TabIndex = 52
        '
        'before
        '
        Me.before.Location = New System.Drawing.Point(12, 12)
        Me.before.Multiline = True
        Me.before.Name = "before"
        Me.before.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.before.Size = New System.Drawing.Size(220, 33)
        Me.before.TabIndex = 51
        '
        'encrypt
        '
        Me.encrypt.BackColor = System.Drawing.Color.Red
        Me.encrypt.Font = New System.Drawing.Font("Nina", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.encrypt.Image = CType(resources.GetObject("encrypt.Image"), System.Drawing.Image)
        Me.encrypt.Location = New System.Drawing.Point(238, 12)
        Me.encrypt.Name = "encrypt"
        Me.encrypt.Size = New System.Drawing.Size(125, 224)
        Me.encrypt.TabIndex = 50
        Me.encrypt.UseVisualStyleBackColor = False
        '
        'decrypt
        '
        Me.decrypt.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.decrypt.BackColor = System.Drawing.Color.Black
        Me.decrypt.Font = New System.Drawing.Font("Nina", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.decrypt.Image = CType(resources.GetObject("decrypt.Image"), System.Drawing.Image)
        Me.decrypt.Location = New System.Drawing.Point(396, 12)
        Me.decrypt.Name = "decrypt"
        Me.decrypt.Size = New System.Drawing.Size(123, 226)
        Me.decrypt.TabIndex = 49
        Me.decrypt.UseVisualStyleBackColor = False
        '
        'after3
        '
        Me.after3.Location = New System.Drawing.Point(12, 163)
        Me.after3.Multiline = True
        Me.after3.Name = "after3"
        Me.after3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.after3.Size = New System.Drawing.Size(220, 28)
        Me.after3.TabIndex = 58
        '
        'decrypt100
        '
        Me.decrypt100.Location = New System.Drawing.Point(531, 112)
        Me.decrypt100.Multiline = True
        Me.decrypt100.Name = "decrypt100"
        Me.decrypt100.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.decrypt100.Size = New System.Drawing.Size(278, 28)
        Me.decrypt100.TabIndex = 59
        '
        'after4
        '
        Me.after4.Location = New System.Drawing.Point(12, 212)
        Me.after4.Multiline = True
        Me.after4.Name = "after4"
        Me.after4.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.after4.Size = New System.Drawing.Size(220, 24)
        Me.after4.TabIndex = 60
        '
        'decrypt101
        '
        Me.decrypt101.Location = New System.Drawing.Point(531, 61)
        Me.decrypt101.Multiline = True
        Me.decrypt101.Name = "decrypt101"
        Me.decrypt101.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.decrypt101.Size = New System.Drawing.Size(278, 32)
        Me.decrypt101.TabIndex = 62
        '
        'after5
        '
        Me.after5.Location = New System.Drawing.Point(12, 247)
        Me.after5.Multiline = True
        Me.after5.Name = "after5"
        Me.after5.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.after5.Size = New System.Drawing.Size(315, 79)
        Me.after5.TabIndex = 63
        '
        'decrypt102
        '
        Me.decrypt102.Location = New System.Drawing.Point(531, 12)
        Me.decrypt102.Multiline = True
        Me.decrypt102.Name = "decrypt102"
        Me.decrypt102.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.decrypt102.Size = New System.Drawing.Size(278, 33)
        Me.decrypt102.TabIndex = 64
        '
        'decrypt96
        '
        Me.decrypt96.Location = New System.Drawing.Point(456, 280)
        Me.decrypt96.Multiline = True
        Me.decrypt96.Name = "decrypt96"
        Me.decrypt96.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.decrypt96.Size = New System.Drawing.Size(353, 46)
        Me.decrypt96.TabIndex = 65
        '
        'cryptform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(825, 571)
        Me.Controls.Add(Me.decrypt96)
        Me.Controls.Add(Me.decrypt102)
        Me.Controls.Add(Me.after5)
        Me.Controls.Add(Me.decrypt101)
        Me.Controls.Add(Me.after4)
        Me.Controls.Add(Me.decrypt100)
        Me.Controls.Add(Me.after3)
        Me.Controls.Add(Me.decrypt97)
        Me.Controls.Add(Me.decrypt98)
        Me.Controls.Add(Me.decrypt99)
        Me.Controls.Add(Me.after2)
        Me.Controls.Add(Me.after)
        Me.Controls.Add(Me.before)
        Me.Controls.Add(Me.encrypt)
        Me.Controls.Add(Me.decrypt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "cryptform"
        Me.Text = "Crypto"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents decrypt97 As System.Windows.Forms.TextBox
    Friend WithEvents decrypt98 As System.Windows.Forms.TextBox
    Friend WithEvents decrypt99 As System.Windows.Forms.TextBox
    Friend WithEvents after2 As System.Windows.Forms.TextBox
    Friend WithEvents after As System.Windows.Forms.TextBox
    Friend WithEvents before As System.Windows.Forms.TextBox
    Friend WithEvents encrypt As System.Windows.Forms.Button
    Friend WithEvents decrypt As System.Windows.Forms.Button
    Friend WithEvents after3 As System.Windows.Forms.TextBox
    Friend WithEvents decrypt100 As System.Windows.Forms.TextBox
    Friend WithEvents after4 As System.Windows.Forms.TextBox
    Friend WithEvents decrypt101 As System.Windows.Forms.TextBox
    Friend WithEvents after5 As System.Windows.Forms.TextBox
    Friend WithEvents decrypt102 As System.Windows.Forms.TextBox
    Friend WithEvents decrypt96 As System.Windows.Forms.TextBox
End Class
