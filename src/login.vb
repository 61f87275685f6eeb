''' <summary>
''' Login form: the entered username and password plus a fixed suffix are compared with the "code"
''' app setting, and a match hides this form and shows the main form that loading had made
''' transparent. Only three comparisons run; later clicks show the reset message instead. Enter in
''' either box runs the same click handler.
''' </summary>
Public Class login

    Private Sub LogIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        main.Opacity = 0


    End Sub

    Dim count As Integer = 0     'SET COUNT TO ZERO     
    Dim valid As String

    Dim de1 As String = "XXXencryptedtextXXX"

    Dim de2 As String = de1.Replace("XXXencryptedtextXXX", "45")

    ''' <summary>
    ''' Suffix added to every attempt: de2 reversed; field initializers run in order, so de1 and de2
    ''' are ready.
    ''' </summary>
    Dim de3 As String = StrReverse(de2)

    Private Sub enter1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enter1.Click
        ' The username box text, then "ofthe", then the password box text, then that suffix, is
        ' the whole string compared with the code in App.config.
        confirmation.Text = username.Text & "ofthe" & password.Text & de3

        ' Checked before the increment below, so counts 0, 1 and 2 get compared; count stops at 3,
        ' so this message repeats on each later click.
        If count >= 3 Then

            confirmation.Text = "Reset Application"

            If count = 3 Then
                MsgBox("Too Many Attempts (reset)")
            End If
        End If
        If count < 3 Then

            If confirmation.Text = Configuration.ConfigurationManager.AppSettings("code") Then

                confirmation.Text = "Correct"
                Me.Hide()
                main.Opacity = 100
                main.Show()
            Else

                confirmation.Text = "Wrong"

            End If

        End If

        If count < 3 Then

            count = count + 1


        End If

    End Sub

    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close.Click
        Me.Hide()
        End

    End Sub

    Private Sub username_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles username.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            enter1.PerformClick()
        End If
    End Sub
    Private Sub password_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles password.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            enter1.PerformClick()
        End If
    End Sub


End Class
