Imports System.Data.OleDb
Public Class Pieces_gestion
    Private Sub Pieces_gestion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid must be filled first, because the filter handlers cast its DataSource to a
        ' DataTable.
        Remplirdatagridview()
        Remplircombobox_filtre1()
    End Sub

    ''' <summary>
    ''' Each call binds a new DataTable, so any RowFilter set through the combo boxes is dropped.
    ''' </summary>
    Private Sub Remplirdatagridview()
        'Fonction pour remplir le datagridview avec toutes les données de la table Pieces_list, on l'exécute lors du chargement de la page

        'Test de la connexion à la BD
        connexionstring.test_con()
        ' ouvrir la connexion
        connexionstring.con.Open()
        ' creer la commande et la connexion
        Dim command As New OleDbCommand("SELECT * FROM [Pieces_list]", connexionstring.con)
        ' creer a adapter
        Dim oleDA As New OleDbDataAdapter(command)
        ' creer la table 
        Dim table As New DataTable
        ' remplir de base de donnees dans la table
        oleDA.Fill(table)
        ' lier la table au datagriedview
        Me.DataGridView_pieces.DataSource = table
        ' fermer la connexion
        connexionstring.con.Close()
    End Sub

    ''' <summary>
    ''' Rows with a null L3 are skipped, and Distinct compares strings case-sensitively, so "Frein"
    ''' and "frein" both appear.
    ''' </summary>
    Private Sub Remplircombobox_filtre1()
        'Fonction pour remplir le premier combobox avec les valeurs distinctes de la colonne L3 de la table Pieces_list, on l'exécute lors du chargement de la page

        'Test de la connexion à la BD
        connexionstring.test_con()
        ' ouvrir la connexion
        connexionstring.con.Open()
        ' creer la commande et la connexion
        Dim command As New OleDbCommand("SELECT [L3] FROM [Pieces_list]", connexionstring.con)
        ' creer a adapter
        Dim oleDA As New OleDbDataAdapter(command)
        ' creer la table 
        Dim table As New DataTable
        ' remplir de base de donnees dans la table
        oleDA.Fill(table)

        ' Remplition du combobox 1 avec la colonne L3 de la table
        Dim uniqueValues() As String = table.AsEnumerable().Where(Function(Row) Not IsDBNull(Row("L3"))).Select(Function(Row) Row.Field(Of String)("L3")).Distinct.ToArray()
        ' AddRange appends to the items already there, so callers clear the list before refilling
        ' it.
        Me.ComboBox_filtre1.Items.AddRange(uniqueValues)

        ' fermer la connexion
        connexionstring.con.Close()
    End Sub

    ''' <summary>
    ''' The L4 choices come from DataTable.Select, which ignores DefaultView.RowFilter, so they
    ''' cover every row with this L3 and not only the rows now shown.
    ''' </summary>
    Private Sub ComboBox_filtre1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_filtre1.SelectedIndexChanged
        'Fonction pour remplir le deuxieme filtre en relations avec la premiere sélection, permet de n'afficher que les valeurs en relations avec la sélection du premier combobox
        Dim selected_filtre1 As String = Me.ComboBox_filtre1.SelectedItem.ToString
        ' Single quotes are doubled because the value sits inside a quoted filter expression, so
        ' "O'Neil" becomes "O''Neil".
        Dim filtre1_echappe As String = selected_filtre1.Replace("'", "''")

        'Sélection des lignes dont la colonne "L3" correspond à l'élément sélectionné dans le combobox 1
        Dim filteredRows() As DataRow = CType(Me.DataGridView_pieces.DataSource, DataTable).Select(String.Format("L3 = '{0}'", filtre1_echappe))

        'Filtre du datagrid et mise à jour de CType(Me.DataGridView_pieces.DataSource, DataTable) avec le filtre
        If Not String.IsNullOrEmpty(selected_filtre1) Then
            CType(Me.DataGridView_pieces.DataSource, DataTable).DefaultView.RowFilter = String.Format("L3 = '{0}'", filtre1_echappe)
        End If

        'Permet de réinitialiser le contenu du deuxieme combobox
        'Si la ligne contient une donnée dans "L4" on l'ajoute au combobox 2
        Dim uniqueValues() As String = filteredRows.Where(Function(r) Not IsDBNull(r("L4"))).Select(Function(r) r.Field(Of String)("L4")).Distinct.ToArray()
        ' Clearing first keeps L4 values from an earlier L3 choice out of the list.
        Me.ComboBox_filtre2.Items.Clear()
        Me.ComboBox_filtre2.Items.AddRange(uniqueValues)

    End Sub

    Private Sub ComboBox_filtre2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_filtre2.SelectedIndexChanged
        'Fonction pour remplir le datagridview en fonction des 2 filtres sélectionnés

        Dim selected_filtre2 As String = Me.ComboBox_filtre2.SelectedItem.ToString

        'Filtre du datagrid et mise à jour de Me.DataGridView_pieces.DataSource avec le filtre
        If Not String.IsNullOrEmpty(selected_filtre2) Then
            ' The L3 value chosen first stays in the filter, so the view matches on both values.
            CType(Me.DataGridView_pieces.DataSource, DataTable).DefaultView.RowFilter = String.Format("L3 = '{0}' AND L4 = '{1}'", Me.ComboBox_filtre1.Text.Replace("'", "''"), selected_filtre2.Replace("'", "''"))
        End If

    End Sub

    Private Sub Button_refresh_Click(sender As Object, e As EventArgs) Handles Button_refresh.Click
        ' Bouton pour relancer la fonction de chargement du datagrid (rafraichir la page)

        Remplirdatagridview()
        ' Without this clear, every refresh would add the L3 values again as duplicates.
        Me.ComboBox_filtre1.Items.Clear()
        Remplircombobox_filtre1()
        Defaut_form.Defaut_counter.Text = "Les données ont été mis à jour."
    End Sub

    Private Sub Button_piece_add_Click(sender As Object, e As EventArgs) Handles Button_piece_add.Click
        ' Affichage du formulaire vierge pour ajouter une nouvelle entrée

        piece_add.MdiParent = Defaut_form
        ' MdiParent is set before Show so the form opens inside the main window.
        piece_add.Show()
    End Sub

    Private Sub DataGridView_pieces_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_pieces.CellDoubleClick
        ' Affichage du formulaire de modification d'ajout et chargement des valeurs de la ligne sélectionnée


        ' On vérifie que l'on a bien cliqué sur une ligne avec un id attribué
        Try
            ' A header double-click gives a RowIndex of -1 and is ignored.
            If e.RowIndex >= 0 Then
                Dim ID As Integer = Convert.ToInt32(DataGridView_pieces.Rows(e.RowIndex).Cells("ID").Value)
                Dim L1 As String = DataGridView_pieces.Rows(e.RowIndex).Cells("L1").Value.ToString()
                Dim L2 As String = DataGridView_pieces.Rows(e.RowIndex).Cells("L2").Value.ToString()
                Dim L3 As String = DataGridView_pieces.Rows(e.RowIndex).Cells("L3").Value.ToString()
                Dim L4 As String = DataGridView_pieces.Rows(e.RowIndex).Cells("L4").Value.ToString()
                Dim L5 As String = DataGridView_pieces.Rows(e.RowIndex).Cells("L5").Value.ToString()

                piece_modification.Show()
                piece_modification.TextBox_id.Text = ID
                piece_modification.TextBox_L1.Text = L1
                piece_modification.TextBox_L2.Text = L2
                piece_modification.TextBox_L3.Text = L3
                piece_modification.TextBox_L4.Text = L4
                piece_modification.TextBox_L5.Text = L5

            End If
        Catch ex As Exception

            ' A cell with no value, as in the grid's blank new row, fails on ToString and is
            ' reported here.
            MsgBox("Erreur: " & ex.Message)

        End Try

    End Sub
End Class
