''' <summary>
''' Drives the parts catalogue window and the add and modification windows it opens. Each test seeds
''' Pieces_list through Catalogue and acts inside Run by clicking buttons and setting list
''' selections. It then checks the grid and the texts collected in Messages, and once Run returns,
''' the rows left in the data file. The seeded rows form two L3 groups, Filtres with two parts and
''' Freins with one, which the filter and edit tests count on.
''' </summary>
Public Class PiecesTests

    ''' <summary>
    ''' Empties only Pieces_list, so the three rows inserted here are the whole catalogue; the
    ''' window returned is the default instance shown by the main window's parts button.
    ''' </summary>
    Private Function Catalogue() As Mecano_plus.Pieces_gestion
        Reset("Admin", "Pieces_list")
        Sql("INSERT INTO Pieces_list (L1, L2, L3, L4, L5) VALUES ('Moteur', 'Filtration', 'Filtres', 'Filtre à huile', 'Bosch'), ('Moteur', 'Filtration', 'Filtres', 'Filtre à air', 'Mann'), ('Châssis', 'Freinage', 'Freins', 'Plaquettes', 'Brembo')")
        Forms.Defaut_form.Show()
        Forms.Defaut_form.Button_pieces.PerformClick()
        Return Forms.Pieces_gestion
    End Function

    ''' <summary>
    ''' L4 of each row shown, in grid order, leaving out the blank new row.
    ''' </summary>
    Private Function L4Affiches(c As Mecano_plus.Pieces_gestion) As String()
        Return Lignes(c.DataGridView_pieces, "L4")
    End Function

    <Fact>
    Public Sub Ajouter_ParLesListesEnCascade()
        Run(Sub()
                Dim c = Catalogue()
                c.Button_piece_add.PerformClick()
                Dim ajout As Mecano_plus.piece_add = Forms.piece_add
                Assert.Same(Forms.Defaut_form, ajout.MdiParent)
                ' Levels are chosen from L1 down to L5, and afterwards each text box must hold the
                ' value chosen for its level.
                ajout.ComboBox_filtre_L1.SelectedItem = "Moteur"
                ajout.ComboBox_filtre_L2.SelectedItem = "Filtration"
                ajout.ComboBox_filtre_L3.SelectedItem = "Filtres"
                ajout.ComboBox_filtre_L4.SelectedItem = "Filtre à air"
                ajout.ComboBox_filtre_L5.SelectedItem = "Mann"
                Assert.Equal({"Moteur", "Filtration", "Filtres", "Filtre à air", "Mann"}, {ajout.TextBox_L1.Text, ajout.TextBox_L2.Text, ajout.TextBox_L3.Text, ajout.TextBox_L4.Text, ajout.TextBox_L5.Text})
                ' Only L4 is changed, so the saved row keeps L1 to L3 and L5 of the Mann air
                ' filter, as the query after Run checks.
                ajout.TextBox_L4.Text = "Filtre à gasoil"
                ajout.Button_add.PerformClick()

                Assert.True(ajout.IsDisposed)
                Assert.Contains("Filtre à gasoil", L4Affiches(c))
                Assert.Equal("Les données ont été mis à jour.", Forms.Defaut_form.Defaut_counter.Text)
            End Sub)
        ' Exactly one box was shown: the success notice.
        Assert.Equal({"Les données ont été enregistrées avec succès"}, Messages)
        Assert.Equal("Moteur/Filtration/Filtres/Mann", Sql("SELECT L1 || '/' || L2 || '/' || L3 || '/' || L5 FROM Pieces_list WHERE L4 = 'Filtre à gasoil'"))
    End Sub

    <Fact>
    Public Sub Ajouter_SansL3_Refuse()
        Run(Sub()
                Dim c = Catalogue()
                c.Button_piece_add.PerformClick()
                Dim ajout As Mecano_plus.piece_add = Forms.piece_add
                ajout.TextBox_L1.Text = "Moteur"
                ajout.TextBox_L2.Text = "Filtration"
                ' With L3 empty the add is refused: the window stays open and the table keeps its
                ' three seeded rows.
                ajout.Button_add.PerformClick()
                Assert.False(ajout.IsDisposed)
            End Sub)
        Assert.Equal({"Veuillez indiquer au moins un items pour L1, L2 et L3 pour ajouter une nouvelle pièce."}, Messages)
        Assert.Equal(3L, Sql("SELECT COUNT(*) FROM Pieces_list"))
    End Sub

    <Fact>
    Public Sub Filtres_L3PuisL4()
        Run(Sub()
                Dim c = Catalogue()
                ' A Freins row with the same L4 as a Filtres row; after refresh the L3 list holds
                ' each value once, Filtres then Freins.
                Sql("INSERT INTO Pieces_list (L1, L2, L3, L4, L5) VALUES ('Châssis', 'Freinage', 'Freins', 'Filtre à air', 'Valeo')")
                c.Button_refresh.PerformClick()
                Assert.Equal({"Filtres", "Freins"}, c.ComboBox_filtre1.Items.Cast(Of String)())
                c.ComboBox_filtre1.SelectedItem = "Filtres"
                Assert.Equal({"Filtre à huile", "Filtre à air"}, L4Affiches(c))
                Assert.Equal({"Filtre à huile", "Filtre à air"}, c.ComboBox_filtre2.Items.Cast(Of String)())
                ' The L4 choice narrows within the chosen L3, so only the Mann row is left, not
                ' the Valeo one.
                c.ComboBox_filtre2.SelectedItem = "Filtre à air"
                Assert.Equal({"Filtre à air Mann"}, Lignes(c.DataGridView_pieces, "L4", "L5"))

                ' Refresh drops both filters and shows all four rows; the L3 list is rebuilt with
                ' two items, not added to.
                c.Button_refresh.PerformClick()
                Assert.Equal(4, L4Affiches(c).Length)
                Assert.Equal(2, c.ComboBox_filtre1.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub ModifierPuisSupprimer_ApresConfirmation()
        Run(Sub()
                Dim c = Catalogue()
                ' DataGridViewCellEventArgs takes the column, then the row, so this opens the
                ' first row, the oil filter.
                Declencher(c.DataGridView_pieces, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
                Dim fiche As Mecano_plus.piece_modification = Forms.piece_modification
                Assert.Equal("Filtre à huile", fiche.TextBox_L4.Text)
                fiche.TextBox_L5.Text = "Purflux"
                fiche.Button_modifier.PerformClick()
                Assert.True(fiche.IsDisposed)

                Declencher(c.DataGridView_pieces, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 1))
                ' The second row is the air filter; any confirmation box is answered Yes, the
                ' Reponse that Reset restores.
                Forms.piece_modification.Button_supprimer.PerformClick()
                Assert.Equal({"Filtre à huile", "Plaquettes"}, L4Affiches(c))
            End Sub)
        Assert.Equal("Purflux", Sql("SELECT L5 FROM Pieces_list WHERE L4 = 'Filtre à huile'"))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM Pieces_list WHERE L4 = 'Filtre à air'"))
    End Sub
End Class
