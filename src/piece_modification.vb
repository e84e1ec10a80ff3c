' A form that updates or deletes one Pieces_list row, chosen by the id typed in TextBox_id, after
' a Yes/No confirmation. Each action calls test_con, opens the shared con, runs one parameterized
' command, closes con, and asks the Pieces_gestion form to reload by clicking its refresh button
' in code. The form then closes whether the user confirmed, declined or hit an error.
Imports System.Data.OleDb

Public Class piece_modification

    Private Sub Button_modifier_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_modifier.Click
        Try
            If MsgBox("Etes-vous sur de vouloir modifier cet enregistrement ? ", MsgBoxStyle.YesNo) = vbYes Then
                'requete mise a jour 
                Dim query As String = "UPDATE [Pieces_list] SET [L1] = @L1, [L2] = @L2, [L3] = @L3, [L4] = @L4, [L5] = @L5 WHERE id = @id"
                'teste de la connection
                test_con()
                con.Open()
                Dim command As OleDbCommand = New OleDbCommand(query, con)
                ' OleDb binds parameters by position rather than by name, so these calls must stay
                ' in the same order as the placeholders: L1 to L5 first, then id last for the
                ' WHERE clause.
                command.Parameters.AddWithValue("@L1", TextBox_L1.Text)
                command.Parameters.AddWithValue("@L2", TextBox_L2.Text)
                command.Parameters.AddWithValue("@L3", TextBox_L3.Text)
                command.Parameters.AddWithValue("@L4", TextBox_L4.Text)
                command.Parameters.AddWithValue("@L5", TextBox_L5.Text)
                command.Parameters.AddWithValue("@id", TextBox_id.Text)
                command.ExecuteNonQuery()
                con.Close()
                ' The list is refreshed only after a confirmed update, not when the user answers
                ' No.
                Pieces_gestion.Button_refresh.PerformClick()
            End If
        Catch ex As Exception 'affichage des exeptions lors des erreurs via ex
            MsgBox("Erreur :" & ex.Message)
        End Try
        Me.Close()
    End Sub

    Private Sub Button_supprimer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_supprimer.Click
        Try
            If MsgBox("Etes-vous sûr de vouloir supprimer l'enregistrement sélectionné ? ", MsgBoxStyle.YesNo) = vbYes Then
                Dim query As String = "DELETE FROM [Pieces_list] WHERE id = @id"
                'teste de la connection
                test_con()
                con.Open()
                Dim command As OleDbCommand = New OleDbCommand(query, con)
                command.Parameters.AddWithValue("@id", TextBox_id.Text)
                command.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception 'affichage des exeptions lors des erreurs via ex
            MsgBox("Erreur: " & ex.Message)
        End Try
        ' Unlike the update, this refresh runs even when the user answered No or an error was
        ' shown.
        Pieces_gestion.Button_refresh.PerformClick()
        Me.Close()
    End Sub

    Private Sub Button_annuler_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Button_annuler_Click_1(sender As Object, e As EventArgs) Handles Button_annuler.Click
        Me.Close()
    End Sub

End Class
