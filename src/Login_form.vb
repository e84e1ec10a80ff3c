''' <summary>
''' Runs the login screen. On load it applies the colours, shows the product name and, when
''' firstrun() returns True, hides itself behind the Welcome form. Validation relies on askuser():
''' True opens Defaut_form and closes this form, False clears both fields for another try. The
''' checkbox toggles password masking, and the cancel button ends the application.
''' </summary>
Public Class Login_form

    Private Sub Login_form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        changecolor()
        login_Label_appname.Text = Application.ProductName

        If firstrun() = True Then
            Welcome.Show()
            Me.Hide()
        End If

    End Sub

    Private Sub Login_CheckBox_mdp_CheckedChanged(sender As Object, e As EventArgs) Handles Login_CheckBox_mdp.CheckedChanged
        If Login_CheckBox_mdp.Checked Then
            Login_TBox_mdp.PasswordChar = ""
        Else
            Login_TBox_mdp.PasswordChar = "*"
        End If
    End Sub

    Private Sub Login_button_validate_Click(sender As Object, e As EventArgs) Handles Login_button_validate.Click

        Try

            askuser()

            If askuser() = True Then
                Defaut_form.Show()
                Me.Close()
            Else
                ' A failed login empties both the id and password boxes and returns focus to the
                ' id box, so the user retypes both.
                MsgBox(ERROR_USER_ID, MsgBoxStyle.Critical, "Authentification")
                Login_TBox_id.ResetText()
                Login_TBox_mdp.ResetText()
                Login_TBox_id.Focus()
            End If

        Catch ex As Exception
            MsgBox(ERROR_LOGIN + vbNewLine + ex.Message)
        End Try
    End Sub


    Private Sub Button_Annuler_Click(sender As Object, e As EventArgs) Handles Button_Annuler.Click
        Application.Exit()
    End Sub

End Class
