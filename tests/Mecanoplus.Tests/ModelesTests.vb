''' <summary>
''' Tests the vehicle models list and its detail window, opened through the main menu.
''' ListeDesModeles resets the data with the given role, inserts three models and opens the list.
''' Modeles reads the grid back as "Marque Modele" strings, and DoubleCliquer raises the grid's
''' double-click on a row, which opens Modeles_vehicules_setting. The grid is sorted by brand, so
''' row 0 is Peugeot 208, row 1 Renault Clio and row 2 Renault Megane, and the tests pick rows by
''' these indexes.
''' </summary>
Public Class ModelesTests

    Private Function ListeDesModeles(role As String) As Mecano_plus.Modeles_vehicules
        Reset(role, "modeles_vhl")
        ' Two models share Renault and two have an empty end year, so the filter test and the
        ' update test can tell which rows were touched.
        Sql("INSERT INTO modeles_vhl (Marque, Modele, [Année de production], [Fin de production]) VALUES ('Renault', 'Clio', '1990', '2019'), ('Peugeot', '208', '2012', ''), ('Renault', 'Megane', '1995', '')")
        Forms.Defaut_form.Show()
        Forms.Defaut_form.Button_modeles.PerformClick()
        Return Forms.Modeles_vehicules
    End Function

    Private Function Modeles(liste As Mecano_plus.Modeles_vehicules) As String()
        Return Lignes(liste.DataGridView_modeles_vhl, "Marque", "Modele")
    End Function

    Private Sub DoubleCliquer(liste As Mecano_plus.Modeles_vehicules, ligne As Integer)
        ' Column 1 of row ligne, with the left button and a click count of 2; the protected
        ' OnCellMouseDoubleClick is called by name because a grid cell has no PerformClick.
        Declencher(liste.DataGridView_modeles_vhl, "OnCellMouseDoubleClick", New DataGridViewCellMouseEventArgs(1, ligne, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
    End Sub

    <Fact>
    Public Sub Liste_TrieeParMarqueEtFiltree()
        Run(Sub()
                Dim liste = ListeDesModeles("Admin")
                Assert.Equal({"Peugeot 208", "Renault Clio", "Renault Megane"}, Modeles(liste))
                ' The filter offers an empty entry first, then the brands in the order their rows
                ' were inserted, not in the sorted order of the grid.
                Assert.Equal({"", "Renault", "Peugeot"}, liste.ComboBox_filtre_marque.Items.Cast(Of String)())
                liste.ComboBox_filtre_marque.SelectedItem = "Renault"
                Assert.Equal({"Renault Clio", "Renault Megane"}, Modeles(liste))
                ' Selecting the empty entry removes the filter again.
                liste.ComboBox_filtre_marque.SelectedItem = ""
                Assert.Equal(3, Modeles(liste).Length)
            End Sub)
    End Sub

    ' The model window opened to add, then a row double-clicked: it offers update and delete.
    <Fact>
    Public Sub AjoutPuisDoubleClic_PasseEnModification()
        Run(Sub()
                Dim liste = ListeDesModeles("Admin")
                liste.Button_piece_add.PerformClick()
                ' The detail window was first opened to add; the double-click on row 1 (Clio) must
                ' switch it to update and delete.
                DoubleCliquer(liste, 1)
                Dim fiche As Mecano_plus.Modeles_vehicules_setting = Forms.Modeles_vehicules_setting
                Assert.Equal("Clio", fiche.TextBox_modele.Text)
                Assert.Equal({True, True, False}, {fiche.Button_update.Visible, fiche.Button_supprimer.Visible, fiche.Button_ajouter.Visible})
            End Sub)
    End Sub

    ' A data file without the models table: the error is shown and the screen opens empty.
    <Fact>
    Public Sub TableAbsente_ErreurSansPlantage()
        Run(Sub()
                Dim liste = ListeDesModeles("Admin")
                liste.Close()
                ' The click runs while the models table is missing. The SQLite "no such table"
                ' error is shown as a message, and the refresh afterwards reloads the three rows,
                ' so the screen came through the failure.
                SansLaTable("modeles_vhl", Sub() Forms.Defaut_form.Button_modeles.PerformClick())
                Forms.Modeles_vehicules.Button_refresh.PerformClick()
                Assert.Equal(3, Modeles(Forms.Modeles_vehicules).Length)
            End Sub)
        Assert.Contains("no such table", Messages(0))
    End Sub

    <Fact>
    Public Sub Ajouter_UnModeleEtSaRefusSansModele()
        Run(Sub()
                Dim liste = ListeDesModeles("Admin")
                Assert.True(liste.Button_piece_add.Visible)
                liste.Button_piece_add.PerformClick()
                Dim fiche As Mecano_plus.Modeles_vehicules_setting = Forms.Modeles_vehicules_setting
                Assert.Same(Forms.Defaut_form, fiche.MdiParent)
                fiche.ComboBox_marque.SelectedItem = "Peugeot"
                fiche.Button_ajouter.PerformClick()
                ' With a brand chosen but no model, the add is refused with the mandatory-fields
                ' message and the window stays open.
                Assert.Equal({"Veuillez remplir les champs obligatoires (Marque, Modèle) pour continuer "}, Messages)

                fiche.TextBox_modele.Text = "308"
                fiche.TextBox_datestart.Text = "2007"
                fiche.Button_ajouter.PerformClick()
                Assert.True(fiche.IsDisposed)
                Assert.Contains("Peugeot 308", Modeles(liste))
            End Sub)
        ' The start year is stored as the text typed.
        Assert.Equal("2007", Sql("SELECT [Année de production] FROM modeles_vhl WHERE Modele = '308' AND Marque = 'Peugeot'"))
    End Sub

    <Fact>
    Public Sub Modifier_LIdentifiantLieParPosition()
        Run(Sub()
                Dim liste = ListeDesModeles("Admin")
                DoubleCliquer(liste, 1)
                Dim fiche As Mecano_plus.Modeles_vehicules_setting = Forms.Modeles_vehicules_setting
                Assert.Equal("Clio", fiche.TextBox_modele.Text)
                fiche.TextBox_dateend.Text = "2024"
                fiche.Button_update.PerformClick()
                Assert.True(fiche.IsDisposed)
            End Sub)
        ' Clio's end year becomes 2024 while Megane's stays empty, which shows that the update's
        ' WHERE value reached only the Clio row.
        Assert.Equal("Clio 1990-2024", Sql("SELECT Modele || ' ' || [Année de production] || '-' || [Fin de production] FROM modeles_vhl WHERE Marque = 'Renault' AND Modele = 'Clio'"))
        Assert.Equal("", Sql("SELECT [Fin de production] FROM modeles_vhl WHERE Modele = 'Megane'"))
    End Sub

    <Fact>
    Public Sub Supprimer_ApresConfirmation()
        Run(Sub()
                Dim liste = ListeDesModeles("Admin")
                ' Row 0 is Peugeot 208, so the two Renault rows remain.
                DoubleCliquer(liste, 0)
                Forms.Modeles_vehicules_setting.Button_supprimer.PerformClick()
                Assert.Equal({"Renault Clio", "Renault Megane"}, Modeles(liste))
            End Sub)
        ' SQLite returns COUNT(*) as a 64-bit integer, hence 2L.
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM modeles_vhl"))
    End Sub

    <Fact>
    Public Sub RoleUser_SansAjoutEtFicheRefusee()
        Run(Sub()
                Dim liste = ListeDesModeles("User")
                Assert.False(liste.Button_piece_add.Visible)
                ' With the User role the add button is hidden, and a double-click gives
                ' ERROR_USERNOTADMIN and leaves the detail window disposed or hidden.
                DoubleCliquer(liste, 0)
                Assert.True(Forms.Modeles_vehicules_setting.IsDisposed OrElse Not Forms.Modeles_vehicules_setting.Visible)
            End Sub)
        Assert.Equal(Mecano_plus.ERROR_USERNOTADMIN, Messages(0))
    End Sub
End Class
