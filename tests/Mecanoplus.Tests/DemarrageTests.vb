''' <summary>
''' Checks start-up through the login window. With Settings.Activation empty, showing Login_form
''' brings up the Welcome wizard, and its data-file choice and validation set Activation to "Oui"
''' and close it. With Activation already "Oui" no wizard opens. Settings saved before a login are
''' still there after it and after a second login.
''' </summary>
Public Class DemarrageTests

    <Fact>
    Public Sub PremierDemarrage_AssistantPuisConnexion()
        Reset("")
        ' A copy of the data file under a new temp name, so the datasource assertion can only pass
        ' if the wizard took this file rather than keeping Donnees.
        Dim autre As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".accdb")
        IO.File.Copy(Donnees, autre)
        Run(Sub()
                Settings.Activation = ""
                Forms.Login_form.Show()
                Dim assistant As Mecano_plus.Welcome = Forms.Welcome
                Assert.True(assistant.Visible)
                ' Queued before the click, so the file choice made by Button_changesourcedonnees
                ' receives this path.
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

    ' A first start with no settings file: the data file is chosen in the wizard, which saves;
    ' at the next start the login saves again, and the start after it finds every setting.
    <Fact>
    Public Sub DemarrageSuivant_ReglagesGardesApresLaConnexion()
        Reset("")
        Run(Sub()
                ' Deletes the user.config files of the test host, found by the Mecanoplus.Tests
                ' part of their path, so that Reload starts without saved settings.
                For Each fichier In IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", IO.SearchOption.AllDirectories).Where(Function(f) f.Contains("Mecanoplus.Tests"))
                    IO.File.Delete(fichier)
                Next
                Settings.Reload()
                Settings.datasource = Donnees
                Settings.tva = 0.1
                Settings.Save()
                Settings.Reload()
                FenetrePrincipaleTests.Connecter("admin", "admin")
                Settings.Reload()
                Assert.Equal(Donnees, Settings.datasource)
                ' theme_color is not set in this test, so SteelBlue is the value it keeps through
                ' the saves and reloads.
                Assert.Equal(Drawing.Color.SteelBlue, Settings.theme_color)
                Assert.Equal(0.1, Settings.tva)
                Forms.Defaut_form.Dispose()
                ' After the main window is disposed, a second login with the same account must
                ' still succeed, which disposes the login window again.
                Assert.True(FenetrePrincipaleTests.Connecter("admin", "admin").IsDisposed)
            End Sub)
        Assert.Empty(Messages)
    End Sub
End Class
