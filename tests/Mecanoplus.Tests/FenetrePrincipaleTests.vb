''' <summary>
''' Drives the login window and the main window as a user would, by setting text and calling
''' PerformClick, then checks which forms are open, disposed or visible and which messages were
''' shown. Connecter is also called from DemarrageTests, and a disposed returned form means the
''' login was accepted. The menu tests depend on the role given to Reset: Admin opens every screen,
''' while User is refused the accounts screen.
''' </summary>
Public Class FenetrePrincipaleTests

    ' The login window, with the account typed in and Connexion clicked.
    Friend Shared Function Connecter(login As String, mdp As String) As Mecano_plus.Login_form
        Dim connexion As Mecano_plus.Login_form = Forms.Login_form
        connexion.Show()
        connexion.Login_TBox_id.Text = login
        connexion.Login_TBox_mdp.Text = mdp
        connexion.Login_button_validate.PerformClick()
        ' Returned even when the click disposed it, so callers can test IsDisposed.
        Return connexion
    End Function

    <Fact>
    Public Sub Connexion_OuvreLaFenetrePrincipale()
        Reset("")
        Run(Sub()
                Dim connexion = Connecter("admin", "admin")

                Assert.True(connexion.IsDisposed)
                Assert.True(Forms.Defaut_form.Visible)
                Assert.Equal("Bienvenue", Forms.Defaut_form.Defaut_counter.Text)
                Assert.Equal("Admin", Settings.role)
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub MotDePasseFaux_RefuseEtEfface()
        Reset("")
        Run(Sub()
                Dim connexion = Connecter("admin", "faux")

                ' A refused login keeps the window open and clears both boxes.
                Assert.False(connexion.IsDisposed)
                Assert.Equal("", connexion.Login_TBox_id.Text)
                Assert.Equal("", connexion.Login_TBox_mdp.Text)
            End Sub)
        Assert.Equal({"L'identifiant ou le mot de passe est incorrecte. Réssayez SVP !"}, Messages)
    End Sub

    <Fact>
    Public Sub FichierDeDonneesAbsent_EchoueSansLeCreer()
        Reset("")
        Dim absent As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".accdb")
        Run(Sub()
                ' The current connection is kept aside and replaced by a new object of the same
                ' type whose Data Source is a temp path that does not exist; the Finally puts the
                ' original back for later tests.
                Dim lien = Mecano_plus.connexionstring.con
                Mecano_plus.connexionstring.con = Activator.CreateInstance(lien.GetType(), "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & absent)
                Try
                    ' Opening fails, so the login window stays open instead of being disposed.
                    Assert.False(Connecter("admin", "admin").IsDisposed)
                Finally
                    Mecano_plus.connexionstring.con = lien
                End Try
            End Sub)
        ' The OleDbConnection stub throws FileNotFoundException before any SQLite connection is
        ' made, so no file appears, and its message carries the path that Messages(0) must
        ' contain.
        Assert.False(IO.File.Exists(absent))
        Assert.StartsWith("Une erreur est survenu lors de la connexion", Messages(0))
        Assert.Contains(absent, Messages(0))
    End Sub

    <Fact>
    Public Sub MenuPrincipal_OuvreChaqueEcranDansLaFenetre()
        Reset("Admin")
        Run(Sub()
                Dim principal As Mecano_plus.Defaut_form = Forms.Defaut_form
                principal.Show()
                principal.Button_reparations.PerformClick()
                principal.Button_pieces.PerformClick()
                principal.Button_modeles.PerformClick()
                principal.Button_options.PerformClick()
                principal.Button_users.PerformClick()

                ' MdiChildren follows the order of the clicks, so the expected array also checks
                ' that each button opens its own screen; users_admin is there only because the
                ' role is Admin.
                Dim ecrans = principal.MdiChildren.Select(Function(f) f.GetType().Name).ToArray()
                Assert.Equal({"Reparation_admin", "Pieces_gestion", "Modeles_vehicules", "Options_app", "users_admin"}, ecrans)
                Assert.True(principal.MdiChildren.All(Function(f) f.Visible))
            End Sub)
    End Sub

    <Fact>
    Public Sub Immatriculation_OuvreUneNouvelleReparation()
        Reset("Admin")
        Run(Sub()
                Dim principal As Mecano_plus.Defaut_form = Forms.Defaut_form
                principal.Show()
                principal.searchimmat_TBox_immat1.Text = "12345"
                ' Selecting B raises the combo's TextChanged like the two boxes do, so the label
                ' becomes 12345-B-6, the text expected in the new repair.
                principal.searchimmat_ComboBox.SelectedItem = "B"
                principal.searchimmat_TBox_immat2.Text = "6"
                principal.Button_recherche_immat.PerformClick()

                Dim reparation As Mecano_plus.reparation_new = Forms.reparation_new
                Assert.Same(principal, reparation.MdiParent)
                Assert.True(reparation.Visible)
                Assert.Equal("12345-B-6", reparation.TextBox_immatriculation.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ImmatriculationVide_MessageEtRienNeSOuvre()
        Reset("Admin")
        Run(Sub()
                Dim principal As Mecano_plus.Defaut_form = Forms.Defaut_form
                principal.Show()
                ' Both plate boxes are empty, so Defaut_form shows ERROR_IMMAT_TEXT_VIDE and never
                ' calls OuvrirEcran.
                principal.Button_recherche_immat.PerformClick()
                Assert.Empty(principal.MdiChildren)
            End Sub)
        Assert.Equal({Mecano_plus.ERROR_IMMAT_TEXT_VIDE}, Messages)
    End Sub

    <Fact>
    Public Sub ComptesUtilisateurs_RefusesAuRoleUser()
        Reset("User")
        Run(Sub()
                Dim principal As Mecano_plus.Defaut_form = Forms.Defaut_form
                principal.Show()
                principal.Button_users.PerformClick()
                Assert.Empty(principal.MdiChildren)
            End Sub)
        Assert.Equal({Mecano_plus.ERROR_USERNOTADMIN}, Messages)
    End Sub
End Class
