<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class LoginTests

    <Fact>
    Public Sub WrongEntryIsRefusedAndRightOneShowsMain()
        Dim form As New login()
        form.Show()
        form.Controls("password").Text = "killer"
        form.Controls("username").Text = "wasps"
        CType(form.Controls("enter1"), Button).PerformClick()
        Assert.Equal("Wrong", form.Controls("confirmation").Text)
        Assert.True(form.Visible)
        Assert.DoesNotContain(Application.OpenForms.OfType(Of main)(), Function(f) f.Visible)

        form.Controls("username").Text = "bees"
        CType(form.Controls("enter1"), Button).PerformClick()
        Assert.Equal("Correct", form.Controls("confirmation").Text)
        Assert.False(form.Visible)
        Assert.Contains(Application.OpenForms.OfType(Of main)(), Function(f) f.Visible)
    End Sub

End Class
