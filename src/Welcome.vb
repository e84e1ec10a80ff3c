''' <summary>
''' A setup-assistant form that lets the user pick a theme color and an Access data file, saving
''' each choice to My.Settings at once. Validating stores the activation flag, opens Login_form and
''' closes; every close then runs askuser1.askuser and shows Defaut_form only when it returns True.
''' </summary>
Public Class Welcome
    Private Sub Welcome_Load(sender As Object, e As EventArgs) Handles Me.Load


        Label_titre.Text = "Bienvenue dans l'assistant de configuration"


        Me.Text = "Assistant de configutaion"
    End Sub

    Private Sub Welcome_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        ' This runs on every close, so after validation Defaut_form may open alongside Login_form.
        If askuser1.askuser() = True Then
            Defaut_form.Show()
        End If


    End Sub

    Private Sub Button_color_theme_Click(sender As Object, e As EventArgs) Handles Button_color_theme.Click

        Dim coloradd As New ColorDialog

        ' Cancelling the dialog leaves the label and the stored color unchanged.
        If coloradd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Label_color.BackColor = coloradd.Color
            My.Settings.theme_color = Label_color.BackColor
            ' The color is saved before colortheme.changecolor is called.
            My.Settings.Save()
            colortheme.changecolor()
        End If


    End Sub

    Private Sub Button_welcome_validate_Click_1(sender As Object, e As EventArgs) Handles Button_welcome_validate.Click
        'Enregistre l'etat d'activation de l'assistant
        My.Settings.Activation = "Oui"
        My.Settings.Save()
        Login_form.Show()
        Me.Close()
    End Sub

    Private Sub Button_annuler_Click(sender As Object, e As EventArgs) Handles Button_annuler.Click
        Me.Close()
    End Sub

    Private Sub Button_changesourcedonnees_Click(sender As Object, e As EventArgs) Handles Button_changesourcedonnees.Click

        Dim OfdSource As New OpenFileDialog

        OfdSource.Title = "Sélectionner le fichier de données"
        OfdSource.Filter = "Fichiers Access (*.accdb)|*.accdb|Tous les fichiers (*.*)|*.*"
        OfdSource.FilterIndex = 1
        OfdSource.RestoreDirectory = True

        If OfdSource.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim fichierSelectionne As String = OfdSource.FileName
            TextBox_datasource.Text = fichierSelectionne
            'Stock la nouvelle source de données
            My.Settings.datasource = TextBox_datasource.Text
            ' The stored path is the chosen file name; cancelling changes nothing.
            My.Settings.Save()
            MsgBox(CONFIRM_FILEPATH_OK)

        End If
    End Sub
End Class
