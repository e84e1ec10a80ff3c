' Shows rows of the [activites] table in a grid. The rows are filtered either by an entry date on
' or after the picker's day or by a plate substring, and each query replaces the grid's contents
' with that one filter alone. Every load or filter change opens the shared con connection, fills a
' table, rebinds the grid and writes a row count to Defaut_form's status label. Double-clicking a
' row stores its ID in settings and reopens Reparations_view as an MDI child.
Imports System.Data.OleDb

Public Class Reparation_admin
    Private Sub choisirfiltre()
    End Sub
    Private Sub Reparation_admin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LayoutMdi(MdiLayout.TileHorizontal)
        Panel_top.BackColor = My.Settings.theme_color
        Label_formname.Text = Me.Text

        ' Moves the picker by date_period months from now, so a setting of -1 starts one month
        ' back; changing Value can also raise filtre_date_ValueChanged, which runs the same query.
        filtre_date.Value = Date.Now.AddMonths(My.Settings.date_period)

        Try
            con.Open()

            Dim command = New OleDbCommand("select * from [activites] where [Date d'entrée] >= ?", con)
            ' OleDb binds ? parameters by position, and .Date drops the time so records from the
            ' whole chosen day qualify.
            command.Parameters.Add("?", OleDbType.Date).Value = filtre_date.Value.Date
            da.SelectCommand = command
            dt = New DataTable()
            da.Fill(dt)
            ' Unbinding first makes the grid drop the old table before the new one is attached.
            DataGridView_repar_admin.DataSource = Nothing
            DataGridView_repar_admin.DataSource = dt
            con.Close()
            Dim i As Integer = 0
            ' Counts rows whose second cell is set and not the integer 0; a placeholder new row
            ' has Nothing there and is skipped, while a DBNull cell is counted.
            For Each row As DataGridViewRow In DataGridView_repar_admin.Rows
                If (row.Cells(1).Value IsNot Nothing AndAlso (Not row.Cells(1).Value.Equals(0))) Then
                    i += 1
                End If
            Next

            Defaut_form.Defaut_counter.Text = i.ToString() + " enregistrement(s) trouvée(s)"
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub


    Private Sub Reparation_admin_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub filtre_date_ValueChanged(sender As Object, e As EventArgs) Handles filtre_date.ValueChanged

        Try
            con.Open()
            Dim command = New OleDbCommand("Select * from [activites] where [Date d'entrée] >= ? ", con)
            command.Parameters.Add("?", OleDbType.Date).Value = filtre_date.Value.Date
            ' Uses a fresh adapter and table here, whereas the Load handler reuses the shared da
            ' and dt.
            Dim adapter As New OleDbDataAdapter
            Dim table As New DataTable()
            adapter.SelectCommand = command
            table.Clear()
            adapter.Fill(table)
            DataGridView_repar_admin.DataSource = Nothing
            DataGridView_repar_admin.DataSource = table
            con.Close()

            Dim i As Integer = 0
            For Each row As DataGridViewRow In DataGridView_repar_admin.Rows
                If (row.Cells(1).Value IsNot Nothing AndAlso (Not row.Cells(1).Value.Equals(0))) Then
                    i += 1
                End If
            Next

            Defaut_form.Defaut_counter.Text = i.ToString() + " enregistrement(s) trouvée(s)"
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub Button_refresh_immat_Click(sender As Object, e As EventArgs) Handles Button_refresh_immat.Click
        Try
            ' With the box emptied the pattern becomes "%%", which matches every row whose
            ' Immatriculation is not null.
            filtre_immat.ResetText()
            filtre_immat_TextChanged(filtre_immat, EventArgs.Empty)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button_refresh_dateentree_Click(sender As Object, e As EventArgs) Handles Button_refresh_date.Click
        ' Assigning today fires filtre_date_ValueChanged, so the grid reloads with records entered
        ' today or later.
        filtre_date.Value = Now.Date
    End Sub

    Private Sub DataGridView_repar_admin_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_repar_admin.CellDoubleClick
        'Load de la réparation selectionnée

        Try
            ' Header clicks report RowIndex -1 and are ignored.
            If e.RowIndex >= 0 Then
                ' The ID column is read by name, and a DBNull value makes Convert.ToInt32 throw
                ' into the Catch below.
                Dim index As Integer = Convert.ToInt32(DataGridView_repar_admin.Rows(e.RowIndex).Cells("ID").Value)
                My.Settings.id_recherche = index

                ' An open details window is closed first, so a fresh one loads this repair.
                Reparations_view.Close()
                Reparations_view.MdiParent = Defaut_form
                Reparations_view.Show()
                Defaut_form.Defaut_counter.Text = " Sélection de enregistrement avec l'ID " & index
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub filtre_immat_TextChanged(sender As Object, e As EventArgs) Handles filtre_immat.TextChanged
        Try
            con.Open()
            Dim command = New OleDbCommand("select * from [activites] where [Immatriculation] like ?", con)
            ' The wildcards make "AB" search as "%AB%", matching any plate containing AB, and the
            ' typed text is passed as a parameter rather than spliced into the SQL.
            command.Parameters.AddWithValue("?", "%" & filtre_immat.Text & "%")
            Dim adapter As New OleDbDataAdapter
            Dim table As New DataTable()
            adapter.SelectCommand = command
            table.Clear()
            adapter.Fill(table)
            DataGridView_repar_admin.DataSource = Nothing
            DataGridView_repar_admin.DataSource = table
            con.Close()

            Dim i As Integer = 0
            For Each row As DataGridViewRow In DataGridView_repar_admin.Rows
                If (row.Cells(1).Value IsNot Nothing AndAlso (Not row.Cells(1).Value.Equals(0))) Then
                    i += 1
                End If
            Next

            Defaut_form.Defaut_counter.Text = i.ToString() + " enregistrement(s) trouvée(s)"
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub
End Class
