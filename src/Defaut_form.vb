''' <summary>
''' Main window: the MDI container that every screen opens in, with the plate entry of a new
''' repair and the main menu.
''' </summary>
Public Class Defaut_form

    Private Sub Defaut_form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Defaut_Label_appname.Text = Application.ProductName
        Defaut_counter.Text = TEXTE_DEFAUT_COUNTER
        changecolor()
    End Sub

    ' Immatriculation saisie en trois parties, recopiée dans la nouvelle réparation
    Private Sub searchimmat_TextChanged(sender As Object, e As EventArgs) Handles searchimmat_TBox_immat1.TextChanged, searchimmat_ComboBox.TextChanged, searchimmat_TBox_immat2.TextChanged
        Label_searchimmat_concatener.Text = searchimmat_TBox_immat1.Text & "-" & searchimmat_ComboBox.Text & "-" & searchimmat_TBox_immat2.Text
    End Sub

    Private Sub Button_recherche_immat_Click(sender As Object, e As EventArgs) Handles Button_recherche_immat.Click
        If searchimmat_TBox_immat1.Text = "" OrElse searchimmat_TBox_immat2.Text = "" Then
            MsgBox(ERROR_IMMAT_TEXT_VIDE)
        Else
            OuvrirEcran(reparation_new)
        End If
    End Sub

    Private Sub Button_reparations_Click(sender As Object, e As EventArgs) Handles Button_reparations.Click
        OuvrirEcran(Reparation_admin)
    End Sub

    Private Sub Button_pieces_Click(sender As Object, e As EventArgs) Handles Button_pieces.Click
        OuvrirEcran(Pieces_gestion)
    End Sub

    Private Sub Button_modeles_Click(sender As Object, e As EventArgs) Handles Button_modeles.Click
        OuvrirEcran(Modeles_vehicules)
    End Sub

    Private Sub Button_options_Click(sender As Object, e As EventArgs) Handles Button_options.Click
        OuvrirEcran(Options_app)
    End Sub

    Private Sub Button_users_Click(sender As Object, e As EventArgs) Handles Button_users.Click
        If testadmin() = True Then
            OuvrirEcran(users_admin)
        Else
            MsgBox(ERROR_USERNOTADMIN)
        End If
    End Sub

    ' Chaque écran s'ouvre dans la fenêtre principale
    Private Sub OuvrirEcran(ecran As Form)
        ecran.MdiParent = Me
        ecran.Show()
    End Sub
End Class
