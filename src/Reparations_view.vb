''' <summary>
''' When the form loads, it fetches the [activites] row whose ID equals My.Settings.id_recherche and
''' shows it in the grid, reporting any error in a message box.
''' </summary>
Public Class Reparations_view

   
    Private Sub Reparations_view_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Affiche la réparation choisie par double-clic dans la liste des réparations
        Try
            test_con()
            con.Open()
            Dim command As New OleDb.OleDbCommand("SELECT * FROM [activites] WHERE [ID] = ?", con)
            ' OleDb binds ? placeholders by position, so this single parameter fills the one
            ' placeholder.
            command.Parameters.AddWithValue("?", My.Settings.id_recherche)
            Dim table As New DataTable()
            Dim adapter As New OleDb.OleDbDataAdapter(command)
            ' With SELECT *, the table gets every column of the matched row, or no rows when the
            ' ID is absent.
            adapter.Fill(table)
            DataGridView_reparation.DataSource = table
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
