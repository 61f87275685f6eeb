' Shows the typed number in binary in TextBox2 and resets TextBox1 to 0.
Partial Public Class binaryform

    Private Sub Binary_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles binary.Click
        Dim myStr As String
        Dim dbl As String
        dbl = Val(TextBox1.Text)
        TextBox1.Text = 0
        If dbl < (10 ^ 18) Then
            myStr = ""
            ' Prepending remainders puts the most significant bit first: 6 gives "110"; zero
            ' leaves an empty string.
            Do While dbl > 0
                myStr = (dbl Mod 2) & myStr
                dbl = dbl \ 2
            Loop

            TextBox2.Text = myStr
        Else
            MsgBox("Too High")
        End If
    End Sub
End Class
