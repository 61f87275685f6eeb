Partial Public Class asciiform

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private CLS As New CalculateFunctions
    Private Sub txtChar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChar.TextChanged

        If txtChar.Text <> "" Then
            ' Asc reads only the first character, and MaxLength 1 keeps the box to one character.
            txtAscii.Text = Asc(txtChar.Text)
            txtBinary.Text = CLS.Cal_CharToBinary(txtChar.Text)
        ElseIf txtAscii.Text <> "" Then
            ' txtBinary_TextChanged empties txtAscii before txtChar, so a partial binary entry stays.
            txtAscii.Text = Nothing
            txtBinary.Text = Nothing
        End If

    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        End
    End Sub

    Private Sub txtBinary_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBinary.TextChanged
        ' Only an input of exactly 8 digits is converted, and any other length clears both other
        ' boxes. Setting txtChar here raises txtChar_TextChanged, which rewrites an 8-digit txtBinary.
        If Len(txtBinary.Text) = 8 Then
            txtAscii.Text = CLS.Cal_BinaryToAsci(txtBinary.Text)
            txtChar.Text = Chr(Val(txtAscii.Text))
        Else
            txtAscii.Text = ""
            txtChar.Text = ""
        End If
    End Sub

    Private Sub asciiform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
