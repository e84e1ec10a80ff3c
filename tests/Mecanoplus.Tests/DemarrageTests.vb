Public Class DemarrageTests

    <Fact>
    Public Sub PremierDemarrage_AssistantPuisConnexion()
        Reset("")
        Dim autre As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".accdb")
        IO.File.Copy(Donnees, autre)
        Run(Sub()
                Settings.Activation = ""
                Forms.Login_form.Show()
                Dim assistant As Mecano_plus.Welcome = Forms.Welcome
                Assert.True(assistant.Visible)
                Fichiers.Enqueue(autre)
                assistant.Button_changesourcedonnees.PerformClick()
                Assert.Equal(autre, Settings.datasource)

                assistant.Button_welcome_validate.PerformClick()

                Assert.Equal("Oui", Settings.Activation)
                Assert.True(assistant.IsDisposed)
                Assert.True(Forms.Login_form.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub DemarrageSuivant_ConnexionSansAssistant()
        Reset("")
        Run(Sub()
                Settings.Activation = "Oui"
                Forms.Login_form.Show()
                Assert.True(Forms.Login_form.Visible)
                Assert.DoesNotContain(Windows.Forms.Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is Mecano_plus.Welcome)
            End Sub)
    End Sub
End Class
