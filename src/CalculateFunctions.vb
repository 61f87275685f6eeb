''' <summary>
''' Converts a character's code to a binary string padded to 8 digits, and an 8-digit binary string
''' back to a code, most significant bit first.
''' </summary>
Public Class CalculateFunctions

    Public Function Cal_CharToBinary(ByVal CharStr As String) As String
        Dim tRet As String
        Dim tLen, tX As Integer
        Dim tAry() As String
        Dim tAsc As Integer

        tAsc = Asc(CharStr)
        tLen = 0
        ReDim tAry(tLen)
        ' Bits are collected least significant first, so the loop below reverses them; code 65
        ' ("A") gives "1000001", padded to "01000001".
        Do While tAsc <> 0
            ReDim Preserve tAry(tLen)
            tAry(tLen) = tAsc Mod 2
            tAsc = tAsc \ 2
            tLen = tLen + 1
        Loop

        If UBound(tAry) >= 0 Then
            For tX = 0 To UBound(tAry)
                tRet = tAry(tX) & tRet
            Next tX
            tRet = New String("0"c, Math.Max(0, 8 - Len(tRet))) & tRet
        End If

        Cal_CharToBinary = tRet
    End Function

    Public Function Cal_BinaryToAsci(ByVal BinaryStr As String) As Integer
        Dim tAsc, tX As Integer

        tX = 0
        tAsc = 0
        Do While tX >= 0
            tX = InStr(tX + 1, BinaryStr, "1") '由位置(tX+1)開始搜尋
            If tX > 0 Then
                ' Each 1 at position tX weighs 2^(8 - tX), so "01000001" gives 64 + 1 = 65.
                tAsc = tAsc + 2 ^ (8 - tX) 'ASCIINUM+當次計得的ASC值
            Else
                tX = -1 '確保結束,結束迴圈
            End If
        Loop

        Cal_BinaryToAsci = tAsc
    End Function
End Class
