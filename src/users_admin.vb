Imports System.Data.OleDb
''' <summary>
''' Lets a user's record be picked by full name, shown in the form's fields, edited and written
''' back. Load fills the name list from the distinct nom_prenom values. Choosing a name queries
''' users and copies the row's columns into the boxes by position. Editing Nom or Prénom rebuilds
''' nom_prenom. Valider updates the row by id inside a transaction and closes the form on success.
''' Each handler opens con itself and closes it before returning, so con must be closed when any
''' handler starts.
''' </summary>
Public Class users_admin

    Private Sub users_admin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '=============================================================== gestion de theme color ================================================

        Panel_top.BackColor = My.Settings.theme_color

        '======rempli les infos du User controll ======================================================================================================================
        con.Open()
        ' Open sits outside the Try, so a failed Open leaves nothing to close; after it, Finally
        ' always closes con for the next handler.
        Try
            Dim query As String = "SELECT DISTINCT [nom_prenom] FROM [users]"
            Using cmd As New OleDbCommand(query, con)
                Using dr As OleDbDataReader = cmd.ExecuteReader()
                    ComboBox_recherche_user.Items.Clear()

                    ' DISTINCT lists two users with the same nom_prenom only once.
                    While dr.Read()
                        ComboBox_recherche_user.Items.Add(dr("nom_prenom").ToString())
                    End While
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub ComboBox_recherche_user_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_recherche_user.SelectedIndexChanged
        Try
            con.Open()
            Dim cmd As OleDbCommand
            Dim adapter As OleDbDataAdapter
            Dim table As DataTable
            Dim read As OleDbDataReader
            Dim query As String
            '=================================== recherche par nom ou prenom ==============================================================================
            query = "SELECT * FROM [users] WHERE [nom_prenom] LIKE @recherche"
            cmd = New OleDbCommand(query, con)
            ' The whole name picked in the list, so a name held inside another one finds only its
            ' own user.
            cmd.Parameters.AddWithValue("@recherche", ComboBox_recherche_user.Text)
            adapter = New OleDbDataAdapter
            table = New DataTable
            adapter.SelectCommand = cmd
            table.Clear()
            adapter.Fill(table)
            read = cmd.ExecuteReader
            While (read.Read)

                ' Columns are read by position, so the users table must keep the order id, Nom,
                ' Prénom, nom_prenom, login, mdp, role. If several rows match, the last one read
                ' stays in the boxes.
                TextBox_id.Text = read(0).ToString()
                TextBox_Nom.Text = read(1).ToString()
                TextBox_Prénom.Text = read(2).ToString()
                ' Setting Nom and Prénom above fires nomprenomconcatener, so this line puts back
                ' the stored value over the rebuilt one.
                TextBox_nom_prenom.Text = read(3).ToString()
                TextBox_login.Text = read(4).ToString()
                TextBox_mdp.Text = read(5).ToString()
                ComboBox_role.Text = read(6).ToString()

            End While
            read.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs on every change to either name box; Nom "Dupont" and Prénom "Jean" give "Dupont,Jean",
    ''' with no space.
    ''' </summary>
    Sub nomprenomconcatener()
        TextBox_nom_prenom.Text = TextBox_Nom.Text + "," + TextBox_Prénom.Text
    End Sub
    Private Sub TextBox_Prénom_TextChanged(sender As Object, e As EventArgs) Handles TextBox_Prénom.TextChanged
        nomprenomconcatener()
    End Sub

    Private Sub CheckBox_mdp_visible_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_mdp_visible.CheckedChanged
        If CheckBox_mdp_visible.Checked Then
            ' ChrW(0) turns masking off so the password shows as typed.
            TextBox_mdp.PasswordChar = ChrW(0)
        Else
            TextBox_mdp.PasswordChar = "*"c
        End If
    End Sub

    Private Sub Button_valider_Click(sender As Object, e As EventArgs) Handles Button_valider.Click
        Dim trans As OleDbTransaction = Nothing
        con.Open()
        trans = con.BeginTransaction()

        Try
            Dim resultatid As Integer
            ' An empty or non-numeric id throws here and goes to the Catch, which rolls back.
            resultatid = Convert.ToInt32(TextBox_id.Text)
            If IsNumeric(resultatid) = True Then

                Dim update_query As String = "UPDATE [users] SET [Nom]= @Nom, [Prénom]= @Prénom, [nom_prenom]= @nom_prenom, [login]= @login, [mdp]= @mdp, [role]= @role " _
                    & "WHERE [id]= @id "

                ' OleDb binds parameters by position, not by name, so the Add calls below must
                ' follow the placeholder order in the query, with @id last.
                Dim cmdupdate As New OleDb.OleDbCommand(update_query, con, trans)

                cmdupdate.Parameters.AddWithValue("@Nom", TextBox_Nom.Text)
                cmdupdate.Parameters.AddWithValue("@Prénom", TextBox_Prénom.Text)
                cmdupdate.Parameters.AddWithValue("@nom_prenom", TextBox_nom_prenom.Text)
                cmdupdate.Parameters.AddWithValue("@login", TextBox_login.Text)
                cmdupdate.Parameters.AddWithValue("@mdp", TextBox_mdp.Text)
                cmdupdate.Parameters.AddWithValue("@role", ComboBox_role.Text)

                cmdupdate.Parameters.AddWithValue("@id", resultatid)

                cmdupdate.ExecuteNonQuery()

                trans.Commit()

                MsgBox("L'enregistrement a été mis à jour avec succès!", vbInformation)
            Else
                MsgBox("Veuillez entrer un ID valide.", vbExclamation)
            End If
        Catch ex As Exception
            ' Exit Sub skips Me.Close, while Finally still closes con.
            trans.Rollback()
            MessageBox.Show("Error updating record: " & ex.Message)
            ' The form stays open with what was typed.
            Exit Sub
        Finally
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        End Try

        ' Reached only when no exception was raised.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without writing anything.
    ''' </summary>
    Private Sub Button_Annuler_Click(sender As Object, e As EventArgs) Handles Button_Annuler.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same rebuild as for Prénom, so either name box keeps nom_prenom current.
    ''' </summary>
    Private Sub TextBox_Nom_TextChanged(sender As Object, e As EventArgs) Handles TextBox_Nom.TextChanged
        nomprenomconcatener()
    End Sub
End Class
