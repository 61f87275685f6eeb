<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time because they inspect Application.OpenForms, which all forms in the
''' process share.
''' </summary>
Public Class LoginTests

    <Fact>
    Public Sub WrongEntryIsRefusedAndRightOneShowsMain()
        Dim form As New login()
        form.Show()
        EnterKiller(form, "wasps")
        Assert.Equal("Wrong", form.Controls("confirmation").Text)
        Assert.True(form.Visible)
        Assert.DoesNotContain(Application.OpenForms.OfType(Of main)(), Function(f) f.Visible)

        EnterKiller(form, "bees")
        Assert.Equal("Correct", form.Controls("confirmation").Text)
        Assert.False(form.Visible)
        Assert.Contains(Application.OpenForms.OfType(Of main)(), Function(f) f.Visible)
    End Sub

    ' The code comes from the settings: another domain reads a config file that holds another one.
    <Fact>
    Public Sub ACodeChangedInTheSettingsIsTheRightEntry()
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(file, "<configuration><appSettings><add key=""code"" value=""killerofthewasps54"" /></appSettings></configuration>")
        ' ApplicationBase lets the new domain load login; ConfigurationFile makes its settings
        ' read the temp file.
        Dim domain = AppDomain.CreateDomain("changed code", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = file})
        Try
            ' The callback is Shared because it runs in the other domain; only the confirmation
            ' text comes back, through SetData and GetData.
            domain.DoCallBack(AddressOf EnterKillerAndWasps)
            Assert.Equal("Correct", domain.GetData("confirmation"))
        Finally
            AppDomain.Unload(domain)
            IO.File.Delete(file)
        End Try
    End Sub

    Private Shared Sub EnterKillerAndWasps()
        Dim form As New login()
        form.Show()
        ' Under that code, the pair refused in the first test is expected to pass.
        EnterKiller(form, "wasps")
        AppDomain.CurrentDomain.SetData("confirmation", form.Controls("confirmation").Text)
    End Sub

    ''' <summary>
    ''' Controls(name) searches direct children only.
    ''' </summary>
    Private Shared Sub EnterKiller(ByVal form As login, ByVal password As String)
        form.Controls("username").Text = "killer"
        form.Controls("password").Text = password
        ' PerformClick acts only when the button can be selected, so callers must show the form
        ' first.
        CType(form.Controls("enter1"), Button).PerformClick()
    End Sub

End Class
