''' <summary>
''' Exercises the new-repair window, opened by a plate search in the main window, on a catalogue of
''' three vehicle models and two filters. The helpers must run in order: NouvelleReparation opens
''' the window and AllerAuxPieces reaches the parts tab before AjouterPiece. One more click on the
''' next button then reaches the billing tab, where the totals, the PDF button and saving are.
''' Amounts are compared as the window shows them, with a comma as decimal sign. Rows written to
''' activites and Pieces_activite are read back after Run.
''' </summary>
Public Class ReparationTests

    ' A new repair opened from the main window's plate entry, on a catalogue with one model and one part.
    Private Function NouvelleReparation() As Mecano_plus.reparation_new
        ' The repair and part tables start empty in every test; with them empty the window numbers
        ' the repair 000001, as the tests expect.
        Reset("Admin", "activites", "Pieces_activite", "modeles_vhl", "Pieces_list")
        Sql("INSERT INTO modeles_vhl (Marque, Modele) VALUES ('Renault', 'Clio'), ('Renault', 'Megane'), ('Peugeot', '208')")
        Sql("INSERT INTO Pieces_list (L1, L2, L3, L4, L5) VALUES ('Moteur', 'Filtration', 'Filtres', 'Filtre à huile', 'Bosch'), ('Moteur', 'Filtration', 'Filtres', 'Filtre à air', 'Mann')")
        Dim principal As Mecano_plus.Defaut_form = Forms.Defaut_form
        principal.Show()
        ' The plate is typed in three parts; the saved row holds them joined as 12345-A-6.
        principal.searchimmat_TBox_immat1.Text = "12345"
        principal.searchimmat_ComboBox.Text = "A"
        principal.searchimmat_TBox_immat2.Text = "6"
        principal.Button_recherche_immat.PerformClick()
        Return Forms.reparation_new
    End Function

    Private Sub AjouterPiece(r As Mecano_plus.reparation_new, l4 As String, quantite As String, prix As String)
        r.ComboBox_piece_L3.SelectedItem = "Filtres"
        r.ComboBox_piece_L4.SelectedItem = l4
        ' Index 1 picks the part's brand, as the label "Filtre à huile/Bosch" shows once the part
        ' is added.
        r.ComboBox_piece_L5.SelectedIndex = 1
        r.ComboBox_qte_piece.SelectedItem = quantite
        r.TextBox_pu_piece.Text = prix
        r.Button_valider_pieces.PerformClick()
    End Sub

    ''' <summary>
    ''' Worked totals: 3 × 12,50 = 37,50 and 1 × 20 = 20 give 57,50 of parts. With 100 of labour TTC
    ''' is 157,5, and at the default rate HT is 157,5 / 1,2 = 131,25. The advance of 50 and the
    ''' cheque details go to the save or the invoice.
    ''' </summary>
    Private Sub RemplirEtAllerALaFacturation(r As Mecano_plus.reparation_new)
        r.ComboBox_Marque_vhl.SelectedItem = "Renault"
        r.ComboBox_modele_vhl.SelectedItem = "Clio"
        r.TextBox_km.Text = "120000"
        r.ComboBox_nature_travaux.SelectedItem = "Mécanique"
        r.ComboBox_owner.SelectedItem = "Admin,Garage"
        AllerAuxPieces(r)
        AjouterPiece(r, "Filtre à huile", "3", "12,50")
        AjouterPiece(r, "Filtre à air", "1", "20")
        r.Button_suivant.PerformClick()
        r.TextBox_prix_mo.Text = "100"
        r.ComboBox_pay_method.SelectedItem = "Chèque"
        r.TextBox_info_cheque.Text = "Chèque n° 42"
        r.TextBox_avance.Text = "50"
    End Sub

    ' The arrows are the only way through the tabs; the parts tab is the fourth.
    Private Sub AllerAuxPieces(r As Mecano_plus.reparation_new)
        For i = 1 To 3
            r.Button_suivant.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub Enregistrer_EcritLActiviteEtVideLImmatriculation()
        Run(Sub()
                Dim r = NouvelleReparation()
                Assert.Equal("000001", r.TextBox_id.Text)
                ' The brand list starts with an empty entry and holds each brand once; once
                ' Renault is chosen, the model list has only its two models.
                Assert.Equal({"", "Renault", "Peugeot"}, r.ComboBox_Marque_vhl.Items.Cast(Of String)())
                RemplirEtAllerALaFacturation(r)
                Assert.Equal({"Clio", "Megane"}, r.ComboBox_modele_vhl.Items.Cast(Of String)())
                Assert.True(r.Button_valider.Visible)
                Assert.True(r.DateTimePicker_date_cheque.Visible)
                Assert.Equal("157,5", r.TextBox_total_ttc.Text)
                Assert.Equal("131,25", r.TextBox_total_ht.Text)

                ' A successful save closes the window and clears both numeric plate boxes of the
                ' main window.
                r.Button_valider.PerformClick()

                Assert.True(r.IsDisposed)
                Assert.Equal("", Forms.Defaut_form.searchimmat_TBox_immat1.Text)
                Assert.Equal("", Forms.Defaut_form.searchimmat_TBox_immat2.Text)

                Forms.Defaut_form.searchimmat_TBox_immat1.Text = "777"
                Forms.Defaut_form.searchimmat_TBox_immat2.Text = "1"
                ' A second search opens a fresh window whose invoice number is 2, one past the
                ' saved repair.
                Forms.Defaut_form.Button_recherche_immat.PerformClick()
                Assert.Equal("2", Forms.reparation_new.TextBox_id_facture.Text)
            End Sub)
        ' The saved row keeps each field as entered, with the parts price as the text 57,50; the
        ' entry date is compared by day only, through SQLite date().
        Assert.Equal("12345-A-6|Renault|Clio|120000|Mécanique|Admin,Garage|57,50|100|157,5|131,25|50|Chèque|Chèque n° 42|" & Date.Today.ToString("yyyy-MM-dd"),
                     Sql("SELECT Immatriculation || '|' || [Marque véhicule] || '|' || [Modèle véhicule] || '|' || Km || '|' || [Nature des travaux] || '|' || [Personne en charge] || '|' || [Prix Pièces] || '|' || [Prix main d'oeuvre] || '|' || [Total TTC] || '|' || [Total  HT] || '|' || Avance || '|' || [Méthode de paiement] || '|' || [infos paiement] || '|' || date([Date d'entrée]) FROM activites WHERE ID = 1"))
        ' Each added part is a Pieces_activite row tied to the repair by ID_facture.
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM Pieces_activite WHERE ID_facture = '000001'"))
    End Sub

    <Fact>
    Public Sub PieceAjouteePuisSupprimee_SuitLeTotal()
        Run(Sub()
                Dim r = NouvelleReparation()
                AllerAuxPieces(r)
                ' 3 × 12,50 gives the line price 37,50.
                AjouterPiece(r, "Filtre à huile", "3", "12,50")
                Assert.Equal("Filtre à huile/Bosch", r.Label_piece_concatener.Text)
                Assert.Equal("37,50", r.TextBox_total_pu.Text)
                ' 2 × 10 = 20 more brings the parts total to 37,50 + 20 = 57,50.
                AjouterPiece(r, "Filtre à air", "2", "10")
                Assert.Equal("57,50", r.Label_total_piece.Text)

                ' Double-clicking the first line removes it, with any confirmation answered Yes;
                ' both totals drop to 20.
                Declencher(r.DataGridView_list_pieces, "OnCellDoubleClick", New DataGridViewCellEventArgs(2, 0))

                Assert.Equal("20", r.Label_total_piece.Text)
                Assert.Equal("20", r.TextBox_prix_pieces.Text)
            End Sub)
        ' The part row carries ID_facture 000001 even though the repair itself was never saved;
        ' only the air filter line is left.
        Assert.Equal("Filtre à air/Mann|2|10|20", Sql("SELECT pieces || '|' || qte_piece || '|' || Prix_unit || '|' || Prix_piece FROM Pieces_activite WHERE ID_facture = '000001'"))
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM Pieces_activite"))
    End Sub

    <Fact>
    Public Sub ChampObligatoireVide_Refuse()
        Run(Sub()
                ' Brand, model and work type are given, but km, the person in charge and the
                ' payment are not. Saving on the billing tab is refused with one message, and
                ' nothing is written.
                Dim r = NouvelleReparation()
                r.ComboBox_Marque_vhl.SelectedItem = "Renault"
                r.ComboBox_modele_vhl.SelectedItem = "Clio"
                r.ComboBox_nature_travaux.SelectedItem = "Mécanique"
                AllerAuxPieces(r)
                r.Button_suivant.PerformClick()
                r.Button_valider.PerformClick()
                Assert.False(r.IsDisposed)
            End Sub)
        Assert.Equal({"Veuillez remplir tous les champs obligatoires. "}, Messages)
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM activites"))
    End Sub

    <Fact>
    Public Sub ChampsNumeriques_ChiffresEtUneVirgule()
        Run(Sub()
                Dim r = NouvelleReparation()
                r.TextBox_avance.Text = ""
                ' Traced key by key: 1 and 2 pass and the letter is rejected with one
                ' ERROR_TEXTBOX_NUM box. The first comma passes, then 5. The second comma is
                ' dropped without a box and 0 passes, leaving 12,50.
                Taper(r.TextBox_avance, "12a,5,0")
                Assert.Equal("12,50", r.TextBox_avance.Text)
            End Sub)
        Assert.Equal({Mecano_plus.ERROR_TEXTBOX_NUM}, Messages)
    End Sub

    <Fact>
    Public Sub Facture_ReprendLesPiecesEtLesTotauxAuTauxDeTva()
        Run(Sub()
                Dim r = NouvelleReparation()
                ' The rate is set before any amount is entered: HT = 157,5 / 1,1 = 143,18, and the
                ' window's remainder is (157,5 − 50) / 1,1 = 97,73.
                Settings.tva = 0.1
                RemplirEtAllerALaFacturation(r)
                Assert.Equal("143,18", r.TextBox_total_ht.Text)
                Assert.Equal("97,73", r.TextBox_reste.Text)
                r.Button_pdf.PerformClick()

                Dim f As Mecano_plus.Facture_view = Forms.Facture_view
                Assert.Same(Forms.Defaut_form, f.MdiParent)
                Assert.Equal("Facture N° 000001", f.Label_facture_titre.Text)
                Assert.Equal(2, f.DataGridView_detail_facture.Rows.Count)
                Assert.Equal("57,50", f.Label_factureview_pieces.Text)
                Assert.Equal("157,5", f.Label_factureview_total_TTC.Text)
                Assert.Equal("143,18", f.Label_factureview_totalHT.Text)
                Assert.Equal("14,32", f.Label_factureview_total_TVA.Text)
                ' The invoice shows TVA = 157,5 − 143,18 = 14,32. Its remainder is TTC less the
                ' advance, 107,5, not the window's HT-based 97,73.
                Assert.Equal("107,5", f.Label_factureview_reste.Text)

                ' The invoice window stays open while repair 1 is saved and repair 2 is made.
                r.Button_valider.PerformClick()
                Forms.Defaut_form.searchimmat_TBox_immat1.Text = "777"
                Forms.Defaut_form.searchimmat_TBox_immat2.Text = "1"
                Forms.Defaut_form.Button_recherche_immat.PerformClick()
                Dim r2 As Mecano_plus.reparation_new = Forms.reparation_new
                AllerAuxPieces(r2)
                AjouterPiece(r2, "Filtre à air", "2", "20")
                r2.Button_suivant.PerformClick()
                ' Opening the second repair's invoice disposes of the first invoice window rather
                ' than leaving two open.
                r2.Button_pdf.PerformClick()
                Assert.True(f.IsDisposed)
                Assert.Equal("Facture N° 2", Forms.Facture_view.Label_facture_titre.Text)
                ' 2 × 20 gives the single line price 40.
                Assert.Equal({"Filtre à air/Mann 40"}, Lignes(Forms.Facture_view.DataGridView_detail_facture, "pieces", "Prix_piece"))
            End Sub)
    End Sub

    ' Parts added to a repair that is then cancelled are not those of the next repair.
    <Fact>
    Public Sub Annuler_LesPiecesNePassentPasALaReparationSuivante()
        Run(Sub()
                Dim r = NouvelleReparation()
                AllerAuxPieces(r)
                AjouterPiece(r, "Filtre à huile", "3", "12,50")
                r.Button_annuler.PerformClick()

                ' The cancel did not clear the plate boxes, so the same search opens a new window,
                ' again numbered 000001 since nothing was saved.
                Forms.Defaut_form.Button_recherche_immat.PerformClick()
                Dim r2 As Mecano_plus.reparation_new = Forms.reparation_new
                Assert.Equal("000001", r2.TextBox_id_facture.Text)
                Assert.Empty(Lignes(r2.DataGridView_list_pieces, "pieces"))
            End Sub)
        ' Cancelling deleted the part rows of the cancelled repair.
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM Pieces_activite"))
    End Sub

    ' With no payment method the insert fails: the error is shown and the repair stays open.
    <Fact>
    Public Sub EnregistrementEnEchec_LaReparationResteOuverte()
        Run(Sub()
                Dim r = NouvelleReparation()
                r.ComboBox_Marque_vhl.SelectedItem = "Renault"
                r.ComboBox_modele_vhl.SelectedItem = "Clio"
                r.TextBox_km.Text = "120000"
                r.ComboBox_nature_travaux.SelectedItem = "Mécanique"
                r.ComboBox_owner.SelectedItem = "Admin,Garage"
                AllerAuxPieces(r)
                r.Button_suivant.PerformClick()
                ' Every required field is filled except the payment method. The failed insert
                ' keeps the typed values and leaves the plate in the main window, which only a
                ' successful save clears.
                r.Button_valider.PerformClick()
                Assert.False(r.IsDisposed)
                Assert.Equal("120000", r.TextBox_km.Text)
                Assert.Equal("12345", Forms.Defaut_form.searchimmat_TBox_immat1.Text)
            End Sub)
        Assert.StartsWith("Une erreur s'est produite lors de l'ajout de données.", Messages.Single())
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM activites"))
    End Sub

    ' Labour alone, no part: the invoice still shows the totals, HT being TTC / 1,2.
    <Fact>
    Public Sub Facture_MainDOeuvreSeule_MontreLesTotaux()
        Run(Sub()
                Dim r = NouvelleReparation()
                AllerAuxPieces(r)
                r.Button_suivant.PerformClick()
                r.TextBox_prix_mo.Text = "120"
                Assert.Equal("100", r.TextBox_total_ht.Text)
                r.Button_pdf.PerformClick()

                Dim f As Mecano_plus.Facture_view = Forms.Facture_view
                Assert.Equal({"120", "100", "20", "0"}, {f.Label_factureview_total_TTC.Text, f.Label_factureview_totalHT.Text, f.Label_factureview_total_TVA.Text, f.Label_factureview_pieces.Text})
            End Sub)
    End Sub

    ''' <summary>
    ''' Gets a PDF's text through the pdftotext tool, which must be on the path; "-" sends the text
    ''' to standard output, read as UTF-8 so accented words compare.
    ''' </summary>
    Private Function TexteDuPdf(pdf As String) As String
        Return Process.Start(New ProcessStartInfo("pdftotext", "-enc UTF-8 """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}).StandardOutput.ReadToEnd()
    End Function

    ' The first PDF with the settings' defaults (the logo shipped beside the program), the second
    ' after a logo and the company name are chosen in Options.
    <Fact>
    Public Sub Facture_EcritLePdfAvecLeLogoParDefautPuisLeLogoChoisi()
        ' Unique temporary names, so runs don't share files.
        Dim pdf As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pdf")
        Dim pdf2 As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pdf")
        Dim logo As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
        ' A blank 20 × 20 PNG serves as the logo chosen in Options.
        Using image As New Drawing.Bitmap(20, 20)
            image.Save(logo, Drawing.Imaging.ImageFormat.Png)
        End Using
        Run(Sub()
                Dim r = NouvelleReparation()
                RemplirEtAllerALaFacturation(r)
                r.Button_pdf.PerformClick()
                ' The path is queued before the click because the click blocks in the save dialog,
                ' which the Ui timer answers with the next queued path.
                Fichiers.Enqueue(pdf)
                Forms.Facture_view.Button_pdf.PerformClick()

                Forms.Defaut_form.Button_options.PerformClick()
                Dim options As Mecano_plus.Options_app = Forms.Options_app
                options.Button_options_facturation.PerformClick()
                Fichiers.Enqueue(logo)
                options.Button_change_logo.PerformClick()
                options.TextBox_company_name.Text = "Garage du Centre"
                options.Button_options_valider.PerformClick()
                ' The chosen logo is stored at Settings.logo_facture and is still a PNG; reading
                ' it through a memory stream keeps the file from staying open.
                Assert.True(IO.File.Exists(Settings.logo_facture))
                Assert.Equal(Drawing.Imaging.ImageFormat.Png.Guid, Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(Settings.logo_facture))).RawFormat.Guid)
                ' The invoice is opened again so that its PDF uses the company name just set.
                r.Button_pdf.PerformClick()
                Fichiers.Enqueue(pdf2)
                Forms.Facture_view.Button_pdf.PerformClick()
            End Sub)
        Dim texte As String = TexteDuPdf(pdf)
        Assert.Contains("Facture N° :000001", texte)
        Assert.Contains("Filtre à air/Mann", texte)
        Assert.Contains("157,5 dh", texte)
        Assert.Contains("Garage du Centre", TexteDuPdf(pdf2))
    End Sub
End Class
