''' <summary>
''' For each tool button, checks that its window is not showing, clicks the button and checks that
''' the window now is.
''' </summary>
Public Class MainTests

    ' main is only hidden here: its close ends the process.
    <Theory>
    <InlineData("ascii", GetType(asciiform))>
    <InlineData("binary", GetType(binaryform))>
    <InlineData("crypto", GetType(cryptform))>
    Public Sub EachButtonShowsItsTool(ByVal button As String, ByVal tool As Type)
        Dim form As New main()
        form.Show()
        Try
            ' Without this check, a tool window left visible by an earlier test would pass without
            ' the click.
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) f.GetType() Is tool AndAlso f.Visible)
            CType(form.Controls(button), Button).PerformClick()
            Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) f.GetType() Is tool AndAlso f.Visible)
        Finally
            form.Hide()
        End Try
    End Sub

End Class
