' Builds a form that adds one row to Pieces_list, whose five text columns L1 to L5 form a
' hierarchy. On load, the L1 combo is filled with the distinct L1 values. Picking a value in each
' combo rebuilds the next combo from the rows that match it and copies the choice into the text
' box of the same level, so the user drills down from L1 to L5. Button_add then inserts the five
' text boxes and refreshes the grid on Pieces_gestion. Every handler opens and closes the shared
' connection con after calling test_con.
Imports System.Data.OleDb

Public Class piece_add
    ''' <summary>
    ''' Any error while loading the combo is shown in a message box, so the form still opens, with
    ''' an empty or partial L1 list.
    ''' </summary>
    Private Sub piece_add_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Charge la combobox de filtre L1
            Remplircombobox_filtre1()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the text boxes are read here, so values typed by hand are saved the same way as values
    ''' picked in the combos.
    ''' </summary>
    Private Sub Button_add_Click(sender As Object, e As EventArgs) Handles Button_add.Click
        Try
            ' Vérifie qu'au moins un items est indiqué pour L1, L2 et L3 avant d'ajouter une pièce
            If TextBox_L1.Text <> "" And TextBox_L2.Text <> "" And TextBox_L3.Text <> "" Then

                Call test_con()
                con.Open()
                ' OLE DB binds parameters by position, not by name, so the AddWithValue calls
                ' below must stay in the same order as the placeholders.
                Dim query As String = "INSERT INTO Pieces_list ([L1], [L2], [L3], [L4], [L5]) VALUES (@L1, @L2, @L3, @L4, @L5)"
                Using cmd As New OleDb.OleDbCommand(query, con)
                    cmd.Parameters.AddWithValue("@L1", TextBox_L1.Text)
                    cmd.Parameters.AddWithValue("@L2", TextBox_L2.Text)
                    cmd.Parameters.AddWithValue("@L3", TextBox_L3.Text)
                    cmd.Parameters.AddWithValue("@L4", TextBox_L4.Text)
                    cmd.Parameters.AddWithValue("@L5", TextBox_L5.Text)
                    cmd.ExecuteNonQuery()
                    MessageBox.Show(CONFIRM_DATA_ADD_OK)
                End Using
                con.Close()

                ' Refresh la dataGridView, puis affiche le nouvel enregistrement réalisé
                Pieces_gestion.Button_refresh.PerformClick()
                Me.Close()
            Else
                MsgBox("Veuillez indiquer au moins un items pour L1, L2 et L3 pour ajouter une nouvelle pièce.")
            End If
        Catch ex As Exception
                MessageBox.Show(ERROR_DATA_ADD_KO & vbCrLf & ex.Message)
            Finally
            End Try
    End Sub

    Private Sub RemplirComboBox(cb As ComboBox, colonne As String, valeur As String)
        ' Cette commande vide la comboBox afin d'éviter de charger 2x une même ligne
        cb.Items.Clear()

        Dim sqlCmd As New OleDbCommand("SELECT DISTINCT " & colonne & " FROM pieces_list " & " WHERE " & colonne & " LIKE @valeur", con)
        sqlCmd.Parameters.AddWithValue("@valeur", valeur & "%")
            con.Open()
            Dim reader As OleDbDataReader = sqlCmd.ExecuteReader()

            While reader.Read()
                cb.Items.Add(reader(0).ToString())
            End While
        con.Close()
    End Sub

    ''' <summary>
    ''' Reads the L1 column of every row and keeps each value once, in the order the rows come back.
    ''' </summary>
    Private Sub Remplircombobox_filtre1()
        ' extrait la table Pieces_list dans un datatable
        Call test_con()
        con.Open()
        Dim command = New OleDbCommand("SELECT [L1] FROM [Pieces_list]", con)
        Dim adapter = New OleDbDataAdapter(command)
        Dim table = New DataTable
        adapter.Fill(table)

        ' Charge les données uniques de la L-1 dans ComboBox_filtre_1, puis trie les choix par ordre alphabétique
        Dim uniqueValues() As String = table.AsEnumerable() _
            .Select(Function(row) row.Field(Of String)("L1")) _
            .Distinct() _
            .ToArray()
        ' The blank entry at index 0 lets the user clear the choice. Selecting it copies an empty
        ' string into TextBox_L1, which makes Button_add refuse to save.
        ComboBox_filtre_L1.Items.Insert(0, "")
        ComboBox_filtre_L1.Items.AddRange(uniqueValues)
        con.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds only the L2 combo from the rows whose L1 equals the selection. The L3 to L5 combos
    ''' and text boxes keep their earlier contents until their own parent combo changes.
    ''' </summary>
    Private Sub ComboBox_filtre_L1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_filtre_L1.SelectedIndexChanged
        Dim selectedValue As String = ComboBox_filtre_L1.SelectedItem.ToString

        Call test_con()
        con.Open()
        Dim command = New OleDbCommand("SELECT L2 FROM Pieces_list WHERE L1 = @L1", con)
        command.Parameters.AddWithValue("@L1", selectedValue)
        Dim adapter = New OleDbDataAdapter(command)
        Dim table = New DataTable
        adapter.Fill(table)

        ' Null and empty L2 values are dropped, and each value is kept once. For example, rows
        ' with L2 values "A", "", null and "A" give the single option "A", listed after the blank
        ' entry.
        Dim uniqueValues() As String = table.AsEnumerable().Where(Function(row) Not IsDBNull(row("L2")) AndAlso Not String.IsNullOrEmpty(row.Field(Of String)("L2"))).Select(Function(row) row.Field(Of String)("L2")).Distinct().ToArray()
        ComboBox_filtre_L2.Items.Clear()
        ComboBox_filtre_L2.Items.Insert(0, "")
        ComboBox_filtre_L2.Items.AddRange(uniqueValues)

        ' The text box is filled only after the next level is loaded, so a query error leaves the
        ' earlier L1 text in place.
        TextBox_L1.Text = ComboBox_filtre_L1.SelectedItem.ToString
        con.Close()
    End Sub

    ''' <summary>
    ''' L5 is the last level, so picking it only fills its text box.
    ''' </summary>
    Private Sub ComboBox_filtre_L5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_filtre_L5.SelectedIndexChanged
        TextBox_L5.Text = ComboBox_filtre_L5.SelectedItem.ToString
    End Sub

    ''' <summary>
    ''' Closes the form without writing anything.
    ''' </summary>
    Private Sub Button_annuler_Click(sender As Object, e As EventArgs) Handles Button_annuler.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The L3 options are filtered on L2 alone, not on L1. If two L1 branches share an L2 value,
    ''' the L3 options of both branches appear.
    ''' </summary>
    Private Sub ComboBox_filtre_L2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_filtre_L2.SelectedIndexChanged
        Dim selectedValue As String = ComboBox_filtre_L2.SelectedItem.ToString

        Call test_con()
        con.Open()
        Dim command = New OleDbCommand("SELECT L3 FROM Pieces_list WHERE L2 = @L2", con)
        command.Parameters.AddWithValue("@L2", selectedValue)
        Dim adapter = New OleDbDataAdapter(command)
        Dim table = New DataTable
        adapter.Fill(table)

        Dim uniqueValues() As String = table.AsEnumerable().Where(Function(row) Not IsDBNull(row("L3")) AndAlso Not String.IsNullOrEmpty(row.Field(Of String)("L3"))).Select(Function(row) row.Field(Of String)("L3")).Distinct().ToArray()
        ComboBox_filtre_L3.Items.Clear()
        ComboBox_filtre_L3.Items.Insert(0, "")
        ComboBox_filtre_L3.Items.AddRange(uniqueValues)

        TextBox_L2.Text = ComboBox_filtre_L2.SelectedItem.ToString
        con.Close()
    End Sub

    ''' <summary>
    ''' Same pattern one level down: the L4 options come from the rows whose L3 equals the
    ''' selection, without checking L1 or L2.
    ''' </summary>
    Private Sub ComboBox_filtre_L3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_filtre_L3.SelectedIndexChanged
        Dim selectedValue As String = ComboBox_filtre_L3.SelectedItem.ToString

        Call test_con()
        con.Open()
        Dim command = New OleDbCommand("SELECT L4 FROM Pieces_list WHERE L3 = @L3", con)
        command.Parameters.AddWithValue("@L3", selectedValue)
        Dim adapter = New OleDbDataAdapter(command)
        Dim table = New DataTable
        adapter.Fill(table)

        Dim uniqueValues() As String = table.AsEnumerable().Where(Function(row) Not IsDBNull(row("L4")) AndAlso Not String.IsNullOrEmpty(row.Field(Of String)("L4"))).Select(Function(row) row.Field(Of String)("L4")).Distinct().ToArray()
        ComboBox_filtre_L4.Items.Clear()
        ComboBox_filtre_L4.Items.Insert(0, "")
        ComboBox_filtre_L4.Items.AddRange(uniqueValues)

        TextBox_L3.Text = ComboBox_filtre_L3.SelectedItem.ToString
        con.Close()
    End Sub

    ''' <summary>
    ''' Last step of the cascade: it fills the L5 combo from the rows whose L4 equals the selection,
    ''' then copies the L4 choice into TextBox_L4.
    ''' </summary>
    Private Sub ComboBox_filtre_L4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_filtre_L4.SelectedIndexChanged
        Dim selectedValue As String = ComboBox_filtre_L4.SelectedItem.ToString

        Call test_con()
        con.Open()
        Dim command = New OleDbCommand("SELECT L5 FROM Pieces_list WHERE L4 = @L4", con)
        command.Parameters.AddWithValue("@L4", selectedValue)
        Dim adapter = New OleDbDataAdapter(command)
        Dim table = New DataTable
        adapter.Fill(table)

        Dim uniqueValues() As String = table.AsEnumerable().Where(Function(row) Not IsDBNull(row("L5")) AndAlso Not String.IsNullOrEmpty(row.Field(Of String)("L5"))).Select(Function(row) row.Field(Of String)("L5")).Distinct().ToArray()
        ComboBox_filtre_L5.Items.Clear()
        ComboBox_filtre_L5.Items.Insert(0, "")
        ComboBox_filtre_L5.Items.AddRange(uniqueValues)

        TextBox_L4.Text = ComboBox_filtre_L4.SelectedItem.ToString
        con.Close()
    End Sub

End Class
