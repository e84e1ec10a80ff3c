Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.IO
Imports System.Data.OleDb

''' <summary>
''' Read-only invoice view of the repair currently open in reparation_new, with export to PDF.
''' </summary>
Public Class Facture_view

    Private Sub Facture_view_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'mettre la fenetre en plein ecran
        Me.WindowState = FormWindowState.Maximized
        colortheme.changecolor()
        'recuperer preference company
        PictureBox_facture_logo.ImageLocation = My.Settings.logo_facture
        ' Every invoice value is read from reparation_new's text boxes, so that form must hold the
        ' current repair when this one loads.
        Me.Label_facture_titre.Text = "Facture N° " + reparation_new.TextBox_id.Text
        Me.TextBox_company_name.Text = My.Settings.company_name
        Me.TextBox_company_adress.Text = My.Settings.company_adress
        Me.TextBox_company_tel.Text = My.Settings.company_tel
        Me.TextBox_id_facture.Text = reparation_new.TextBox_id.Text
        ' The date is the moment this screen opens, and the PDF reuses this text.
        Me.TextBox_facture_date.Text = DateTime.Now.ToString("dd/MM/yyyy HH:mm")
        ' Must run after TextBox_id_facture is filled, since the query filters on it, and before
        ' CalculerSommePrixPieces, which reads the grid rows.
        RemplirDataGridView_detail_facture()
        Me.Label_factureview_remorquage.Text = reparation_new.TextBox_prix_remorq.Text
        Me.Label_factureview_MO.Text = reparation_new.TextBox_prix_mo.Text
        Me.Label_factureview_autrefrais.Text = reparation_new.TextBox_autres_frais.Text
        Me.Label_factureview_avance.Text = reparation_new.TextBox_avance.Text
        Me.Label_factureview_reste.Text = reparation_new.TextBox_reste.Text
        CalculerSommePrixPieces()

    End Sub
    ''' <summary>
    ''' Loads the replaced parts of this invoice into the grid. A query error is shown in a message
    ''' box and leaves the grid unbound.
    ''' </summary>
    Private Sub RemplirDataGridView_detail_facture()
        Try
            connexionstring.test_con()

            connexionstring.con.Open()
            'recuperer d'abord les piece changées concernant la reparation
            Dim query As String = "SELECT [pieces], [qte_piece], [Prix_unit], [Prix_piece] FROM Pieces_activite WHERE [ID_facture] = @ID_facture"
            Using cmd As New OleDbCommand(query, connexionstring.con)
                ' OLE DB binds parameters by position, not by name, so this value fills the single
                ' ? placeholder whatever it is called.
                cmd.Parameters.AddWithValue("@ID_facture", TextBox_id_facture.Text)

                Using adapter As New OleDbDataAdapter(cmd)
                    Dim dataset As New DataSet()
                    adapter.Fill(dataset, "Pieces_activite")
                    DataGridView_detail_facture.DataSource = dataset.Tables("Pieces_activite")
                    ' These lookups rely on the column names in the SELECT. Renaming a selected
                    ' column makes Columns() return Nothing.
                    DataGridView_detail_facture.Columns("pieces").HeaderText = "Désignation"
                    DataGridView_detail_facture.Columns("qte_piece").HeaderText = "Quantité"
                    DataGridView_detail_facture.Columns("Prix_unit").HeaderText = "Prix unitaire"
                    DataGridView_detail_facture.Columns("Prix_piece").HeaderText = "Prix"
                End Using
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This is outside the Try, so the connection is closed whether the fill succeeded or the
        ' error box was shown.
        connexionstring.con.Close()
    End Sub
    ''' <summary>
    ''' Sums the part prices and copies the totals, VAT and balance from reparation_new.
    ''' </summary>
    Private Sub CalculerSommePrixPieces()
        ' Vérifier que la liste des pièces a été chargée (elle peut être vide : main d'oeuvre seule)
        If DataGridView_detail_facture.DataSource IsNot Nothing Then
            Dim sommePrixPiece As Decimal = 0
            'Calculer la somme des prix des pièces
            For Each row As DataGridViewRow In DataGridView_detail_facture.Rows
                ' No blank placeholder row is summed because AllowUserToAddRows is False.
                Dim prixPieceCell As DataGridViewCell = row.Cells("Prix_piece") ' Sélectionner la cellule de prix de la pièce courante par son nom de colonne
                ' Vérifier si la cellule de prix n'est pas vide
                If prixPieceCell.Value IsNot Nothing AndAlso Not IsDBNull(prixPieceCell.Value) Then
                    ' Empty and DBNull prices are skipped, so prices 150, 80 and a null row sum to
                    ' 230.
                    sommePrixPiece += Convert.ToDecimal(prixPieceCell.Value)
                End If
            Next

            ' Convertir les valeurs de TextBox_total_ttc et TextBox_total_ht en décimal
            Dim totalTtc As Decimal = CDec(reparation_new.TextBox_total_ttc.Text)
            Dim totalHt As Decimal = CDec(reparation_new.TextBox_total_ht.Text)

            'réinitialiser les champs prix total, prix piece changées, prix restant
            Label_factureview_total_TTC.Text = reparation_new.TextBox_total_ttc.Text
            ' This replaces the balance set in Load from TextBox_reste with the TTC balance.
            Label_factureview_reste.Text = reparation_new.TextBox_reste_ttc.Text
            Label_factureview_totalHT.Text = reparation_new.TextBox_total_ht.Text
            ' VAT is derived as the difference of the two totals, for example 1200 - 1000 gives
            ' 200.
            Label_factureview_total_TVA.Text = totalTtc - totalHt
            Defaut_form.Defaut_counter.Text = " Prix Total (HT):" + totalHt.ToString
            Label_factureview_pieces.Text = sommePrixPiece

        Else
            ' La liste des pièces n'a pas pu être chargée, réinitialiser les champs prix total et prix piece changée
            Label_factureview_total_TTC.Text = "..."
            ' When the parts could not be loaded, only the TTC total and the counter are reset. The
            ' pieces, HT and VAT labels keep their designer value of 0.
            Defaut_form.Defaut_counter.Text = "..."
        End If

    End Sub
    ''' <summary>
    ''' Adds one label and value row to a two-column table. The label cell has no right border and
    ''' the value cell no left border, so no line divides them.
    ''' </summary>
    Private Sub AddCellWithBorder(ByVal table As PdfPTable, ByVal label As String, ByVal value As String, ByVal font As Font)
        Dim cell1 As New PdfPCell(New Phrase(label, font))
        cell1.Border = Rectangle.TOP_BORDER Or Rectangle.BOTTOM_BORDER Or Rectangle.LEFT_BORDER
        cell1.HorizontalAlignment = PdfPCell.ALIGN_LEFT
        table.AddCell(cell1)

        Dim cell2 As New PdfPCell(New Phrase(value, font))
        cell2.Border = Rectangle.BOTTOM_BORDER Or Rectangle.RIGHT_BORDER
        cell2.HorizontalAlignment = PdfPCell.ALIGN_LEFT
        table.AddCell(cell2)
    End Sub

    ''' <summary>
    ''' Writes the invoice to a PDF chosen by the user, then opens it. Any error is reported in a
    ''' message box.
    ''' </summary>
    Private Sub Button_pdf_Click(sender As Object, e As EventArgs) Handles Button_pdf.Click
        Try
            ' Create a SaveFileDialog instance
            Dim saveFileDialog As New SaveFileDialog()
            saveFileDialog.Filter = "PDF Files|*.pdf"
            saveFileDialog.Title = "Save a PDF File"

            ' Generate a default file name
            Dim defaultFileName As String = String.Format("Facture_{0}_{1}.pdf", TextBox_id_facture.Text, DateTime.Now.ToString("ddMMyyyy_HHmm"))

            ' Set the default file name
            saveFileDialog.FileName = defaultFileName

            ' Show the dialog and get result
            Dim dialogResultSave As DialogResult = saveFileDialog.ShowDialog()

            ' Continue only if the user chose a file name and clicked "Save"
            If dialogResultSave = DialogResult.OK AndAlso saveFileDialog.FileName <> "" Then
                ' Create the document
                Dim document As New Document()
                ' FileMode.Create replaces any existing file of the same name.
                Dim pdfWriter As PdfWriter = PdfWriter.GetInstance(document, New FileStream(saveFileDialog.FileName, FileMode.Create))

                ' Vous devrez peut-être ouvrir le document pour l'ajouter
                document.Open()

                ' Define the fonts
                Dim font As New Font(8)


                'LOGO
                ' Given as a full path: iTextSharp turns a relative file name into a UNC address under Linux.
                Dim logo As Image = Image.GetInstance(Path.GetFullPath(My.Settings.logo_facture))
                ' Both sides are forced to 40, so a logo that is not square is stretched.
                logo.ScaleAbsolute(40, 40) ' Set logo size
                logo.Border = Rectangle.LEFT_BORDER Or Rectangle.RIGHT_BORDER Or Rectangle.TOP_BORDER Or Rectangle.BOTTOM_BORDER
                document.Add(logo)

                ' Create a table for the client and company details
                Dim detailsTable As New PdfPTable(2)
                detailsTable.WidthPercentage = 100
                ' Relative widths giving two equal halves. The array length must match the two
                ' columns of the table.
                detailsTable.SetWidths({2, 2})

                ' Fournisseur de services (Company)
                Dim supplierInfo As New Paragraph("Fournisseur de services:" & vbNewLine & TextBox_company_name.Text & vbNewLine & TextBox_company_adress.Text & vbNewLine & TextBox_company_tel.Text, font)
                Dim supplierCell As New PdfPCell(supplierInfo)
                supplierCell.Border = Rectangle.NO_BORDER
                supplierCell.HorizontalAlignment = PdfPCell.ALIGN_LEFT
                supplierCell.VerticalAlignment = PdfPCell.ALIGN_TOP ' Ensure vertical alignment to the top
                detailsTable.AddCell(supplierCell)

                ' Client
                Dim clientInfo As New Paragraph("Client:" & vbNewLine & TextBox_client_name.Text & vbNewLine & TextBox_client_adress.Text & vbNewLine & TextBox_client_tel.Text, font)
                Dim clientCell As New PdfPCell(clientInfo)
                clientCell.Border = Rectangle.NO_BORDER
                clientCell.HorizontalAlignment = PdfPCell.ALIGN_LEFT
                clientCell.VerticalAlignment = PdfPCell.ALIGN_TOP ' Ensure vertical alignment to the top
                detailsTable.AddCell(clientCell)

                ' Add the table to the document
                document.Add(detailsTable)
                ' Add a paragraph to create a line break
                Dim lineBreak As New Phrase(vbNewLine + vbNewLine, font) ' Adjust the number of line breaks as needed
                document.Add(lineBreak)

                ' Facture No et Date
                Dim invoiceNoPara As New Paragraph("Facture N° :" & TextBox_id_facture.Text, font)
                document.Add(invoiceNoPara)
                Dim invoiceDatePara As New Paragraph("Date de la facture :" & TextBox_facture_date.Text, font)
                document.Add(invoiceDatePara)
                Dim lineBreak2 As New Phrase(vbNewLine + vbNewLine) ' Adjust the number of line breaks as needed
                document.Add(lineBreak2)

                ' Créer le tableau pour les détails des pièces
                Dim table As New iTextSharp.text.pdf.PdfPTable(DataGridView_detail_facture.ColumnCount)
                ' The header row has one cell per grid column, and each data row adds the same
                ' count, so cells stay aligned under their headers.
                For Each column As DataGridViewColumn In DataGridView_detail_facture.Columns
                    table.AddCell(column.HeaderText)
                Next
                ' Populate the table with data from DataGridView_detail_facture
                For Each row As DataGridViewRow In DataGridView_detail_facture.Rows
                    For Each cell As DataGridViewCell In row.Cells
                        table.AddCell(cell.Value.ToString())
                    Next
                Next
                document.Add(table)

                ' Add a paragraph to create a line break
                Dim lineBreak3 As New Phrase(vbNewLine + vbNewLine, font) ' Adjust the number of line breaks as needed
                document.Add(lineBreak3)

                ' Create a table for the amounts
                Dim amountsTable As New PdfPTable(2)
                amountsTable.SetWidths({1, 1})
                ' Add cells with borders
                AddCellWithBorder(amountsTable, Label_prix_pieces.Text, Label_factureview_pieces.Text + " dh", font)
                AddCellWithBorder(amountsTable, Label_remorquage.Text, Label_factureview_remorquage.Text + " dh", font)
                AddCellWithBorder(amountsTable, Label_main_oeuvre.Text, Label_factureview_MO.Text + " dh", font)
                AddCellWithBorder(amountsTable, Label_autresfrais.Text, Label_factureview_autrefrais.Text + " dh", font)
                AddCellWithBorder(amountsTable, Label_total.Text, Label_factureview_total_TTC.Text + " dh", font)
                AddCellWithBorder(amountsTable, Label_total_HT.Text, Label_factureview_totalHT.Text + " dh", font)
                AddCellWithBorder(amountsTable, Label_total_TVA.Text, Label_factureview_total_TVA.Text + " dh", font)
                AddCellWithBorder(amountsTable, Label_avance.Text, Label_factureview_avance.Text + " dh", font)
                AddCellWithBorder(amountsTable, Label_reste.Text, Label_factureview_reste.Text + " dh", font)

                ' Add the table to the document
                document.Add(amountsTable)

                Dim lineBreak4 As New Phrase(vbNewLine + vbNewLine + vbNewLine + vbNewLine + vbNewLine, font)
                document.Add(lineBreak4)

                ' A LineSeparator wrapped in a Chunk draws a horizontal rule across the page above
                ' the contact block.
                Dim separator As New pdf.draw.LineSeparator()
                ' Add the separator to the document
                Dim separatorPhrase As New Phrase()
                separatorPhrase.Add(New Chunk(separator))
                document.Add(separatorPhrase)

                'Ajouter l'adresse de contact de l'entreprise
                Dim headerParagraph_cont As New Paragraph("Pour toutes questions ou informations complémentaires, nous vous invitons à nous contacter : ", font)
                document.Add(headerParagraph_cont)
                Dim lineBreak_cont As New Phrase(vbNewLine)
                document.Add(lineBreak_cont)
                Dim nom As New Paragraph("  " & TextBox_company_name.Text, font)
                document.Add(nom)
                Dim adresse As New Paragraph("  " & TextBox_company_adress.Text, font)
                document.Add(adresse)
                Dim tel As New Paragraph("  " & TextBox_company_tel.Text, font)
                document.Add(tel)

                ' Close the document
                document.Close()

                'imprimer a partir de pdf
                ' Ouvrir le fichier PDF avec le lecteur PDF par défaut
                Process.Start(saveFileDialog.FileName)
                ' En option, vous pouvez également lancer l'impression automatique : le lecteur PDF
                ' par défaut imprime le fichier lui-même (verbe "print")
                Process.Start(New ProcessStartInfo(saveFileDialog.FileName) With {.Verb = "print"})
            End If

        Catch ex As Exception
            MsgBox(ERROR_FACTURE_CREATION + vbCrLf + ex.Message)
        End Try
    End Sub
End Class
