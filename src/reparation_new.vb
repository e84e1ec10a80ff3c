' Records a new repair (an activity) and its parts, then inserts the activity row when the user
' confirms. On load the form takes the next activity ID from MAX(ID) in activites, deletes any
' part rows already stored under that ID, and fills the lookup combo boxes, the parts grid and the
' totals. Parts are not held in memory: each one is inserted into Pieces_activite at once under
' ID_facture, and the grid and the parts sum are then read back from the database. Money fields
' feed a chain in which totalsomme and then resteprix run, each ending with prixttc, so the
' displayed HT and TTC values always come from the latest text. Every query method opens and
' closes the shared connection con itself, so each call expects con to be closed when it starts.
Imports System.Data.OleDb

Public Class reparation_new

    ''' <summary>
    ''' Index of the tab chosen with Suivant and Précédent, kept between 0 and TabCount - 1 by those
    ''' buttons. Only the two buttons change it, so a tab picked by clicking its header leaves it as
    ''' it was, and the next Suivant steps on from the stored index.
    ''' </summary>
    Private ongletActuel As Integer = 0

    'masque saisie des prix en euros (symbole appliqué à la fin en styles :#€ OU au début $#)
    Dim mask As String = "###,00"
    Dim somme As Decimal = 0

    ''' <summary>
    ''' Order matters here. maxid sets TextBox_id_facture, the parts left under that ID are removed,
    ''' RemplirDataGridView_list_pieces filters the parts by that ID, CalculerSommePrixPieces reads
    ''' the filled grid, and totalsomme reads the parts sum it writes.
    ''' </summary>
    Private Sub reparation_new_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        maxid()
        ' Part rows already stored under this not yet saved ID were left by a repair that was never
        ' saved (Annuler, or the window closed), so they are removed before the parts are shown.
        Try
            test_con()
            con.Open()
            Using cmd As New OleDbCommand("DELETE FROM [Pieces_activite] WHERE [ID_facture] = @ID_facture", con)
                ' OleDb binds parameters by position, not by name, so the name @ID_facture only
                ' has to line up with the single placeholder in this query.
                cmd.Parameters.AddWithValue("@ID_facture", TextBox_id_facture.Text)
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        Finally
            ' Finally closes con whether or not the delete failed, so the fill methods that follow
            ' can open it again.
            con.Close()
        End Try
        ' The plate number is copied from a label on Defaut_form, so the repair starts with the
        ' vehicle chosen there.
        TextBox_immatriculation.Text = Defaut_form.Label_searchimmat_concatener.Text
        RemplirComboBoxMarque()
        comboboxnaturetravaux()
        comboboxtechname()
        comboboxmethode_paiement()
        RemplirDataGridView_list_pieces()
        RemplircomboboxFournisseur()
        RemplirComboBoxPieceL3()
        CalculerSommePrixPieces()
        totalsomme()
        ' ToShortDateString drops the time, and the string converts back to a Date at midnight of
        ' today, parsed by the current culture.
        DateTimePicker_date_cheque.Value = Now.ToShortDateString
        DateTimePicker_datein.Value = Now.ToShortDateString
        DateTimePicker_dateout.Value = Now.ToShortDateString
    End Sub

    'Si on est sur le dernier onglet, afficher un bouton enregistrer, sinon le cacher

    Private Sub TabControl_new_piece_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl_new_piece.SelectedIndexChanged
        ' Only the last tab shows Valider and PDF. With 4 tabs, index 3 shows them and indexes 0
        ' to 2 hide them.
        If TabControl_new_piece.SelectedIndex = TabControl_new_piece.TabCount - 1 Then
            Button_valider.Visible = True
            Button_pdf.Visible = True
        Else
            Button_valider.Visible = False
            Button_pdf.Visible = False
        End If
    End Sub

    'calcul sur le dernier onglet
    Private Sub TabPage_Activite_facturation_ContextMenuStripChanged(sender As Object, e As EventArgs) Handles TabPage_Activite_facturation.ContextMenuStripChanged
        ' totalsomme runs first because resteprix reads TextBox_total_ttc, which totalsomme
        ' writes.
        totalsomme()
        resteprix()
    End Sub

    'compter le nb de ligne dans le datagridview
    Private Sub nb_pieces()
        ' The placeholder row a grid shows for user entry is not counted. Three stored parts plus
        ' that empty row give 3.
        Dim nb_item As Integer = DataGridView_list_pieces.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow).Count()
        TextBox_nb_pieces_facture.Text = nb_item.ToString
    End Sub

    'procaine id
    Private Sub maxid()
        Try
            ' Any text left in the brand box is cleared before the ID is read.
            ComboBox_Marque_vhl.ResetText()
            ' MAX(ID) returns one value, which is DBNull when activites has no rows.
            Dim query As String = "SELECT MAX(ID) FROM activites"
            test_con()
            con.Open()
            Using cmd As New OleDbCommand(query, con)
                Dim result As Object = cmd.ExecuteScalar()

                ' The next ID is one above the current maximum: with MAX(ID) = 41, both TextBox_id
                ' and TextBox_id_facture get 42. The ID only becomes taken when EnregistrerDonnees
                ' inserts the activity row.
                If Not IsDBNull(result) AndAlso IsNumeric(result) Then
                    Dim newId As Integer = CInt(result) + 1
                    TextBox_id.Text = newId.ToString
                    TextBox_id_facture.Text = TextBox_id.Text
                Else
                    ' An empty table starts numbering at the text "000001", which is stored as
                    ' typed in TextBox_id.
                    TextBox_id.Text = "000001"
                    TextBox_id_facture.Text = TextBox_id.Text
                End If

            End Using
            con.Close()
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    Private Sub RemplirComboBoxMarque()
        Try
            ' DISTINCT gives each brand once, however many models it has in modeles_vhl.
            Dim query As String = "SELECT DISTINCT [marque] FROM [modeles_vhl]"
            test_con()
            con.Open()
            Using cmd As New OleDbCommand(query, con)
                Using reader As OleDbDataReader = cmd.ExecuteReader()
                    ComboBox_Marque_vhl.Items.Clear() 'vider le cb avant de le remplir
                    ' The blank first item lets the user return to no brand. Choosing it still
                    ' fills the model list with rows whose marque is empty.
                    ComboBox_Marque_vhl.Items.Add("")
                    While reader.Read()
                        ComboBox_Marque_vhl.Items.Add(reader("marque").ToString())
                    End While
                    reader.Close()
                    con.Close()
                End Using
            End Using
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    ' Remplir le ComboBox_modele_vhl en fonction de la marque sélectionnée
    Private Sub RemplirComboBoxModele(ByVal marque As String)
        Try
            Dim query As String = "SELECT [modele] FROM [modeles_vhl] WHERE [marque] = @Marque"
            con.Open()
            Using cmd As New OleDbCommand(query, con)
                cmd.Parameters.AddWithValue("@Marque", marque)
                Using reader As OleDbDataReader = cmd.ExecuteReader()
                    ComboBox_modele_vhl.Items.Clear()
                    While reader.Read()
                        ComboBox_modele_vhl.Items.Add(reader("modele").ToString())
                    End While
                End Using
            End Using
            con.Close()
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    Private Sub comboboxmethode_paiement()
        Try
            con.Open()

            Dim query As String = "SELECT DISTINCT [Méthode de paiement] FROM [Methode_de_paiement]"

            Using cmd As New OleDbCommand(query, con)
                Using reader As OleDbDataReader = cmd.ExecuteReader()
                    ' The list has no blank entry, so it can only be left unselected, not set to
                    ' an empty choice.
                    ComboBox_pay_method.Items.Clear()
                    While reader.Read()

                        ComboBox_pay_method.Items.Add(reader("Méthode de paiement").ToString())
                    End While

                    con.Close()
                End Using
            End Using

        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try

    End Sub

    Private Sub comboboxnaturetravaux()
        Try
            con.Open()

            Dim query As String = "SELECT DISTINCT [Nature des travaux] FROM [Nature des travaux]"

            Using cmd As New OleDbCommand(query, con)
                Using reader As OleDbDataReader = cmd.ExecuteReader()
                    ' Fills the work-type list from the Nature des travaux table, one entry per
                    ' distinct value.
                    ComboBox_nature_travaux.Items.Clear()
                    While reader.Read()

                        ComboBox_nature_travaux.Items.Add(reader("Nature des travaux").ToString())
                    End While

                    con.Close()
                End Using
            End Using
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try

    End Sub

    Private Sub comboboxtechname()
        Try
            con.Open()
            Dim query As String = "SELECT * FROM [users]"

            Using cmd As New OleDbCommand(query, con)
                Using reader As OleDbDataReader = cmd.ExecuteReader()

                    ComboBox_owner.Items.Clear()
                    While reader.Read()
                        ' The name shown is read by column position: the fourth column of users,
                        ' counting from 0. A change to that table's column order changes what
                        ' appears here.
                        ComboBox_owner.Items.Add(reader.Item(3).ToString())
                    End While
                    con.Close()
                End Using
            End Using
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try

    End Sub

    Public Sub RemplircomboboxFournisseur()
        Try
            con.Open()
            Dim query As String = "SELECT * FROM [Fournisseurs]"

            Using cmd As New OleDbCommand(query, con)
                Using reader As OleDbDataReader = cmd.ExecuteReader()

                    ComboBox_fournisseur.Items.Clear()
                    While reader.Read()
                        ' The supplier name is the second column of Fournisseurs, read by position
                        ' as in comboboxtechname.
                        ComboBox_fournisseur.Items.Add(reader.Item(1).ToString())
                    End While
                    con.Close()
                End Using
            End Using
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    ' Remplir le ComboBox_L4 en fonction de la valeur de ComboBox_L3
    Private Sub RemplirComboBoxPieceL4()
        Try
            ' Second level of the parts cascade L3, then L4, then L5. The L3 handler calls this
            ' only when an L3 item is selected, so SelectedItem below is set.
            Dim query As String = "SELECT DISTINCT [L4] FROM [Pieces_list] WHERE [L3] = @L3"
            test_con()
            con.Open()

            Using cmd As New OleDbCommand(query, con)
                cmd.Parameters.AddWithValue("@L3", ComboBox_piece_L3.SelectedItem.ToString())

                Using reader As OleDbDataReader = cmd.ExecuteReader()
                    ComboBox_piece_L4.Items.Clear()
                    ' A blank first entry, as in the L3 list, lets the L4 choice be emptied.
                    ComboBox_piece_L4.Items.Add("")
                    While reader.Read()
                        ComboBox_piece_L4.Items.Add(reader("L4").ToString())
                    End While
                End Using
            End Using
            con.Close()
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    ' Remplir le ComboBox_L3 avec les catégories L3
    Private Sub RemplirComboBoxPieceL3()
        Try
            test_con()
            con.Open()
            ' Top level of the cascade, filled once on load. Picking a value here refills L4, and
            ' picking an L4 value refills L5.
            Dim query As String = "SELECT DISTINCT [L3] FROM Pieces_list"
            Using cmd As New OleDbCommand(query, con)

                Using reader As OleDbDataReader = cmd.ExecuteReader()
                    ComboBox_piece_L3.Items.Clear()
                    ComboBox_piece_L3.Items.Add("")
                    While reader.Read()
                        ComboBox_piece_L3.Items.Add(reader("L3").ToString())
                    End While
                    reader.Close()
                End Using
            End Using
            con.Close()
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try

    End Sub

    Private Sub RemplirComboBoxPieceL5()
        Try
            ' Unlike L3 and L4, this query has no DISTINCT, so an L5 value stored on several rows
            ' with the same L4 appears once per row.
            Dim query As String = "SELECT [L5] FROM [Pieces_list] WHERE [L4] = @L4"
            test_con()
            con.Open()

            Using cmd As New OleDbCommand(query, con)
                cmd.Parameters.AddWithValue("@L4", ComboBox_piece_L4.SelectedItem.ToString())

                Using reader As OleDbDataReader = cmd.ExecuteReader()
                    ComboBox_piece_L5.Items.Clear()
                    ComboBox_piece_L5.Items.Add("")
                    While reader.Read()
                        ComboBox_piece_L5.Items.Add(reader("L5").ToString())
                    End While
                End Using
            End Using
            con.Close()
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    'TOTAL_HT=Prix pièces + Main d'oeuvre + autres frais + remorquage
    Private Sub totalsomme()
        ' d, a, aa and aaa hold the parts price, labour, other fees and towing, in the order they
        ' are parsed below.
        Dim d As Double
        Dim a As Double
        Dim aa As Double
        Dim aaa As Double

        ' All four fields must parse, so a single empty field, such as towing left blank, sets HT
        ' to "0" and leaves TTC unchanged. Double.TryParse follows the current culture, so under a
        ' French culture "12,50" reads as 12.5, which matches the comma-only key filters.
        If (Double.TryParse(TextBox_prix_pieces.Text, d) AndAlso Double.TryParse(TextBox_prix_mo.Text, a) AndAlso Double.TryParse(TextBox_autres_frais.Text, aa) AndAlso Double.TryParse(TextBox_prix_remorq.Text, aaa)) Then
            ' The four amounts are added as a TTC figure. With parts 100, labour 20 and nothing
            ' else, s = 120, TTC shows 120, and HT is 120 / 1.2 = 100 when tva is 0.2.
            Dim s As Double = d + a + aa + aaa

            TextBox_total_ht.Text = Math.Round(s / (1 + My.Settings.tva), 2)
            TextBox_total_ttc.Text = s.ToString
        Else
            TextBox_total_ht.Text = "0"
        End If
        ' prixttc runs last and, whenever both totals parse, sets TextBox_total_ht again from
        ' TextBox_total_ttc and My.Settings.tva.
        prixttc()
    End Sub

    'RESTE=Total_ttc moins avance
    Private Sub resteprix()

        Dim d As Double
        Dim dd As Double
        Dim aa As Double

        ' Total TTC, the advance and TextBox_reste must all parse. When one fails, the Else sets
        ' TextBox_reste to "0", so on the next call that field no longer blocks the calculation.
        If (Double.TryParse(TextBox_total_ttc.Text, d) AndAlso Double.TryParse(TextBox_reste.Text, aa) AndAlso Double.TryParse(TextBox_avance.Text, dd)) Then

            ' Example: total TTC 120 and advance 20 give reste TTC 100, and reste 100 divided by
            ' 1 + tva (83,33 at 20 %).
            Dim s As Double = d - dd
            TextBox_reste.Text = Math.Round(s / (1 + My.Settings.tva), 2)
            TextBox_reste_ttc.Text = s.ToString
        Else
            TextBox_reste.Text = "0"
        End If
        ' prixttc runs again here, so HT is recomputed from the TTC text even when resteprix is
        ' called alone, as the advance handler does.
        prixttc()
    End Sub


    'PRIX HT= Prix TTC / (1 + TVA) (taux des options, 20 % par défaut), arrondi au centime
    Private Sub prixttc()
        Dim d As Double
        Dim a As Double

        ' Nothing changes unless both totals parse: with an empty TTC field, HT keeps its value.
        If (Double.TryParse(TextBox_total_ttc.Text, d) AndAlso Double.TryParse(TextBox_total_ht.Text, a)) Then

            ' HT is TTC / (1 + tva), rounded to 2 decimals: 50 with tva 0.2 gives 41.666..., shown
            ' as 41.67.
            Dim s As Double = Math.Round(d / (1 + My.Settings.tva), 2)

            TextBox_total_ht.Text = s.ToString
        End If
    End Sub

    ' calcul de la somme des prix des pièces pour 1 activité donnée

    Private Sub CalculerSommePrixPieces()
        ' With no rows, both labels show "...", and TextBox_prix_pieces keeps whatever value it
        ' had before.
        If DataGridView_list_pieces.Rows.Count > 0 Then
            ' This local somme is separate from the form-level field of the same name, so the sum
            ' starts at 0 on every call.
            Dim somme As Decimal = 0

            For Each row As DataGridViewRow In DataGridView_list_pieces.Rows
                If row.Cells("Prix_piece").Value IsNot Nothing Then
                    ' Prix_piece values are added as Decimal. Rows with 30 and 45,50 give 75,50.
                    somme += Convert.ToDecimal(row.Cells("Prix_piece").Value)
                End If
            Next

            Label_total_piece.Text = somme.ToString
            ' The same sum is also shown in Defaut_form's counter, so the main window reflects the
            ' parts total of the repair being entered.
            Defaut_form.Defaut_counter.Text = " Prix Total :" & somme.ToString

            'MÀJ le prix des pièces
            TextBox_prix_pieces.Text = somme.ToString

        Else
            Label_total_piece.Text = "..."
            Defaut_form.Defaut_counter.Text = "..."
        End If

    End Sub


    ' Button_suivant et BUTTON_precedent = aller au prochain(prédédent) onglet
    Private Sub Button_suivant_Click(sender As Object, e As EventArgs) Handles Button_suivant.Click

        ' Stops at the last tab, so pressing Suivant there does nothing.
        If ongletActuel < TabControl_new_piece.TabCount - 1 Then
            ongletActuel += 1
            TabControl_new_piece.SelectTab(ongletActuel)
            ' Totals are recomputed on each forward step, so the billing tab opens with figures
            ' based on the current fields.
            totalsomme()
            resteprix()
        End If

    End Sub

    Private Sub Button_precedent_Click(sender As Object, e As EventArgs) Handles Button_precedent.Click
        ' Stops at the first tab. Moving back does not recompute totals.
        If ongletActuel > 0 Then
            ongletActuel -= 1
            TabControl_new_piece.SelectTab(ongletActuel)
        End If

    End Sub

    'Bouttons annuler et imprimer:

    Private Sub Button_annuler_Click(sender As Object, e As EventArgs) Handles Button_annuler.Click
        ' Closing does not insert an activity row. Part rows already inserted stay stored under
        ' this ID until the next form Load deletes them.
        Me.Close()
    End Sub

    Private Sub Button_pdf_Click(sender As Object, e As EventArgs) Handles Button_pdf.Click

        ' The invoice form is shown as an MDI child of Defaut_form. An open one is closed first,
        ' so a fresh one loads the current repair.
        Facture_view.Close()
        ' MdiParent must be set before Show for the invoice to open inside Defaut_form.
        Facture_view.MdiParent = Defaut_form
        Facture_view.Show()

    End Sub

    Private Sub Button_valider_pieces_Click(sender As Object, e As EventArgs) Handles Button_valider_pieces.Click

        Try
            test_con()
            con.Open()

            ' Each part is stored at once, keyed by ID_facture, which is the not yet saved
            ' activity ID from maxid. If the repair is never saved, the next form's Load removes
            ' these rows.
            Dim query As String = "INSERT INTO Pieces_activite (ID_facture, pieces, qte_piece, Prix_unit, Prix_piece, Fournisseur_piece) " &
            "VALUES (@ID, @piece, @qte, @PU, @prix_total, @fournisseur)"

            Using cmd As New OleDbCommand(query, con)
                ' The part is tied to the activity only through this ID text, which maxid set.
                cmd.Parameters.AddWithValue("@ID", TextBox_id_facture.Text)
                ' The part name is the "L4/L5" text built by the L4 and L5 selection handlers.
                cmd.Parameters.AddWithValue("@piece", Label_piece_concatener.Text)
                cmd.Parameters.AddWithValue("@qte", ComboBox_qte_piece.Text)
                cmd.Parameters.AddWithValue("@PU", TextBox_pu_piece.Text)
                ' The line total is the quantity × unit price already computed in
                ' TextBox_total_pu, not recomputed here.
                cmd.Parameters.AddWithValue("@prix_total", TextBox_total_pu.Text)
                cmd.Parameters.AddWithValue("@fournisseur", ComboBox_fournisseur.Text)

                cmd.ExecuteNonQuery()
                MessageBox.Show(CONFIRM_DATA_ADD_OK)
            End Using

        Catch ex As Exception
            MessageBox.Show("Une erreur s'est produite lors de l'ajout de données. Merci de réessayez !: " & ex.Message)
        Finally
            con.Close()
        End Try

        ' The grid is reloaded before the sum because CalculerSommePrixPieces reads the grid rows.
        ' Both run even after a failed insert.
        RemplirDataGridView_list_pieces()
        CalculerSommePrixPieces()
    End Sub

    Private Sub CheckBox_recla_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_recla.CheckedChanged
        ' The complaint text box is shown only when the box is checked, but EnregistrerDonnees
        ' saves its text in every case.
        If CheckBox_recla.CheckState = CheckState.Checked Then
            TextBox_reclatext.Visible = True

        Else
            TextBox_reclatext.Visible = False
        End If
    End Sub

    Private Sub CheckBox_depanage_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox_remorquage.CheckedChanged
        If CheckBox_remorquage.CheckState = CheckState.Checked Then
            ' Shows the panel that holds the towing price entry.
            Panel_depan_prix.Visible = True
        Else
            Panel_depan_prix.Visible = False
        End If

    End Sub

    Private Sub CheckBox_depanage_CheckedChanged(sender As Object, e As EventArgs)
        If CheckBox_remorquage.CheckState = CheckState.Checked Then
            TextBox_prix_remorquage.Visible = True
        Else
            TextBox_prix_remorquage.Visible = False
        End If
    End Sub

    Private Sub RemplirDataGridView_list_pieces()
        Try
            test_con()
            con.Open()

            Dim query As String = "SELECT * FROM Pieces_activite WHERE ID_facture = @ID_facture"

            Using cmd As New OleDbCommand(query, con)
                cmd.Parameters.AddWithValue("@ID_facture", TextBox_id_facture.Text)

                Using dataAdapter As New OleDbDataAdapter(cmd)
                    Dim dataSet As New DataSet()
                    ' Fills a new table from the rows matching the current ID_facture, so the grid
                    ' only shows this repair's parts.
                    dataAdapter.Fill(dataSet, "Pieces_activite")

                    ' The previous table is detached before the new one is bound, so the grid
                    ' rebuilds its rows and columns from the new result.
                    DataGridView_list_pieces.DataSource = Nothing
                    DataGridView_list_pieces.DataSource = dataSet.Tables("Pieces_activite")
                End Using
            End Using

            con.Close()
        Catch ex As Exception
            MsgBox("RemplirDataGridView_list_pieces" & ex.Message)
        End Try

    End Sub

    Private Sub DataGridView_list_pieces_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_list_pieces.CellDoubleClick
        Try

            ' A header double-click gives RowIndex -1 and is ignored.
            If e.RowIndex >= 0 AndAlso e.RowIndex < DataGridView_list_pieces.Rows.Count Then

                Dim selectedRow As DataGridViewRow = DataGridView_list_pieces.Rows(e.RowIndex)

                Dim result As Integer = MsgBox("Voulez-vous supprimer la ligne sélectionnée ?", MsgBoxStyle.YesNo)
                If result = MsgBoxResult.Yes Then

                    ' Utiliser l'ID de la ligne sélectionnée pour la suppression dans la base de données
                    Dim pieceId As Integer = Convert.ToInt32(selectedRow.Cells(0).Value)

                    Dim del As String = "DELETE FROM [Pieces_activite] WHERE [ID] = @pieceId"
                    test_con()
                    con.Open()
                    Using command As New OleDbCommand(del, con)
                        command.Parameters.AddWithValue("@pieceId", pieceId)
                        command.ExecuteNonQuery()
                    End Using
                    con.Close()
                    ' The grid is reloaded from the database rather than having the row removed
                    ' locally, so it matches the stored rows.
                    RemplirDataGridView_list_pieces()
                End If
            End If
        Catch ex As Exception
            MsgBox("DataGridView_list_pieces_CellDoubleClick" & ex.Message)
        End Try

        ' The parts sum is recomputed whether the user confirmed, declined or the delete failed.
        CalculerSommePrixPieces()
    End Sub

    Private Sub DataGridView_list_pieces_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DataGridView_list_pieces.RowsAdded
        ' Binding a new table adds its rows, so the part count is refreshed after each reload of
        ' the grid.
        nb_pieces()
    End Sub

    Private Sub TextBox_depan_prix_TextChanged(sender As Object, e As EventArgs) Handles TextBox_prix_remorquage.TextChanged
        ' Mirrors the towing entry into TextBox_prix_remorq, whose own TextChanged handler then
        ' reruns the totals.
        TextBox_prix_remorq.Text = TextBox_prix_remorquage.Text
    End Sub


    Private Sub TextBox_pu_piece_TextChanged(sender As Object, e As EventArgs) Handles TextBox_pu_piece.TextChanged
        ' With no quantity selected, SelectedItem is Nothing and CInt gives 0, so the total shows
        ' 0. Quantity 3 with unit price "12,50" gives 37,50.
        If Not TextBox_pu_piece.Text = Nothing Then
            ' Récupérer les valeurs des ComboBox et TextBox
            Dim quantitepiece As Integer = CInt(ComboBox_qte_piece.SelectedItem)
            Dim prixpiece As Decimal

            ' Vérifier si le prix est valide
            If Decimal.TryParse(TextBox_pu_piece.Text, prixpiece) Then
                ' Calculer le total de la pièce
                Dim totalpiece As Decimal = quantitepiece * prixpiece

                ' Afficher le résultat dans le TextBox_total_pu
                TextBox_total_pu.Text = totalpiece.ToString

            Else
                ' Affichage du message d'erreur
                MessageBox.Show(ERROR_PIECES_VALEURNONVALIDE)
                ' Réinitialisation d'un champ texte pour empêcher la soumission du formulaire
                TextBox_total_pu.Clear()
            End If
        End If

    End Sub

    Private Sub TextBox_avance_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox_avance.TextChanged
        ' Only the remainder depends on the advance, so the totals are not rebuilt here.
        resteprix()
    End Sub

    Private Sub TextBox_prix_mo_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox_prix_mo.TextChanged
        ' Labour is one of the four terms of totalsomme, so HT, TTC and the remainder are all
        ' refreshed.
        totalsomme()
        resteprix()
    End Sub

    Private Sub TextBox_autres_frais_TextChanged(sender As Object, e As EventArgs) Handles TextBox_autres_frais.TextChanged
        ' Same refresh as for labour, for the other-fees term.
        totalsomme()
        resteprix()
    End Sub

    Private Sub TextBox_prix_remorq_TextChanged(sender As Object, e As EventArgs) Handles TextBox_prix_remorq.TextChanged
        ' Same refresh for the towing term, which also fires when TextBox_prix_remorquage is
        ' mirrored into this box.
        totalsomme()
        resteprix()
    End Sub


    Private Sub TextBox_prix_piece1_Enter(sender As Object, e As EventArgs)
        If String.IsNullOrEmpty(TextBox_pu_piece.Text) Then
            ' Each # of the mask becomes 0, so an empty field gets "000,00".
            TextBox_pu_piece.Text = mask.Replace("#", "0")
        End If
    End Sub

    Private Sub TextBox_depan_prix_Enter(sender As Object, e As EventArgs)
        If String.IsNullOrEmpty(TextBox_prix_remorquage.Text) Then
            ' Same zero fill as TextBox_prix_piece1_Enter, applied to the towing entry box.
            TextBox_prix_remorquage.Text = mask.Replace("#", "0")
        End If

    End Sub

    Private Sub TextBox_prix_pieces_TextChanged(sender As Object, e As EventArgs)
        totalsomme()
        resteprix()
    End Sub


    Private Sub TextBox_total_prix_TextChanged(sender As Object, e As EventArgs)
        prixttc()
        resteprix()
    End Sub

    Private Sub ComboBox_piece_L5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_piece_L5.SelectedIndexChanged
        ' The piece name is rebuilt from both levels. With L4 "A" and L5 "B", the label reads
        ' "A/B".
        Label_piece_concatener.Text = ComboBox_piece_L4.Text & "/" & ComboBox_piece_L5.Text
    End Sub

    Private Sub ComboBox_piece_L3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_piece_L3.SelectedIndexChanged

        Try
            If ComboBox_piece_L3.SelectedIndex <> -1 Then
                ' The shown L4 text is cleared before the list is refilled, so no value from the
                ' previous L3 stays visible.
                ComboBox_piece_L4.ResetText()

                ' filtrer L4 en fonction de L3
                RemplirComboBoxPieceL4()
            End If

        Catch ex As Exception
            MsgBox("Erreur: " & ex.Message)
        End Try

    End Sub

    Private Sub ComboBox_piece_L4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_piece_L4.SelectedIndexChanged
        Try
            If ComboBox_piece_L4.SelectedIndex <> -1 Then
                ' The shown L5 text is cleared for the same reason before the L5 list is refilled.
                ComboBox_piece_L5.ResetText()
                ' filtrer L5 en fonction de L4
                RemplirComboBoxPieceL5()
            End If

        Catch ex As Exception
            MsgBox("Erreur: " & ex.Message)
        End Try
        ' The label is rebuilt even when no L4 item is selected, so it can read just "/" plus the
        ' L5 text.
        Label_piece_concatener.Text = ComboBox_piece_L4.Text & "/" & ComboBox_piece_L5.Text
    End Sub

    Private Sub ComboBox_qte_piece_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_qte_piece.SelectedIndexChanged

        'récupérer la valeur sélectionnée dans la comboBox et la convertir en entier
        If Not ComboBox_qte_piece.SelectedIndex = -1 Then

            ' A quantity change recomputes the line total from the unit price already typed.
            Dim quantitepiece As Integer = CInt(ComboBox_qte_piece.SelectedItem)
            Dim prixpiece As Decimal

            ' prix
            If Decimal.TryParse(TextBox_pu_piece.Text, prixpiece) Then
                ' Calculer le total de la pièce
                Dim totalpiece As Decimal = quantitepiece * prixpiece
                ' Afficher le résultat dans le TextBox_total_pu
                TextBox_total_pu.Text = totalpiece.ToString


            Else
                ' This branch runs when the unit price does not parse, for example when it is
                ' still empty, and clears the line total.
                MessageBox.Show("Veuillez remplir le champs (Quantité) pour la pièce sélectionnée.")
                TextBox_total_pu.Clear()
            End If
        End If

    End Sub

    Private Sub ComboBox_pay_method_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox_pay_method.SelectedIndexChanged
        ' Compared with the exact item text "Chèque" from Methode_de_paiement. Any other method
        ' hides the cheque fields.
        If ComboBox_pay_method.SelectedItem.ToString = "Chèque" Then

            Label_date_chèque.Visible = True
            DateTimePicker_date_cheque.Visible = True
            TextBox_info_cheque.Visible = True

        Else
            TextBox_info_cheque.Visible = False
            Label_date_chèque.Visible = False
            DateTimePicker_date_cheque.Visible = False
        End If
    End Sub

    Private Sub ComboBox_Marque_vhl_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox_Marque_vhl.SelectedIndexChanged

        If Not ComboBox_Marque_vhl.SelectedIndex = -1 Then
            ' Remplir ComboBox_modele en fonction de la marque sélectionnée
            RemplirComboBoxModele(ComboBox_Marque_vhl.SelectedItem.ToString())
        End If

    End Sub

    Private Sub ComboBox_Marque_vhl_SelectedIndexChanged(sender As Object, e As EventArgs)

        Try
            If Not ComboBox_Marque_vhl.SelectedIndex = -1 Then
                ' Remplir ComboBox_modele en fonction de la marque sélectionnée
                RemplirComboBoxModele(ComboBox_Marque_vhl.SelectedItem.ToString())
            End If

        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try

    End Sub

    'controle de saisie (sauf modèle et marque)
    Private Sub TextBox_prix_remorquage_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_prix_remorquage.KeyPress

        Try
            ' Setting Handled drops the key. Digits, the comma and control keys such as Backspace
            ' are let through, and any other key also shows a message.
            If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ","c AndAlso Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox(ERROR_TEXTBOX_NUM, MsgBoxStyle.Information, "Erreur de saisie")
            End If

            ' A second comma is dropped without a message: with "12,5" in the box, typing "," does
            ' nothing.
            If e.KeyChar = ","c Then
                If CType(sender, TextBox).Text.Contains(",") Then
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try

    End Sub


    Private Sub TextBox_pu_piece_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_pu_piece.KeyPress
        Try
            ' Same digit and single-comma filter as TextBox_prix_remorquage_KeyPress, for the unit
            ' price.
            If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ","c AndAlso Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox(ERROR_TEXTBOX_NUM, MsgBoxStyle.Information, "Erreur de saisie")
            End If

            If e.KeyChar = ","c Then
                If CType(sender, TextBox).Text.Contains(",") Then
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    Private Sub TextBox_prix_remorq_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_prix_remorq.KeyPress
        Try
            ' Same filter for the mirrored towing total.
            If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ","c AndAlso Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox(ERROR_TEXTBOX_NUM, MsgBoxStyle.Information, "Erreur de saisie")
            End If

            If e.KeyChar = ","c Then
                If CType(sender, TextBox).Text.Contains(",") Then
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    'controle de saisie

    Private Sub TextBox_prix_mo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_prix_mo.KeyPress
        Try
            ' Same filter for labour.
            If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ","c AndAlso Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox(ERROR_TEXTBOX_NUM, MsgBoxStyle.Information, "Erreur de saisie")
            End If

            If e.KeyChar = ","c Then
                If CType(sender, TextBox).Text.Contains(",") Then
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    Private Sub TextBox_avance_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_avance.KeyPress
        Try
            ' Same filter for the advance, so resteprix receives digits with at most one comma.
            If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ","c AndAlso Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox(ERROR_TEXTBOX_NUM, MsgBoxStyle.Information, "Erreur de saisie")
            End If

            If e.KeyChar = ","c Then
                If CType(sender, TextBox).Text.Contains(",") Then
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    Private Sub TextBox_autres_frais_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_autres_frais.KeyPress
        Try
            ' Same filter for other fees.
            If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ","c AndAlso Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox(ERROR_TEXTBOX_NUM, MsgBoxStyle.Information, "Erreur de saisie")
            End If

            If e.KeyChar = ","c Then
                If CType(sender, TextBox).Text.Contains(",") Then
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    Private Sub TextBox_immatriculation_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_immatriculation.KeyPress
        Try
            ' A plate accepts letters, digits and the hyphen. Char.IsLetter also accepts accented
            ' and non-Latin letters.
            If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsLetter(e.KeyChar) AndAlso e.KeyChar <> "-" AndAlso Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox(ERROR_TEXTBOX_NOCONFORMVALUE, MsgBoxStyle.Information, "Erreur de saisie")
            End If
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    Private Sub TextBox_depan_prix_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' A variant of the filter that shows no message and lets through Backspace as its only
        ' control key. The comma check reads TextBox_prix_remorquage rather than the sender.
        If Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = ","c) AndAlso e.KeyChar <> Chr(Keys.Back) Then
            e.Handled = True
        Else
            If e.KeyChar = ","c AndAlso TextBox_prix_remorquage.Text.Contains(",") Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox_reste_KeyPress(sender As Object, e As KeyPressEventArgs)
        Try
            ' Same digit and single-comma filter as the other money fields, applied to the
            ' remainder.
            If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ","c AndAlso Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox(ERROR_TEXTBOX_NUM, MsgBoxStyle.Information, "Erreur de saisie")
            End If

            If e.KeyChar = ","c Then
                If CType(sender, TextBox).Text.Contains(",") Then
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ERROR_GENERIQUE & ex.Message)
        End Try
    End Sub

    Private Sub EnregistrerDonnees()
        Try
            con.Open()

            ' The VALUES placeholders must follow the same order as the column list, because OleDb
            ' fills parameters by position and ignores their names.
            Dim insertCommand = "INSERT INTO [activites] " &
                    "([ID], [Immatriculation], [Marque véhicule], [Modèle véhicule], [Date d'entrée]," &
                    "[Date de sortie], [Km], [Dépanage], [Tarif_depan], [Infos dépanage], [Nature des travaux], " &
                    "[Personne en charge], [facture_id], [Prix Pièces], [Prix main d'oeuvre], [Autres frais]," &
                    "[Total  HT], [Total TTC], [Avance], [Reste], [Reste TTC], [Méthode de paiement], " &
                    "[infos paiement], [Date cheque], [Reclamation client],[Recla_motif], " &
                    "[Commentaire] ) " &
                "VALUES (@id, @immat, @marque_vhl, @modele_vhl, @date_in, @date_out, @km, @depan, @tarif_depan, @motif_depan, @travaux, @PEC, " &
                    "@facture_id, @prix_piece, @prix_mo, @frais, @total_ht, @total_ttc, @avance, @reste, @reste_ttc, @paiement_method, " &
                    "@info_paiement, @date_cheque, @recla, @recla_motif, @comment )"

            Using command As New OleDbCommand(insertCommand, con)
                ' The activity ID is the text maxid computed at load.
                command.Parameters.AddWithValue("@id", TextBox_id.Text)
                command.Parameters.AddWithValue("@immat", TextBox_immatriculation.Text)
                ' Calling SelectedItem.ToString needs a selected item. ChampsObligatoiresRemplis
                ' requires this one and the model, but the blank brand entry counts as a selection
                ' and is saved as an empty string.
                command.Parameters.AddWithValue("@marque_vhl", ComboBox_Marque_vhl.SelectedItem.ToString)
                command.Parameters.AddWithValue("@modele_vhl", ComboBox_modele_vhl.SelectedItem.ToString)
                ' Dates are stored as text formatted by the current culture, time included.
                command.Parameters.AddWithValue("@date_in", DateTimePicker_datein.Value.ToString)
                command.Parameters.AddWithValue("@date_out", DateTimePicker_dateout.Value.ToString)
                command.Parameters.AddWithValue("@km", TextBox_km.Text)
                ' CheckState.ToString stores the words "Checked" or "Unchecked", not a boolean.
                ' The complaint flag below is stored the same way.
                command.Parameters.AddWithValue("@depan", CheckBox_remorquage.CheckState.ToString)
                command.Parameters.AddWithValue("@tarif_depan", TextBox_prix_remorquage.Text)
                command.Parameters.AddWithValue("@motif_depan", TextBox_remorquage_autre.Text)
                command.Parameters.AddWithValue("@travaux", ComboBox_nature_travaux.SelectedItem.ToString)
                command.Parameters.AddWithValue("@PEC", ComboBox_owner.SelectedItem.ToString)
                command.Parameters.AddWithValue("@facture_id", TextBox_id_facture.Text)
                ' The parts price comes from Label_total_piece, which holds "..." when the repair
                ' has no parts.
                command.Parameters.AddWithValue("@prix_piece", Label_total_piece.Text)
                command.Parameters.AddWithValue("@prix_mo", TextBox_prix_mo.Text)
                command.Parameters.AddWithValue("@frais", TextBox_autres_frais.Text)
                command.Parameters.AddWithValue("@total_ht", TextBox_total_ht.Text)
                command.Parameters.AddWithValue("@total_ttc", TextBox_total_ttc.Text)
                command.Parameters.AddWithValue("@avance", TextBox_avance.Text)
                command.Parameters.AddWithValue("@reste", TextBox_reste.Text)
                command.Parameters.AddWithValue("@reste_ttc", TextBox_reste_ttc.Text)
                command.Parameters.AddWithValue("@paiement_method", ComboBox_pay_method.SelectedItem.ToString)
                command.Parameters.AddWithValue("@info_paiement", TextBox_info_cheque.Text)
                command.Parameters.AddWithValue("@date_cheque", DateTimePicker_date_cheque.Value.ToString)
                command.Parameters.AddWithValue("@recla", CheckBox_recla.CheckState.ToString)
                command.Parameters.AddWithValue("@recla_motif", TextBox_reclatext.Text)
                command.Parameters.AddWithValue("@comment", TextBox_Commentaire.Text)

                command.ExecuteNonQuery()

                MessageBox.Show(CONFIRM_DATA_ADD_OK)

            End Using

        Catch ex As Exception
            MessageBox.Show(ERROR_DATA_ADD_KO & vbNewLine & ex.Message)
            ' Exit Sub still runs Finally, so con is closed before the method leaves and skips the
            ' steps below.
            Exit Sub
        Finally
            con.Close()
        End Try
        ' These steps run after the Finally, only when the insert succeeded: after an error the
        ' form stays open with what was entered.
        Defaut_form.searchimmat_TBox_immat1.Text = ""
        ' The search fields on Defaut_form are cleared so the next search starts empty.
        Defaut_form.searchimmat_TBox_immat2.Text = ""
        Defaut_form.searchimmat_ComboBox.SelectedIndex = -1
        Me.Close()
    End Sub

    Private Sub Button_valider_Click(sender As Object, e As EventArgs) Handles Button_valider.Click
        ' The activity row is inserted only when the required fields pass the check below.
        If ChampsObligatoiresRemplis() Then
            EnregistrerDonnees()
        Else
            MessageBox.Show("Veuillez remplir tous les champs obligatoires. ", "Champs obligatoires vides", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Function ChampsObligatoiresRemplis() As Boolean
        ' Vérifier si tous les champs obligatoires sont remplis
        If String.IsNullOrWhiteSpace(TextBox_id.Text) OrElse
       String.IsNullOrWhiteSpace(TextBox_immatriculation.Text) OrElse
       String.IsNullOrEmpty(TextBox_km.Text) OrElse
       ComboBox_Marque_vhl.SelectedItem Is Nothing OrElse
       ComboBox_modele_vhl.SelectedItem Is Nothing OrElse
       ComboBox_nature_travaux.SelectedItem Is Nothing Then

            Return False

        End If

        ' Tous les champs obligatoires sont remplis
        Return True
    End Function

End Class
