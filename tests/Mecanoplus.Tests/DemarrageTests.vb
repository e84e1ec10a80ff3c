Public Class DemarrageTests

    <Fact>
    Public Sub PremierDemarrage_AssistantPuisConnexion()
        Reset("")
        Run(Sub()
                Settings.Activation = ""
                Forms.Login_form.Show()
                Dim assistant As Mecano_plus.Welcome = Forms.Welcome
                Assert.True(assistant.Visible)

                assistant.Button_welcome_validate.PerformClick()

                Assert.Equal("Oui", Settings.Activation)
                Assert.True(assistant.IsDisposed)
                Assert.True(Forms.Login_form.Visible)
            End Sub)
    End Sub
End Class
