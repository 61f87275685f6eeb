<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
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
        Me.ascii = New System.Windows.Forms.Button()
        Me.binary = New System.Windows.Forms.Button()
        Me.crypto = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ascii
        '
        Me.ascii.Location = New System.Drawing.Point(12, 12)
        Me.ascii.Name = "ascii"
        Me.ascii.Size = New System.Drawing.Size(100, 23)
        Me.ascii.TabIndex = 0
        Me.ascii.Text = "Ascii"
        '
        'binary
        '
        Me.binary.Location = New System.Drawing.Point(118, 12)
        Me.binary.Name = "binary"
        Me.binary.Size = New System.Drawing.Size(100, 23)
        Me.binary.TabIndex = 1
        Me.binary.Text = "Binary"
        '
        'crypto
        '
        Me.crypto.Location = New System.Drawing.Point(224, 12)
        Me.crypto.Name = "crypto"
        Me.crypto.Size = New System.Drawing.Size(100, 23)
        Me.crypto.TabIndex = 2
        Me.crypto.Text = "Crypto"
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 47)
        Me.Controls.Add(Me.ascii)
        Me.Controls.Add(Me.binary)
        Me.Controls.Add(Me.crypto)
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ascii As System.Windows.Forms.Button
    Friend WithEvents binary As System.Windows.Forms.Button
    Friend WithEvents crypto As System.Windows.Forms.Button
End Class
