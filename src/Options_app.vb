Imports Microsoft.Win32
Public Class Options_app


#Region "Chargement"
    ''' <summary>
    ''' Fills every control from My.Settings and application info, then makes the company fields,
    ''' data source and update URL editable and shows the activation combo only when testadmin
    ''' returns True. Setting the company name, address and tel boxes here raises their TextChanged
    ''' handlers whenever the value differs from the designer text, so settings are saved again and
    ''' the tel handler also runs its database UPDATE.
    ''' </summary>
    Private Sub Options_app_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        ' Set without its handler, so opening the screen neither writes the registry nor shows the
        ' message again.
        RemoveHandler CheckBox_autorun.CheckedChanged, AddressOf CheckBox_autorun_CheckedChanged
        CheckBox_autorun.Checked = My.Settings.AddToStartup
        AddHandler CheckBox_autorun.CheckedChanged, AddressOf CheckBox_autorun_CheckedChanged
        ComboBox_date_period.Text = My.Settings.date_period
        'les autres onglets
        TextBox_parentfile.Text = Application.StartupPath
        TextBox_tx_tva.Text = My.Settings.tva
        TextBox_version.Text = Application.ProductVersion
        TextBox_datasource.Text = My.Settings.datasource
        TBox_connecteduser.Text = My.Settings.Connected_user
        TBox_userrole.Text = My.Settings.role
        ' Shows today's date, not the stored firstrun_date.
        TextBox_firstrun_date.Text = Today.ToString
        TextBox_logo.Text = My.Settings.logo_facture
        ' ImageLocation loads the logo from the stored path, which Button_change_logo_Click points
        ' at the resized copy next to the executable.
        PictureBox_logo.ImageLocation = TextBox_logo.Text
        TextBox_company_name.Text = My.Settings.company_name
        TextBox_company_adress.Text = My.Settings.company_adress
        TextBox_url_update.Text = My.Settings.updateurl
        TextBox_color_code.BackColor = My.Settings.theme_color
        ' Color.ToString gives a form such as "Color [Red]" for a named colour, or its A, R, G, B
        ' values for others.
        TextBox_color_code.Text = My.Settings.theme_color.ToString
        ' When the stored value is one of the combo's items, this raises the activation handler
        ' below, which saves the settings again.
        ComboBox_activation_statut.SelectedItem = My.Settings.Activation.ToString()
        TextBox_company_tel.Text = My.Settings.company_tel.ToString
        Label_activation_statut.Text = My.Settings.Activation.ToString
        ' Runs after the settings are loaded, so theme_color already holds the stored colour.
        changecolor()
        If testadmin() = True Then
            TextBox_company_tel.ReadOnly = False
            TextBox_company_adress.ReadOnly = False
            TextBox_company_name.ReadOnly = False
            ComboBox_activation_statut.Visible = True
            TextBox_datasource.ReadOnly = False
            TextBox_url_update.ReadOnly = False
        Else
            TextBox_company_tel.ReadOnly = True
            TextBox_company_adress.ReadOnly = True
            TextBox_company_name.ReadOnly = True
            ComboBox_activation_statut.Visible = False
            TextBox_datasource.ReadOnly = True
            TextBox_url_update.ReadOnly = True
        End If
    End Sub
#End Region

#Region "Option Autostart"
    ''' <summary>
    ''' Registers the executable under the current user's Run key, named after the assembly, so
    ''' Windows starts it at logon. An existing value is left untouched, and the confirmation shows
    ''' in both cases.
    ''' </summary>
    Private Sub AddToStartup()
        Dim executablePath As String = Application.ExecutablePath
        ' OpenSubKey with True opens the key for writing. If the key does not exist it returns
        ' Nothing, and the next line then throws into the Catch of
        ' CheckBox_autorun_CheckedChanged.
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)

        If key.GetValue(My.Application.Info.AssemblyName) Is Nothing Then
            key.SetValue(My.Application.Info.AssemblyName, executablePath)
            My.Settings.AddToStartup = True
        End If
        key.Close()
        MsgBox(ADDSTARTUPOK, vbInformation)
    End Sub

    ''' <summary>
    ''' Mirrors AddToStartup: the value is deleted only when present, and AddToStartup becomes False
    ''' only in that case.
    ''' </summary>
    Private Sub RemoveFromStartup()
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)

        If key.GetValue(My.Application.Info.AssemblyName) IsNot Nothing Then
            key.DeleteValue(My.Application.Info.AssemblyName)
            My.Settings.AddToStartup = False
        End If
        key.Close()
        MsgBox(REMOVESTARTUPOK, vbInformation)
    End Sub
#End Region


#Region "Fermer la fenetre"
    ''' <summary>
    ''' Writes the address to the database, then to the settings. Because Open sits before the Try,
    ''' the Finally closes the connection only after it has opened.
    ''' </summary>
    Private Sub TextBox_company_adress_Leave(sender As Object, e As EventArgs) Handles TextBox_company_adress.Leave
        con.Open()
        Try
            ' With no WHERE clause, every row of options_app receives the address.
            Dim requete As String = "UPDATE [options_app] SET [Company_adress] = @Company_adress"
            Using commande As New System.Data.OleDb.OleDbCommand(requete, con)
                ' OleDb binds parameters by position, not by name, so the order of Add calls must
                ' follow the order of the markers.
                commande.Parameters.AddWithValue("@Company_adress", TextBox_company_adress.Text)
                commande.ExecuteNonQuery()
            End Using
        Finally
            con.Close()
        End Try
        ' Reached only when the UPDATE succeeded; an exception skips the settings write.
        My.Settings.company_adress = TextBox_company_adress.Text
        My.Settings.Save()
    End Sub

    Private Sub Button_options_annuler_Click(sender As Object, e As EventArgs) Handles Button_options_annuler.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stretches the image to the exact size without keeping its ratio, so a 400×200 source drawn
    ''' into 100×100 is squeezed. The source is left untouched and the caller owns the new bitmap.
    ''' </summary>
    Private Function RedimensionnerImage(originalImage As Image, largeur As Integer, hauteur As Integer) As Image
        Dim nouvelleImage As New Bitmap(largeur, hauteur)

        Using g As Graphics = Graphics.FromImage(nouvelleImage)
            g.DrawImage(originalImage, 0, 0, largeur, hauteur)
        End Using


        Return nouvelleImage
    End Function

    Private Sub savecolor(couleur As Color)
        ' Copies the swatch's BackColor; Button_colorMap_Click then overwrites theme_color with
        ' the chosen colour.
        My.Settings.theme_color = TextBox_color_code.BackColor
    End Sub

    ''' <summary>
    ''' Copies every field into the settings and saves them in one call. The form closes only when
    ''' no exception occurred.
    ''' </summary>
    Private Sub Button_options_valider_Click(sender As Object, e As EventArgs) Handles Button_options_valider.Click
        Try
            If TextBox_datasource.Text Is Nothing Or TextBox_tx_tva.Text Is Nothing Or TextBox_company_name.Text Is Nothing Or TextBox_company_adress.Text Is Nothing Or TextBox_company_tel.Text Is Nothing Then
                MsgBox(ERROR_TEXTE_VIDE, vbCritical, ERROR_TEXTE_VIDE)
            End If
            ' CheckState converts to Boolean by its number: Unchecked (0) gives False, while
            ' Checked (1) and Indeterminate (2) give True.
            My.Settings.AddToStartup = CheckBox_autorun.CheckState
            My.Settings.date_period = ComboBox_date_period.Text
            ' If any assignment before Save throws, the earlier ones stay changed in memory but
            ' are not written to disk.
            My.Settings.tva = TextBox_tx_tva.Text
            My.Settings.datasource = TextBox_datasource.Text
            My.Settings.Connected_user = TBox_connecteduser.Text
            My.Settings.role = TBox_userrole.Text
            ' Uses the full ToString form, while the activation handler stores ToShortDateString,
            ' so the stored format depends on which path wrote it last.
            My.Settings.firstrun_date = Today.ToString
            My.Settings.logo_facture = TextBox_logo.Text
            My.Settings.company_name = TextBox_company_name.Text
            My.Settings.company_adress = TextBox_company_adress.Text
            My.Settings.company_tel = TextBox_company_tel.Text
            My.Settings.updateurl = TextBox_url_update.Text
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Erreur" & vbNewLine & ex.Message)
            ' The success message and the closing below follow a save that went through only.
            Exit Sub
        End Try
        MsgBox(CONFIRM_DATA_ADD_OK)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the settings file on every keystroke; the Leave handler also writes the name to the
    ''' database.
    ''' </summary>
    Private Sub TextBox_company_name_TextChanged(sender As Object, e As EventArgs) Handles TextBox_company_name.TextChanged
        My.Settings.company_name = TextBox_company_name.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Each keystroke runs the UPDATE on every row of options_app and saves the settings, so a
    ''' connection failure surfaces while typing.
    ''' </summary>
    Private Sub TextBox_company_tel_TextChanged(sender As Object, e As EventArgs) Handles TextBox_company_tel.TextChanged
        con.Open()
        Try
            Dim requete As String = "UPDATE [options_app] SET [Company_tel] = @Company_tel"
            Using commande As New System.Data.OleDb.OleDbCommand(requete, con)
                commande.Parameters.AddWithValue("@Company_tel", TextBox_company_tel.Text)
                commande.ExecuteNonQuery()
            End Using
        Finally
            con.Close()
        End Try
        My.Settings.company_tel = TextBox_company_tel.Text
        My.Settings.Save()
    End Sub

#End Region

#Region "Mises à jour automatisées"
    ''' <summary>
    ''' One URL serves both purposes: its first line is read as a version, and the same address is
    ''' then downloaded and launched as the installer.
    ''' </summary>
    Private Sub Button_url_update_change_Click(sender As Object, e As EventArgs) Handles Button_url_update_change.Click
        ' Activer TLS 1.2 comme protocole de sécurité
        System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
        Dim updateUrl As String = TextBox_url_update.Text
        Dim newVersion As Version = GetVersionFromUrl(updateUrl)
        ' Rebuilt from its string, so it has four parts, for example 1.1.0.0.
        Dim currentVersion As New Version(My.Application.Info.Version.ToString())

        If newVersion > currentVersion Then
            Dim downloadedFile As String = DownloadFile(updateUrl)

            If Not String.IsNullOrEmpty(downloadedFile) Then
                InstallFile(downloadedFile)
            End If
        Else
            MessageBox.Show("Vous avez la dernière version logicielle.")
        End If
    End Sub

    Private Function DownloadFile(url As String) As String
        Try
            Dim webClient As New Net.WebClient()
            ' Takes the last segment of the URL, so ".../setup.exe" becomes setup.exe in the temp
            ' folder. WebClient overwrites any file already there.
            Dim fileName As String = IO.Path.GetFileName(url)
            Dim downloadPath As String = IO.Path.Combine(IO.Path.GetTempPath(), fileName)
            ' Blocks until the download finishes, so the form does not respond meanwhile.
            webClient.DownloadFile(url, downloadPath)
            Return downloadPath
        Catch ex As Exception
            MessageBox.Show("Erreur lors du téléchargement du fichier: " & ex.Message)
            Return String.Empty
        End Try
    End Function

    Private Sub InstallFile(filePath As String)
        Try
            ' Launches the file and returns at once, without waiting for the installer.
            Process.Start(filePath)
        Catch ex As Exception
            MessageBox.Show("Erreur lors de l'installation du fichier: " & ex.Message)
        End Try
    End Sub

    Private Function GetVersionFromUrl(url As String) As Version
        Try
            ' WebRequest.Create is narrowed to HttpWebRequest. A non-HTTP address gives another
            ' request type, and the cast failure lands in the Catch.
            Dim request As Net.HttpWebRequest = Net.WebRequest.Create(url)
            Using response As Net.HttpWebResponse = request.GetResponse()
                Using reader As New IO.StreamReader(response.GetResponseStream())
                    ' Only the first line is parsed. "1.2.0" parses; text such as "v1.2" throws
                    ' FormatException, which is caught and becomes Nothing.
                    Dim versionString As String = reader.ReadLine()
                    Return New Version(versionString)
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show("Erreur lors de la lecture de la version du fichier: " & ex.Message)
            Return Nothing
        End Try
    End Function
#End Region

#Region "Navigation Vers les autres onglets par le menu gauche"
    ''' <summary>
    ''' Tab indices: general 0, theme 1, billing 2, startup 3, updates 4; the buttons below do not
    ''' follow that order.
    ''' </summary>
    Private Sub Button_option_general_Click(sender As Object, e As EventArgs) Handles Button_option_general.Click
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub Button_options_facturation_Click(sender As Object, e As EventArgs) Handles Button_options_facturation.Click
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub Button_option_thème_Click(sender As Object, e As EventArgs) Handles Button_option_thème.Click
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub Button_option_MAJ_Click(sender As Object, e As EventArgs) Handles Button_option_MAJ.Click
        TabControl1.SelectedIndex = 4
    End Sub

    Private Sub Button_option_startup_Click(sender As Object, e As EventArgs) Handles Button_option_startup.Click
        TabControl1.SelectedIndex = 3
    End Sub
#End Region

    ''' <summary>
    ''' The chosen path goes into the settings and is saved at once, whether or not Valider is
    ''' pressed later.
    ''' </summary>
    Private Sub Button_changesourcedonnees_Click(sender As Object, e As EventArgs) Handles Button_changesourcedonnees.Click
        Dim openFileDialog As New OpenFileDialog()

        ' Configuration du OpenFileDialog pour sélectionner un fichier de données (ajustez le filtre si nécessaire)
        openFileDialog.Title = "Sélectionner le fichier de données"
        ' FilterIndex is 1-based, so index 1 selects the Access filter.
        openFileDialog.Filter = "Fichiers Access (*.accdb)|*.accdb|Tous les fichiers (*.*)|*.*"
        openFileDialog.FilterIndex = 1
        openFileDialog.RestoreDirectory = True

        ' Afficher la boîte de dialogue Parcourir et vérifier si une sélection a été faite
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            'enregistrer le fichier de données
            Dim selectedFilePath As String = openFileDialog.FileName
            ' Mettre à jour le TextBox pour afficher le nouveau chemin
            TextBox_datasource.Text = selectedFilePath
            My.Settings.datasource = TextBox_datasource.Text
            ' Enregistrer le nouveau chemin dans My Settings
            My.Settings.Save()
            MsgBox(CONFIRM_FILEPATH_OK)
        End If
    End Sub

    Private Sub ComboBox_firstrun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_activation_statut.SelectedIndexChanged
        ' "Oui" stamps firstrun_date with today's short date. Any other item clears Activation but
        ' keeps the stored date, and leaves the label unchanged.
        If ComboBox_activation_statut.SelectedItem = "Oui" Then
            My.Settings.Activation = "Oui"
            My.Settings.firstrun_date = Today.ToShortDateString.ToString()
            My.Settings.Save()
            Label_activation_statut.Text = My.Settings.Activation.ToString()
            TextBox_firstrun_date.Text = My.Settings.firstrun_date.ToString()
        Else
            My.Settings.Activation = ""
            My.Settings.Save()
            TextBox_firstrun_date.Text = My.Settings.firstrun_date.ToString()

        End If

    End Sub

    ''' <summary>
    ''' Resizes the chosen image to 100×100 and saves it next to the executable as logo_perso plus
    ''' the original extension. The path reaches the settings only when Valider saves TextBox_logo.
    ''' </summary>
    Private Sub Button_change_logo_Click(sender As Object, e As EventArgs) Handles Button_change_logo.Click
        Using ChooseLogo As New OpenFileDialog
            ' Définir le filtre pour n'accepter que les images
            ChooseLogo.Filter = "Fichiers Image (*.jpg, *.png)|*.jpg;*.png"

            ' Définir le titre de la boîte de dialogue
            ChooseLogo.Title = "Sélectionner le logo"

            ' Afficher la boîte de dialogue et obtenir le résultat
            If ChooseLogo.ShowDialog() = DialogResult.OK Then
                Dim fichierLogo As String = ChooseLogo.FileName

                ' Charger et redimensionner l'image sélectionnée
                Dim imageSource As Image = Image.FromFile(fichierLogo)
                Dim resizedImage As Image = RedimensionnerImage(imageSource, 100, 100)


                ' Sauvegarder l'image redimensionnée dans le dossier de l'application
                ' Saved in the chosen file's own format (PNG or JPEG), as its extension says.
                Dim savePath As String = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), "logo_perso" & IO.Path.GetExtension(fichierLogo))
                ' RawFormat is read before imageSource is disposed on the next line; after
                ' disposal it could not be read.
                resizedImage.Save(savePath, imageSource.RawFormat)
                imageSource.Dispose()

                ' Mettre à jour le PictureBox avec l'image redimensionnée
                PictureBox_logo.Image = resizedImage
                TextBox_logo.Text = savePath

                MessageBox.Show("Le logo a été enregistré avec succès.")
            End If

        End Using
    End Sub

    Private Sub Button_openparent_Click(sender As Object, e As EventArgs) Handles Button_openparent.Click
        ' Trim removes stray spaces; an empty path makes Directory.Exists return False and shows
        ' the error.
        Dim folderPath As String = TextBox_parentfile.Text.Trim()

        If IO.Directory.Exists(folderPath) Then
            Process.Start("explorer.exe", folderPath)
        Else
            MessageBox.Show(ERROR_FILEPATH_NOT_EXIST, "Erreur", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Only Checked adds the Run entry. Unchecked and Indeterminate remove it. A registry failure
    ''' is caught and shown, and the settings are saved only when the call returned normally.
    ''' </summary>
    Private Sub CheckBox_autorun_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_autorun.CheckedChanged
        Try
            If CheckBox_autorun.CheckState = CheckState.Checked Then
                AddToStartup()
                My.Settings.AddToStartup = True
                My.Settings.Save()
            Else
                RemoveFromStartup()
                My.Settings.AddToStartup = False
                My.Settings.Save()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox_date_period_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_date_period.SelectedIndexChanged
        ' Changes the setting in memory only; it reaches disk at the next Save from any handler.
        My.Settings.date_period = ComboBox_date_period.SelectedItem.ToString()
    End Sub

    ''' <summary>
    ''' Saves the name whenever the pointer leaves the box, on top of the per-keystroke save.
    ''' </summary>
    Private Sub TextBox_company_name_MouseLeave(sender As Object, e As EventArgs) Handles TextBox_company_name.MouseLeave
        My.Settings.company_name = TextBox_company_name.Text
        My.Settings.Save()
    End Sub

    Private Sub TextBox_company_name_Leave(sender As Object, e As EventArgs) Handles TextBox_company_name.Leave
        ' test_con runs before the connection is opened; the settings are written only after
        ' ExecuteNonQuery returns.
        test_con()
        con.Open()
        Try
            Dim requete As String = "UPDATE [options_app] SET [Company_name] = @Company_name"
            Using commande As New System.Data.OleDb.OleDbCommand(requete, con)
                commande.Parameters.AddWithValue("@Company_name", TextBox_company_name.Text)
                commande.ExecuteNonQuery()
                My.Settings.company_name = TextBox_company_name.Text
                My.Settings.Save()
            End Using
        Finally
            con.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Saves the settings file on each keystroke, in addition to the address's Leave handler.
    ''' </summary>
    Private Sub TextBox_company_adress_TextChanged(sender As Object, e As EventArgs) Handles TextBox_company_adress.TextChanged
        My.Settings.company_adress = TextBox_company_adress.Text
        My.Settings.Save()
    End Sub

    Private Sub TextBox_tx_tva_Leave(sender As Object, e As EventArgs) Handles TextBox_tx_tva.Leave
        Try
            ' CDbl follows the current culture, so "5,5" reads as 5.5 under French settings. Text
            ' such as "abc" throws InvalidCastException, which is shown, and tva keeps its old
            ' value.
            My.Settings.tva = CDbl(TextBox_tx_tva.Text)
            My.Settings.Save()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Applies a colour only when the dialog returns OK; cancelling leaves the theme unchanged.
    ''' </summary>
    Private Sub Button_colorMap_Click(sender As Object, e As EventArgs) Handles Button_colorMap.Click
        Dim colorBoite As New ColorDialog()
        ' Afficher la boîte de dialogue et attendre l'interaction de l'utilisateur
        If colorBoite.ShowDialog() = DialogResult.OK Then
            ' Appeler la fonction pour sauvegarder la couleur sélectionnée
            savecolor(colorBoite.Color)
            Label_color_entete.BackColor = colorBoite.Color
            ' Replaces the swatch colour that savecolor stored with the chosen one, before saving.
            My.Settings.theme_color = Label_color_entete.BackColor
            My.Settings.Save()
            ' Runs after Save, when theme_color already holds the new colour.
            changecolor()
        End If
    End Sub
End Class
