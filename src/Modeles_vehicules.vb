Imports System.Data.OleDb
Imports System.ComponentModel

Public Class Modeles_vehicules

    ' Add_piece box apparition window
    Private Sub Button_piece_add_Click(sender As Object, e As EventArgs) Handles Button_piece_add.Click
        Modeles_vehicules_setting.MdiParent = Defaut_form
        Modeles_vehicules_setting.Show()
        affichage_bouttons_add()
    End Sub

    'Affichage des boutons add et update selon le click
    Private Sub affichage_bouttons_add()
        Modeles_vehicules_setting.Button_update.Visible = False
        Modeles_vehicules_setting.Button_supprimer.Visible = False
        Modeles_vehicules_setting.Button_ajouter.Visible = True
        Modeles_vehicules_setting.ComboBox_marque.Visible = True
        Modeles_vehicules_setting.Label_id.Visible = False
        Modeles_vehicules_setting.TextBox_id.Visible = False
    End Sub

    'Charge le formulaire avec accès limités si besoin
    Private Sub Modeles_vehicules_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Menu_access.AccessMenu()
        remplirdatagridview()
        filtre_marques()
    End Sub

    'Button refresh
    Private Sub Button_refresh_Click(sender As Object, e As EventArgs) Handles Button_refresh.Click
        remplirdatagridview()
        filtre_marques()
    End Sub

    ' Fonction pour remplir la datagrid view
    Private Sub remplirdatagridview()

        Try
            test_con()
            con.Open()
            Dim dbCom As OleDbCommand
            Dim myAdapter As OleDbDataAdapter
            Dim dbt As DataTable
            ' The double-click handler reads cells by the names ID, Marque, Modele, Année de
            ' production and Fin de production, so the table must keep these column names.
            dbCom = New OleDbCommand("SELECT * FROM [modeles_vhl]", con)
            myAdapter = New OleDbDataAdapter(dbCom)
            dbt = New DataTable
            myAdapter.Fill(dbt)
            ' Binding a new DataTable also replaces its DefaultView, so any brand filter set
            ' earlier no longer applies after a refresh.
            DataGridView_modeles_vhl.DataSource = dbt
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'Trie:
        'Pour marque
        Dim marqueColumn As DataGridViewColumn = DataGridView_modeles_vhl.Columns("Marque")
        ' Sorting needs a grid column named Marque. It runs after the Try block, once the grid is
        ' bound; when the query failed there is no such column and nothing is sorted.
        If marqueColumn IsNot Nothing Then DataGridView_modeles_vhl.Sort(marqueColumn, ListSortDirection.Ascending)
    End Sub

    ' Filtre marques dans la liste
    Private Sub filtre_marques()
        Try
            test_con()
            con.Open()
            Dim query As String = "SELECT DISTINCT [Marque] FROM [modeles_vhl]"

            Using cmd As New OleDbCommand(query, con)
                Using reader As OleDbDataReader = cmd.ExecuteReader()
                    ' The list is rebuilt on each call, with the empty option at index 0 ahead of
                    ' the distinct brands.
                    ComboBox_filtre_marque.Items.Clear()

                    ' Ajouter une option vide
                    ComboBox_filtre_marque.Items.Add("")

                    While reader.Read()
                        ComboBox_filtre_marque.Items.Add(reader("marque").ToString())
                    End While
                    reader.Close()
                    con.Close()
                End Using
            End Using
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    ' Selection de la marque à afficher
    Private Sub ComboBox_filtre_marque_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_filtre_marque.SelectedIndexChanged
        Dim selectedMarque As String = ComboBox_filtre_marque.SelectedItem.ToString()

        ' Filtre les données du DataGridView en fonction de la marque sélectionnée
        Dim dataView As DataView = CType(DataGridView_modeles_vhl.DataSource, DataTable).DefaultView
        ' Single quotes are doubled so that a brand containing an apostrophe stays inside the
        ' RowFilter string literal instead of ending it. The empty option shows every brand again.
        dataView.RowFilter = If(selectedMarque = "", "", $"Marque = '{selectedMarque.Replace("'", "''")}'")
    End Sub

    ' Double clic pour ouvrir le modèle dans le formulaire de réglage
    Private Sub DataGridView_modeles_vhl_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView_modeles_vhl.CellMouseDoubleClick
        Try
            If e.RowIndex >= 0 Then
                ' A DBNull ID makes Convert.ToInt32 throw, and the Catch below reports it.
                Dim id As Integer = Convert.ToInt32(DataGridView_modeles_vhl.Rows(e.RowIndex).Cells("ID").Value)
                Dim marque As String = DataGridView_modeles_vhl.Rows(e.RowIndex).Cells("Marque").Value.ToString
                Dim modele As String = DataGridView_modeles_vhl.Rows(e.RowIndex).Cells("Modele").Value.ToString
                Dim date_start As String = DataGridView_modeles_vhl.Rows(e.RowIndex).Cells("Année de production").Value.ToString
                Dim date_end As String = DataGridView_modeles_vhl.Rows(e.RowIndex).Cells("Fin de production").Value.ToString
                ' Show comes before the text boxes are filled, so the form's Load runs first and
                ' the row values are set afterwards.
                Modeles_vehicules_setting.Show()
                Modeles_vehicules_setting.TextBox_id.Text = id
                Modeles_vehicules_setting.TextBox_marque.Text = marque
                Modeles_vehicules_setting.TextBox_modele.Text = modele
                Modeles_vehicules_setting.TextBox_datestart.Text = date_start
                Modeles_vehicules_setting.TextBox_dateend.Text = date_end

                ' Affichage des boutons d'update, une fois la ligne chargée
                affichage_bouttons_update()
            End If
        Catch ex As Exception
            MsgBox("Erreur: " & ex.Message)
        End Try
    End Sub

    ' Affichage des bouttons d'update
    Private Sub affichage_bouttons_update()
        Modeles_vehicules_setting.Button_ajouter.Visible = False
        Modeles_vehicules_setting.Button_update.Visible = True
        Modeles_vehicules_setting.Button_supprimer.Visible = True
        Modeles_vehicules_setting.ComboBox_marque.Visible = False
        Modeles_vehicules_setting.Label_id.Visible = False
        Modeles_vehicules_setting.TextBox_id.Visible = False
    End Sub
End Class
