''' <summary>
''' Tests the repairs list window over four activites rows whose entry dates are set relative to
''' today. The window is opened from the main window after logging in as admin. Each test checks
''' which plates the grid shows under the date filter, the plate filter and their refresh buttons.
''' Other tests check that filters still work after a failed query, and that a double-click opens
''' the detail view of the clicked repair.
''' </summary>
Public Class ReparationsListeTests

    ' Four repairs: ten days ago, two months ago, on the morning of the day six months ago, and the evening before it.
    Private ReadOnly sixMois As Date = Date.Today.AddMonths(-6)

    Private Function ListeDesReparations() As Mecano_plus.Reparation_admin
        Reset("Admin", "activites")
        Dim dates = {Date.Today.AddDays(-10).AddHours(9), Date.Today.AddMonths(-2).AddHours(14), sixMois.AddHours(10.5), sixMois.AddMinutes(-1)}
        Dim plaques = {"111-A-1", "222-B-6", "333-A-1", "444-D-6"}
        For i = 0 To 3
            ' Dates are stored as yyyy-MM-dd HH:mm:ss text through positional parameters.
            Sql("INSERT INTO activites (ID, Immatriculation, [Date d'entrée]) VALUES (?, ?, ?)", i + 1, plaques(i), dates(i).ToString("yyyy-MM-dd HH:mm:ss"))
        Next
        FenetrePrincipaleTests.Connecter("admin", "admin")
        Forms.Defaut_form.Button_reparations.PerformClick()
        Return Forms.Reparation_admin
    End Function

    Private Function Plaques(liste As Mecano_plus.Reparation_admin) As String()
        Return Lignes(liste.DataGridView_repar_admin, "Immatriculation")
    End Function

    <Fact>
    Public Sub FiltreDate_DepuisLaPeriodeParDefautPuisDepuisUnJour()
        Run(Sub()
                Dim liste = ListeDesReparations()
                Dim colonnes = liste.DataGridView_repar_admin.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Name).ToArray()
                ' The grid has 27 columns, with ID and plate first.
                Assert.Equal({"ID", "Immatriculation"}, colonnes.Take(2))
                Assert.Equal(27, colonnes.Length)
                ' By default only the rows from ten days and two months ago are shown, and the
                ' counter says 2.
                Assert.Equal({"111-A-1", "222-B-6"}, Plaques(liste))
                Assert.Equal("2 enregistrement(s) trouvée(s)", Forms.Defaut_form.Defaut_counter.Text)

                ' From the six-month day the 10:30 row joins, while the row one minute earlier
                ' stays out.
                liste.filtre_date.Value = sixMois
                Assert.Equal({"111-A-1", "222-B-6", "333-A-1"}, Plaques(liste))

                liste.Button_refresh_date.PerformClick()
                ' The date refresh leaves no row for these dates.
                Assert.Empty(Plaques(liste))
            End Sub)
    End Sub

    <Fact>
    Public Sub FiltreImmatriculation_RestreintPuisRafraichit()
        Run(Sub()
                Dim liste = ListeDesReparations()
                ' The plate filter ignores case and the default period, so the six-month-old
                ' 333-A-1 matches.
                liste.filtre_immat.Text = "-a-"
                Assert.Equal({"111-A-1", "333-A-1"}, Plaques(liste))
                Assert.Equal("2 enregistrement(s) trouvée(s)", Forms.Defaut_form.Defaut_counter.Text)

                liste.Button_refresh_immat.PerformClick()
                Assert.Equal(4, Plaques(liste).Length)
            End Sub)
    End Sub

    ' A query that fails (the table is missing for a while) leaves the connection closed, so the
    ' next filter runs: after the opening of the list, then after the plate filter.
    <Fact>
    Public Sub RequeteEnEchec_LesFiltresSuivantsFonctionnent()
        Run(Sub()
                Dim liste = ListeDesReparations()
                liste.Close()
                ' Opening the list while the table is gone fails with a message, yet the window
                ' still opens and its plate filter then works.
                SansLaTable("activites", Sub() Forms.Defaut_form.Button_reparations.PerformClick())
                liste = Forms.Reparation_admin
                liste.filtre_immat.Text = "-b-"
                Assert.Equal({"222-B-6"}, Plaques(liste))

                ' After a plate filter fails, the date filter still works and shows the three rows
                ' from the six-month day onward.
                SansLaTable("activites", Sub() liste.filtre_immat.Text = "-a-")
                liste.filtre_date.Value = sixMois
                Assert.Equal({"111-A-1", "222-B-6", "333-A-1"}, Plaques(liste))
            End Sub)
        ' Each message is SQLite's missing-table error.
        Assert.All(Messages, Sub(m) Assert.Contains("no such table", m))
    End Sub

    <Fact>
    Public Sub DoubleClic_AfficheLaReparationPuisUneAutre()
        Run(Sub()
                Dim liste = ListeDesReparations()
                ' Column 1, row 1 is the second row, 222-B-6; the view shows only that repair.
                Declencher(liste.DataGridView_repar_admin, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 1))

                Dim vue As Mecano_plus.Reparations_view = Forms.Reparations_view
                Assert.Same(Forms.Defaut_form, vue.MdiParent)
                Assert.Equal(1, vue.DataGridView_reparation.Rows.Count)
                Assert.Equal("222-B-6", vue.DataGridView_reparation.Rows(0).Cells("Immatriculation").Value)

                ' A second double-click brings a view for 111-A-1 to the front as the active child
                ' window.
                Declencher(liste.DataGridView_repar_admin, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
                vue = Forms.Reparations_view
                Assert.Same(vue, Forms.Defaut_form.ActiveMdiChild)
                Assert.Equal("111-A-1", vue.DataGridView_reparation.Rows(0).Cells("Immatriculation").Value)
            End Sub)
        Assert.Empty(Messages)
    End Sub
End Class
