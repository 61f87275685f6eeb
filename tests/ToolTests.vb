''' <summary>
''' Drives each tool window through its named controls: the ASCII form converts as its char or
''' binary box changes, and the binary and crypto forms convert on a button click. Each test uses
''' and disposes its own instance.
''' </summary>
Public Class ToolTests

    <Fact>
    Public Sub AsciiConvertsBothWaysAndClearsOnAnotherLength()
        Using form As New asciiform()
            form.Show()
            form.Controls("txtChar").Text = "A"
            ' A is 65, shown as eight digits 01000001.
            Assert.Equal("65", form.Controls("txtAscii").Text)
            Assert.Equal("01000001", form.Controls("txtBinary").Text)

            form.Controls("txtBinary").Text = "01100001"
            Assert.Equal("97", form.Controls("txtAscii").Text)
            Assert.Equal("a", form.Controls("txtChar").Text)

            ' Seven digits is no full byte, so the other two boxes clear while the binary text
            ' stays.
            form.Controls("txtBinary").Text = "0110000"
            Assert.Equal("", form.Controls("txtAscii").Text)
            Assert.Equal("", form.Controls("txtChar").Text)
            Assert.Equal("0110000", form.Controls("txtBinary").Text)

            ' txtChar is already empty, so B is set first; assigning the same text again would
            ' raise no TextChanged.
            form.Controls("txtChar").Text = "B"
            form.Controls("txtChar").Text = ""
            Assert.Equal("", form.Controls("txtAscii").Text)
            Assert.Equal("", form.Controls("txtBinary").Text)
        End Using
    End Sub

    <Fact>
    Public Sub BinaryConvertsAndResetsTheInput()
        Using form As New binaryform()
            form.Show()
            form.Controls("TextBox1").Text = "10"
            CType(form.Controls("binary"), Button).PerformClick()
            Assert.Equal("1010", form.Controls("TextBox2").Text)
            Assert.Equal("0", form.Controls("TextBox1").Text)

            CType(form.Controls("binary"), Button).PerformClick()
            ' The input was reset to 0, which gives an empty result rather than 0.
            Assert.Equal("", form.Controls("TextBox2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CryptoDecryptsWhatItEncrypted()
        ' The line feed checks that a line break survives encryption and decryption.
        Dim text As String = "two" & vbLf & "lines"
        Using form As New cryptform()
            form.Show()
            form.Controls("before").Text = text
            CType(form.Controls("encrypt"), Button).PerformClick()
            form.Controls("decrypt102").Text = form.Controls("after5").Text
            CType(form.Controls("decrypt"), Button).PerformClick()
            Assert.Equal(text, form.Controls("decrypt96").Text)
        End Using
    End Sub

End Class
