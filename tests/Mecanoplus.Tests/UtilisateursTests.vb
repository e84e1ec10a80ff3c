''' <summary>
''' Tests for the user administration screen, each run on the same three known user rows.
''' CompteAdmin sets up those rows, opens the screen from the default form's users button and
''' selects Paul's entry. Each test then edits the screen's fields and presses its buttons inside
''' Run. Afterwards the test checks the collected Messages and queries the users table directly.
''' </summary>
Public Class UtilisateursTests

    ''' <summary>
    ''' Deleting every row but id 1 before inserting keeps ids 2 and 3 free, so the INSERT cannot
    ''' collide with leftovers.
    ''' </summary>
    Private Function CompteAdmin() As Mecano_plus.users_admin
        Reset("Admin")
        Sql("DELETE FROM users WHERE id <> 1")
        Sql("UPDATE users SET Nom = 'Admin', [Prénom] = 'Garage', nom_prenom = 'Admin,Garage', login = 'admin', mdp = 'admin', role = 'Admin' WHERE id = 1")
        ' A second Martin whose full name holds the first one's: picking Paul shows Paul.
        Sql("INSERT INTO users (id, Nom, [Prénom], nom_prenom, login, mdp, role) VALUES (2, 'Martin', 'Paul', 'Martin,Paul', 'paul', 'secret', 'User'), (3, 'Martin', 'Paula', 'Martin,Paula', 'paula', 'autre', 'User')")
        Forms.Defaut_form.Show()
        Forms.Defaut_form.Button_users.PerformClick()
        Dim ecran As Mecano_plus.users_admin = Forms.users_admin
        ' Selecting by the combined "Nom,Prénom" value should load row 2 into the fields, as the
        ' first test asserts.
        ecran.ComboBox_recherche_user.SelectedItem = "Martin,Paul"
        Return ecran
    End Function

    <Fact>
    Public Sub MiseAJour_PuisConnexionAvecLeNouveauMotDePasse()
        Run(Sub()
                Dim ecran = CompteAdmin()
                Assert.Equal({"Admin,Garage", "Martin,Paul", "Martin,Paula"}, ecran.ComboBox_recherche_user.Items.Cast(Of String)())
                Assert.Equal({"2", "Martin", "Paul", "paul", "secret", "User"}, {ecran.TextBox_id.Text, ecran.TextBox_Nom.Text, ecran.TextBox_Prénom.Text, ecran.TextBox_login.Text, ecran.TextBox_mdp.Text, ecran.ComboBox_role.Text})
                ecran.TextBox_Nom.Text = "Durand"
                ecran.TextBox_mdp.Text = "nouveau"
                ecran.ComboBox_role.Text = "Admin"
                ecran.Button_valider.PerformClick()
                ' The screen closes on save. Logging in with "nouveau" then proves the password
                ' reached the table, not just the text box.
                Assert.True(ecran.IsDisposed)

                Assert.True(FenetrePrincipaleTests.Connecter("paul", "nouveau").IsDisposed)
            End Sub)
        Assert.Equal({"L'enregistrement a été mis à jour avec succès!"}, Messages)
        Assert.Equal("Durand|Paul|Durand,Paul|nouveau|Admin", Sql("SELECT Nom || '|' || [Prénom] || '|' || nom_prenom || '|' || mdp || '|' || role FROM users WHERE id = 2"))
        ' The connected user is the unchanged login "paul", not the new Nom.
        Assert.Equal("paul", Settings.Connected_user)
    End Sub

    <Fact>
    Public Sub IdentifiantNonNumerique_AnnuleLaTransaction()
        Run(Sub()
                Dim ecran = CompteAdmin()
                ecran.TextBox_Nom.Text = "Durand"
                ' "deux" is not numeric, so the save fails. Nom stays "Martin", which shows the
                ' earlier "Durand" edit was not kept either.
                ecran.TextBox_id.Text = "deux"
                ecran.Button_valider.PerformClick()
            End Sub)
        Assert.StartsWith("Error updating record: ", Messages.Single())
        Assert.Equal("Martin", Sql("SELECT Nom FROM users WHERE id = 2"))
    End Sub

    <Fact>
    Public Sub NomEtPrenom_SuivisEtMotDePasseAffiche()
        Run(Sub()
                Dim ecran = CompteAdmin()
                ecran.TextBox_Prénom.Text = "Pierre"
                ' Nom still holds row 2's "Martin", so changing only Prénom gives "Martin,Pierre".
                Assert.Equal("Martin,Pierre", ecran.TextBox_nom_prenom.Text)
                ecran.TextBox_Nom.Text = "Petit"
                Assert.Equal("Petit,Pierre", ecran.TextBox_nom_prenom.Text)

                ecran.CheckBox_mdp_visible.Checked = True
                ' A PasswordChar of ChrW(0) shows the password in clear, and unchecking restores
                ' "*".
                Assert.Equal(ChrW(0), ecran.TextBox_mdp.PasswordChar)
                ecran.CheckBox_mdp_visible.Checked = False
                Assert.Equal("*"c, ecran.TextBox_mdp.PasswordChar)
            End Sub)
    End Sub
End Class
