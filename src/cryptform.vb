Imports System.Text

Public Class cryptform


    Private Sub decrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles decrypt.Click


        Dim i, n As Integer
        Dim hexText, finalhex As String
        decrypt101.Text = Replace$(decrypt102.Text, "XXXencryptedtextXXX", "4", 1)
        decrypt100.Text = StrReverse(decrypt101.Text)
        hexText = decrypt100.Text
        finalhex = ""
        Try
            ' An odd last character has no pair, so Substring throws for it as CInt does for a pair
            ' that is not hex.
            For i = 0 To (hexText.Length - 1) Step 2
                finalhex = finalhex & Chr(CInt("&H" & hexText.Substring(i, 2)))
            Next i
            decrypt99.Text = finalhex
            'Then we do 2 "hex to ascii" conversions...
            For n = 1 To 2
                finalhex = ""
                hexText = decrypt98.Text
                For i = 0 To (hexText.Length - 1) Step 2
                    finalhex = finalhex & Chr(CInt("&H" & hexText.Substring(i, 2)))
                Next i
                decrypt98.Text = StrReverse(decrypt99.Text)
                decrypt97.Text = finalhex
                decrypt96.Text = Replace$(decrypt97.Text, "Ú", vbCrLf, 1)
            Next n
        Catch ex As Exception
            ' The next click's first pass reads decrypt98, so no half-decoded text is left there.
            decrypt98.Text = ""
            MsgBox("Not Encrypted Text")
        End Try
    End Sub

    Private Sub encrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles encrypt.Click

        Dim i, j, n As Integer
        Dim myByteArray() As Byte
        Dim myASCIIString As String
        Dim myHexString As StringBuilder
        myASCIIString = before.Text
        myHexString = New StringBuilder()
        myByteArray = Encoding.ASCII.GetBytes(myASCIIString)
        ' Loop through the byte array, convert each byte
        ' to a hex value concatenating to the string.
        For i = 0 To myByteArray.Length - 1
            myHexString.Append(myByteArray(i).ToString("x2"))
        Next i
        'hex done
        For n = 1 To 2
            Dim myReversedHex As String
            Dim myReversedHexString As StringBuilder
            Dim myReversedByteArray() As Byte
            myReversedHex = after2.Text
            myReversedHexString = New StringBuilder()
            myReversedByteArray = Encoding.ASCII.GetBytes(myReversedHex)
            ' Loop through the byte array, convert each byte
            ' to a hex value concatenating to the string.
            For j = 0 To myReversedByteArray.Length - 1
                myReversedHexString.Append(myReversedByteArray(j).ToString("x"))
            Next j
            after.Text = myHexString.ToString()
            'reverse the string
            after2.Text = StrReverse(after.Text)
            after3.Text = myReversedHexString.ToString()
        Next n
        after4.Text = StrReverse(after3.Text)
        after5.Text = Replace$(after4.Text, "4", "XXXencryptedtextXXX", 1)
    End Sub
    Private Sub cryptform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
