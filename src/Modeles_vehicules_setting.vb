' Lets an admin add, update or delete rows of the modeles_vhl table through OleDb, using the
' shared connection con that test_con prepares. On load, it checks the role and fills the brand
' list with the distinct brands already stored. Picking a brand copies it into the brand textbox.
' Each button opens con, runs one parameterized command built from the textboxes, closes con, asks
' the Modeles_vehicules form to refresh, then closes this form.
Imports System.Data.OleDb

Public Class Modeles_vehicules_setting

    Private Sub Modeles_vehicules_setting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Sécurité load réservés aux admin

        If My.Settings.role = "Admin" Then
            remplircomboboxmarques()
        Else
            MsgBox(ERROR_USERNOTADMIN)
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Reads each distinct brand into ComboBox_marque, clearing it first so a repeated call does
    ''' not duplicate entries.
    ''' </summary>
    Private Sub remplircomboboxmarques()
        Try
            test_con()
            con.Open()
            Dim query As String = "SELECT DISTINCT [marque] FROM [modeles_vhl]"

            Using cmd As New OleDbCommand(query, con)
                Using dr As OleDbDataReader = cmd.ExecuteReader
                    ComboBox_marque.Items.Clear()

                    While dr.Read
                        ComboBox_marque.Items.Add(dr("Marque").ToString)
                    End While
                    dr.Close()
                    con.Close()
                End Using
            End Using


        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copying the chosen brand into the textbox lets a new model reuse the stored spelling of an
    ''' existing brand.
    ''' </summary>
    Private Sub ComboBox_marque_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_marque.SelectedIndexChanged
        'interaction avec la combobox sous réserve de la validation d'une marque
        TextBox_marque.Text = ComboBox_marque.SelectedItem
    End Sub

    Private Sub Button_ajouter_Click(sender As Object, e As EventArgs) Handles Button_ajouter.Click
        Try
            ' Only brand and model are required; empty year boxes are sent as empty strings.
            If TextBox_marque.Text <> "" And TextBox_modele.Text <> "" Then

                test_con() ' connecter à la db
                con.Open() ' ouvrir la db

                Dim query As String = "INSERT INTO [modeles_vhl] ([Marque], [Modele], [Année de production], [Fin de production]) VALUES (@Marque, @Modele, @Annee_prod, @fin_prod)"

                ' OleDb binds parameters by position, not by name, so the AddWithValue calls must
                ' follow the placeholder order in the query.
                Using cmd As New OleDbCommand(query, con)
                    cmd.Parameters.AddWithValue("@Marque", TextBox_marque.Text)
                    cmd.Parameters.AddWithValue("@Modele", TextBox_modele.Text)
                    cmd.Parameters.AddWithValue("@Annee_prod", TextBox_datestart.Text)
                    cmd.Parameters.AddWithValue("@fin_prod", TextBox_dateend.Text)

                    cmd.ExecuteNonQuery()
                End Using

                con.Close()

                MsgBox(CONFIRM_DATA_ADD_OK)
                ' Clicking the refresh button of the Modeles_vehicules form reloads its list so
                ' the new row appears there.
                Modeles_vehicules.Button_refresh.PerformClick()
                ' The form closes only after a successful insert; on error it stays open with the
                ' inputs kept.
                Me.Close()

            Else
                MsgBox("Veuillez remplir les champs obligatoires (Marque, Modèle) pour continuer ")
            End If
        Catch ex As Exception
            MsgBox(ERROR_DATA_ADD_KO & vbCrLf & ex.Message)
        Finally

        End Try
    End Sub

    Private Sub Button_update_Click(sender As Object, e As EventArgs) Handles Button_update.Click
        Try
            ' Answering No skips the update, but the form still closes after the Try block.
            If MsgBox("Etes-vous sur de vouloir modifier cet enregistrement ? ", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                Dim query As String = "UPDATE [modeles_vhl] SET [Marque] = @Marque, [Modele] = @Modele, [Année de production] = @Datestart, [Fin de production] = @Dateend WHERE id = @id"

                test_con()
                con.Open()

                Dim cmd As OleDbCommand = New OleDbCommand(query, con)

                cmd.Parameters.AddWithValue("@Marque", TextBox_marque.Text)
                cmd.Parameters.AddWithValue("@Modele", TextBox_modele.Text)
                cmd.Parameters.AddWithValue("@Datestart", TextBox_datestart.Text)
                cmd.Parameters.AddWithValue("@Dateend", TextBox_dateend.Text)
                ' Being the fifth parameter, this value fills the WHERE id placeholder, since
                ' binding is positional.
                cmd.Parameters.AddWithValue("@i", TextBox_id.Text)

                cmd.ExecuteNonQuery()

                con.Close()
                MsgBox(UPDATE_SUCCESS)
                Modeles_vehicules.Button_refresh.PerformClick()
            End If

        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        Finally
            ' Closing here covers the case where ExecuteNonQuery throws while con is open; closing
            ' an already closed connection has no effect.
            con.Close()
        End Try
        Me.Close()
    End Sub

    Private Sub Button_supprimer_Click(sender As Object, e As EventArgs) Handles Button_supprimer.Click

        Try
            If MsgBox("Etes-vous sur de vouloir supprimer cet enregistrement ? ", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                test_con()
                con.Open()
                Dim query As String = "DELETE FROM [modeles_vhl] WHERE id = @id"

                Using cmd As New OleDbCommand(query, con)
                    ' Integer.Parse throws on an empty or non-numeric id, and the Catch shows only
                    ' that message.
                    cmd.Parameters.AddWithValue("@id", Integer.Parse(TextBox_id.Text))
                    cmd.ExecuteNonQuery()
                    con.Close()
                End Using

                MsgBox(DELETE_SUCCESS)
                Modeles_vehicules.Button_refresh.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try
        ' The form closes whether the deletion was confirmed, declined or failed.
        Me.Close()

    End Sub

    Private Sub Button_supprimer_Click_1(sender As Object, e As EventArgs)

    End Sub
End Class
