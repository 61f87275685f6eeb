''' <summary>
''' Opens one of three tool windows per button, each through the form's default instance, and ends
''' the whole process as soon as this window closes.
''' </summary>
Public Class main

    Private Sub ascii_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ascii.Click
        ' The default instance is reused while it stays open, so repeated clicks show the same
        ' window.
        asciiform.Show()
    End Sub

    Private Sub binary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles binary.Click
        binaryform.Show()
    End Sub

    Private Sub crypto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles crypto.Click
        cryptform.Show()
    End Sub

    ''' <summary>
    ''' login only hides itself, so closing main ends the program.
    ''' </summary>
    Private Sub main_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        End
    End Sub

End Class
