''' <summary>
''' Tests the options window opened from the main menu. It covers the VAT rate and date period saved
''' to Settings, company details saved to options_app, company fields that are read-only for User,
''' the activation choice, the theme colour, the start-up registry entry and the update check.
''' Options resets with a role, blanks the company fields and opens the window. The update test
''' builds its own servers with Serveur, a local HTTP listener that answers a set number of requests
''' with one text.
''' </summary>
Public Class OptionsTests

    Private Function Options(role As String) As Mecano_plus.Options_app
        Reset(role)
        ' Blanked first, so the company name checked later can only come from this test's save.
        Sql("UPDATE options_app SET Company_name = '', Company_adress = '', Company_tel = ''")
        Forms.Defaut_form.Show()
        Forms.Defaut_form.Button_options.PerformClick()
        Return Forms.Options_app
    End Function

    <Fact>
    Public Sub Valider_EnregistreLesReglagesEtLaSociete()
        Run(Sub()
                Dim o = Options("Admin")
                ' The default 0.2 is shown with a comma, and the typed 0,1 ends as 0.1 in
                ' Settings.tva, so the rate is read with a comma decimal separator.
                Assert.Equal("0,2", o.TextBox_tx_tva.Text)
                o.TextBox_tx_tva.Text = "0,1"
                o.ComboBox_date_period.SelectedItem = "-6"
                ' The billing section makes the company fields editable for an Admin.
                o.Button_options_facturation.PerformClick()
                Assert.False(o.TextBox_company_name.ReadOnly)
                o.TextBox_company_name.Text = "Garage du Centre"
                ' OnLeave is raised by hand, since setting the text moves no focus.
                Declencher(o.TextBox_company_name, "OnLeave", EventArgs.Empty)
                o.Button_options_valider.PerformClick()
                Assert.True(o.IsDisposed)

                ' Reopened from the menu, the window must read the saved values back.
                Forms.Defaut_form.Button_options.PerformClick()
                Assert.Equal("0,1", Forms.Options_app.TextBox_tx_tva.Text)
                Assert.Equal("-6", Forms.Options_app.ComboBox_date_period.Text)
                Assert.Equal("Garage du Centre", Forms.Options_app.TextBox_company_name.Text)
            End Sub)
        Assert.Equal(0.1, Settings.tva)
        Assert.Equal(-6, Settings.date_period)
        Assert.Equal("Garage du Centre", Sql("SELECT Company_name FROM options_app"))
    End Sub

    ' A rate that is not a number: leaving the box says so, and Valider shows the error alone,
    ' saves nothing and keeps the screen open.
    <Fact>
    Public Sub TauxDeTvaNonNumerique_SignaleSansEnregistrer()
        Run(Sub()
                Dim o = Options("Admin")
                o.TextBox_tx_tva.Text = "abc"
                Declencher(o.TextBox_tx_tva, "OnLeave", EventArgs.Empty)
                Assert.Equal(0.2, Settings.tva)
                o.Button_options_valider.PerformClick()
                Assert.False(o.IsDisposed)
            End Sub)
        ' One message comes from leaving the box and one from Valider, starting with Erreur and a
        ' new line; the Reload shows that nothing was saved.
        Assert.Equal(2, Messages.Count)
        Assert.StartsWith("Erreur" & vbNewLine, Messages(1))
        Settings.Reload()
        Assert.Equal(0.2, Settings.tva)
    End Sub

    <Fact>
    Public Sub RoleUser_SocieteEnLectureSeule()
        Run(Sub()
                Dim o = Options("User")
                Assert.True(o.TextBox_company_name.ReadOnly)
                Assert.True(o.TextBox_company_adress.ReadOnly)
                Assert.True(o.TextBox_company_tel.ReadOnly)
            End Sub)
    End Sub

    <Fact>
    Public Sub Activation_NonPuisOui_GardeeAuDemarrageSuivant()
        Run(Sub()
                Dim o = Options("Admin")
                o.ComboBox_activation_statut.SelectedItem = "Non"
                ' Non is kept as an empty Activation, and the Reload shows that Oui was saved, not
                ' only set in memory.
                Assert.Equal("", Settings.Activation)
                o.ComboBox_activation_statut.SelectedItem = "Oui"
                Assert.Equal("Oui", o.Label_activation_statut.Text)
                Settings.Reload()
                Assert.Equal("Oui", Settings.Activation)
            End Sub)
    End Sub

    <Fact>
    Public Sub CouleurDuTheme_RepeintLaFenetrePrincipale()
        Run(Sub()
                Dim o = Options("Admin")
                o.Button_option_thème.PerformClick()
                Couleur = Drawing.Color.DarkRed
                ' Couleur is set before the click that uses it. Colours are compared by ToArgb
                ' because Color equality also compares whether a colour is named.
                o.Button_colorMap.PerformClick()
                Assert.Equal(Drawing.Color.DarkRed.ToArgb(), Forms.Defaut_form.Panel_defaut_topcolor.BackColor.ToArgb())
            End Sub)
        Assert.Equal(Drawing.Color.DarkRed.ToArgb(), Settings.theme_color.ToArgb())
    End Sub

    <Fact>
    Public Sub DemarrageAutomatique_AjouteEtRetire()
        ' The key is read afresh each time: the program closes its own after each change. It is made
        ' first, as it always exists on Windows, while Mono's registry lacks it on a new machine.
        Dim cle = Function() Microsoft.Win32.Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
        cle().Close()
        Run(Sub()
                Dim o = Options("Admin")
                o.Button_option_startup.PerformClick()
                o.CheckBox_autorun.Checked = True
                ' The program's value is named Mecanoplus and holds a path ending in .exe;
                ' unchecking removes it and clears Settings.AddToStartup.
                Assert.EndsWith(".exe", CStr(cle().GetValue("Mecanoplus")))
                Assert.True(Settings.AddToStartup)
                o.CheckBox_autorun.Checked = False
                Assert.Null(cle().GetValue("Mecanoplus"))
                Assert.False(Settings.AddToStartup)
            End Sub)
        Assert.Equal({Mecano_plus.ADDSTARTUPOK, Mecano_plus.REMOVESTARTUPOK}, Messages)
    End Sub

    ' A local server that serves the update file: its first line is the version.
    Private Function Serveur(contenu As String, requetes As Integer) As String
        ' Port 0 makes the system pick a free port, and the TCP listener is stopped so that
        ' HttpListener can take that port.
        Dim libre As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        libre.Start()
        Dim adresse As String = "http://127.0.0.1:" & CType(libre.LocalEndpoint, Net.IPEndPoint).Port & "/"
        libre.Stop()
        Dim ecoute As New Net.HttpListener()
        ecoute.Prefixes.Add(adresse)
        ecoute.Start()
        ' On a background task, answers exactly requetes requests, each with the same UTF-8 text
        ' on a connection that is then closed, and then stops listening.
        Threading.Tasks.Task.Run(Sub()
                                     For i = 1 To requetes
                                         Dim requete = ecoute.GetContext()
                                         Dim octets = Text.Encoding.UTF8.GetBytes(contenu)
                                         requete.Response.KeepAlive = False
                                         requete.Response.OutputStream.Write(octets, 0, octets.Length)
                                         requete.Response.Close()
                                     Next
                                     ecoute.Stop()
                                 End Sub)
        Return adresse & "maj.txt"
    End Function

    <Fact>
    Public Sub MiseAJour_AJourPuisNouvelleVersionTelechargee()
        ' The download lands in the temp folder as maj.txt; it is deleted first so that its
        ' presence proves a download by this test.
        Dim telecharge As String = IO.Path.Combine(IO.Path.GetTempPath(), "maj.txt")
        IO.File.Delete(telecharge)
        Run(Sub()
                Reset("Admin")
                Settings.updateurl = Serveur("1.0.0.0" & vbLf, 1)
                Forms.Defaut_form.Show()
                Forms.Defaut_form.Button_options.PerformClick()
                Forms.Options_app.Button_option_MAJ.PerformClick()
                Forms.Options_app.Button_url_update_change.PerformClick()
                Assert.Equal({"Vous avez la dernière version logicielle."}, Messages)
                Assert.False(IO.File.Exists(telecharge))

                Forms.Options_app.TextBox_url_update.Text = Serveur("2.1.0.0" & vbLf & "nouvelle version", 2)
                Forms.Options_app.Button_url_update_change.PerformClick()
            End Sub)
        Assert.Equal("2.1.0.0" & vbLf & "nouvelle version", IO.File.ReadAllText(telecharge))
    End Sub
End Class
