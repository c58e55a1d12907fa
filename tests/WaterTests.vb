Imports System.Drawing
Imports System.IO
Imports Obmetor.Common
Imports PrideLio
Imports Xunit

Public Class WaterTests

    ''' <summary>
    ''' Runs once, before any test in the class, and points the base file at a fresh random folder
    ''' under the temp path, so each run starts from its own bdd.xml instead of an existing one.
    ''' </summary>
    Shared Sub New()
        Dim dossier = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dossier)
        ConstantesCommunes.CHEMIN_LOCAL_BDD_XML = Path.Combine(dossier, "bdd.xml")
        ' Fermer une fiche crée la fenêtre principale, qui relit bdd.xml et vide la base : c'est fait
        ' ici, avant que les tests la remplissent et lient leurs listes à ses lignes.
        Dim premiere As New Presentation.FormBase
        premiere.Show()
        premiere.Close()
    End Sub

    ' Un bac d'eau douce (1) et un bac d'eau de mer (2), sans autre donnée.
    Private Shared Sub NouvelleBase()
        ViderLaBase()
        ' The tank type is what the later tests rely on: tank 1's "Amazonien" gets the freshwater
        ' fields and tank 2's "Eau de mer" gets the marine ones.
        Ajoute("Aquarium", "numIdAqua", 1, "nom", "Amazone", "type", "Amazonien", "statut", "Actif")
        Ajoute("Aquarium", "numIdAqua", 2, "nom", "Récif", "type", "Eau de mer", "statut", "Actif")
    End Sub

    Private Shared Function Detail(numIdAqua As String) As FrmParametresEauDetail
        ' Opens the detail form in creation mode for the given tank, so each test fills a new
        ' measure from blank fields.
        Dim f As New FrmParametresEauDetail With {.inputModeOuverture = ConstantesCommunes.MODE_CREATION, .inputNumIdAqua = numIdAqua}
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub LesSeuilsDuBacMarquentLaListeEtLHistorique()
        NouvelleBase()
        ' Only temperature and GH get thresholds, with GH limits in mg/L.
        Ajoute("ParametreEauSeuils", "numIdAqua", 1, "tempMin", 24, "tempMax", 28, "GHMin", 50, "GHMax", 150, "unitGH", "mg/L")
        ' GH en TH face à des seuils en mg/L : 10 TH font 100 mg/L, 20 TH font 200 mg/L.
        For Each analyse In {New Object() {1, 26D, 10D}, New Object() {2, 31D, 20D}}
            ' The id is prefixed with "1" to build the day of the date, so the two measures fall
            ' on consecutive days and keep a fixed order on the history axis.
            Ajoute("ParametreEau", "numIdParametreEau", analyse(0), "numIdAqua", 1, "date", "1" & analyse(0).ToString & "/12/2026", "temp", analyse(1), "GH", analyse(2), "unitGH", "TH", "CO2", 0, "statut", "Actif")
        Next

        Dim liste As New FrmParametresEauListe With {.inputNumIdAqua = "1"}
        liste.Show()
        Dim grille = Champ(Of DataGridView)(liste, "dgvMesures")
        ' Rows are keyed by the displayed temperature text, so the two measures need distinct
        ' values or ToDictionary throws on the duplicate key.
        Dim couleurs = grille.Rows.Cast(Of DataGridViewRow).ToDictionary(Function(r) r.Cells("tempDataGridViewTextBoxColumn").Value.ToString, Function(r) r.Cells("tempDataGridViewTextBoxColumn").Style.ForeColor)
        Dim couleursGH = grille.Rows.Cast(Of DataGridViewRow).ToDictionary(Function(r) r.Cells("GHDataGridViewTextBoxColumn").Value.ToString, Function(r) r.Cells("GHDataGridViewTextBoxColumn").Style.ForeColor)
        Dim graphique As New frmParametresEauGraphique With {.inputNumIdAqua = "1", .inputNomAqua = "Amazone"}
        graphique.Show()
        ' The curve list is taken before the form closes and then looked up by curve label in the
        ' asserts.
        Dim courbes = Champ(Of ZedGraph.ZedGraphControl)(graphique, "ZedGraphControl1").GraphPane.CurveList
        graphique.Close()
        liste.Close()

        ' 31 is above tempMax 28 and is drawn in red, while 26 lies inside 24–28; GH 20 TH gives
        ' 200 mg/L, above the 150 maximum, while 10 TH gives 100 mg/L, inside 50–150.
        Assert.Equal(Color.Red, couleurs("31"))
        Assert.NotEqual(Color.Red, couleurs("26"))
        Assert.Equal(Color.Red, couleursGH("20"))
        Assert.NotEqual(Color.Red, couleursGH("10"))
        ' L'historique de la température suit les deux mesures entre ses lignes de seuils.
        Assert.Equal({26.0, 31.0}, Enumerable.Range(0, 2).Select(Function(i) courbes("°C").Points(i).Y))
        ' Each threshold line has one point per measure, so two points sit at the flat minimum of
        ' 24 and two at the maximum of 28.
        Assert.Equal({24.0, 24.0}, Enumerable.Range(0, 2).Select(Function(i) courbes("Température min").Points(i).Y))
        Assert.Equal({28.0, 28.0}, Enumerable.Range(0, 2).Select(Function(i) courbes("Température max").Points(i).Y))
    End Sub

    <Fact>
    Public Sub LesSeuilsEnregistresReviennentAvecLeurUniteEtSuiventLeTypeDEau()
        NouvelleBase()
        Dim seuils As New FrmParametresEauSeuils With {.inputNumIdAqua = "1"}
        seuils.Show()
        ' With nothing set yet, saving is disabled, and tank 1 (freshwater) shows chlorine but
        ' hides density.
        Assert.False(Champ(Of Button)(seuils, "btnEnregistrer").Enabled)
        Assert.False(Champ(Of NumericUpDown)(seuils, "txtDensiteMin").Visible)
        Assert.True(Champ(Of NumericUpDown)(seuils, "txtChloreMin").Visible)
        Champ(Of CheckBox)(seuils, "temp").Checked = True
        Champ(Of NumericUpDown)(seuils, "txtTempMin").Value = 24
        Champ(Of NumericUpDown)(seuils, "txtTempMax").Value = 28
        ' GH et KH en mg/L : leurs seuils dépassent le maximum de l'unité par défaut.
        For Each mesure In {New Object() {"GH", 100, 150}, New Object() {"KH", 30, 40}}
            Champ(Of CheckBox)(seuils, mesure(0).ToString()).Checked = True
            ' The unit is chosen before Min and Max are written, because setting a NumericUpDown's
            ' Value outside its Minimum–Maximum range throws, and 100–150 only fits once mg/L is
            ' selected.
            Champ(Of ComboBox)(seuils, "cbxUnit" & mesure(0).ToString()).SelectedItem = ConstantesCommunes.MGL
            Champ(Of NumericUpDown)(seuils, "txt" & mesure(0).ToString() & "Min").Value = CDec(mesure(1))
            Champ(Of NumericUpDown)(seuils, "txt" & mesure(0).ToString() & "Max").Value = CDec(mesure(2))
        Next
        Assert.True(Champ(Of Button)(seuils, "btnEnregistrer").Enabled)
        Champ(Of Button)(seuils, "btnEnregistrer").PerformClick()
        seuils.Close()

        ' A second, new form has to read the saved thresholds back, which shows the save reached
        ' the base and was not only kept in the first form.
        seuils = New FrmParametresEauSeuils With {.inputNumIdAqua = "1"}
        seuils.Show()
        Assert.True(Champ(Of CheckBox)(seuils, "temp").Checked)
        Assert.Equal(24D, Champ(Of NumericUpDown)(seuils, "txtTempMin").Value)
        Assert.True(Champ(Of NumericUpDown)(seuils, "txtTempMax").Enabled)
        ' pH was never checked, so its maximum stays disabled while the checked temperature keeps
        ' its fields enabled.
        Assert.False(Champ(Of NumericUpDown)(seuils, "txtPHMax").Enabled)
        Assert.Equal({100D, 150D, 30D, 40D}, {"txtGHMin", "txtGHMax", "txtKHMin", "txtKHMax"}.Select(Function(n) Champ(Of NumericUpDown)(seuils, n).Value))
        Assert.Equal(New Object() {"mg/L", "mg/L"}, {"cbxUnitGH", "cbxUnitKH"}.Select(Function(n) Champ(Of ComboBox)(seuils, n).SelectedItem))
        ' Le bac d'eau de mer choisi, la fiche montre ses mesures marines.
        Champ(Of ComboBox)(seuils, "cbxAquarium").SelectedValue = 2
        Assert.True(Champ(Of NumericUpDown)(seuils, "txtDensiteMin").Visible)
        Assert.False(Champ(Of NumericUpDown)(seuils, "txtChloreMin").Visible)
        seuils.Close()
    End Sub

    <Fact>
    Public Sub LeGraphiqueDeCompatibiliteMetChaqueBarreSousSonEspece()
        NouvelleBase()
        ' Species limits live in this shared table, so the added row is removed again at the end
        ' of the test to leave the table as it was.
        Dim limites = mainForm.BddTemp1.Tables("lstPoissons")
        ' "Aaa sans" gets no row of limits, while "Bbb avec" gets GH 5–15, which gives the chart
        ' one species with a bar and one without.
        Ajoute("Poisson", "numIdPoisson", 1, "nomSci", "Aaa sans", "numIdAqua", 1, "statut", "Actif")
        Ajoute("Poisson", "numIdPoisson", 2, "nomSci", "Bbb avec", "numIdAqua", 1, "statut", "Actif")
        Dim ligne = limites.NewRow()
        ligne("nomSci") = "Bbb avec"
        ligne("GHMin") = 5
        ligne("GHMax") = 15
        limites.Rows.Add(ligne)
        ' Un GH mesuré de 17,848 TH vaut 10 °dGH, l'unité des fiches d'espèces.
        Dim f As New frmParametresEauGraphiqueCompatibilite With {.inputNumIdAqua = "1", .inputPoissonsPlantes = "POISSONS", .inputGH = 17.848, .inputUnitGH = ConstantesCommunes.TH}
        f.Show()
        Dim courbes = Champ(Of ZedGraph.ZedGraphControl)(f, "ZedGraphControl1").GraphPane.CurveList
        f.Close()
        limites.Rows.Remove(ligne)

        ' La barre de GH de la seconde espèce reste sous son nom, la troisième case de l'axe.
        Assert.Equal({0.0, ZedGraph.PointPair.Missing, 5.0}, Enumerable.Range(0, courbes("GH").Points.Count).Select(Function(i) courbes("GH").Points(i).Y))
        ' Compared to six decimal places because the TH-to-dGH conversion yields a floating value
        ' near 10 rather than exactly 10.
        Assert.Equal(10.0, courbes("GH mesuré").Points(0).Y, 6)
    End Sub

    <Fact>
    Public Sub LaFicheCalculeLeCO2DuPHEtDuKH()
        NouvelleBase()
        Dim f = Detail("1")
        Dim ph = Champ(Of NumericUpDown)(f, "txtPH")
        ' pH 7.5 is the value in the CO2 formula checked below.
        ph.Value = 7.5D
        ' Un chiffre seul tapé une seconde fois dans la case compte aussi : 9 puis 5.
        For Each chiffre In {"9", "5"}
            Taper(Champ(Of NumericUpDown)(f, "txtKH"), chiffre)
            ' Moving focus to pH after each digit makes the KH box lose focus, which is when a
            ' NumericUpDown takes its typed text as its value.
            ph.Focus()
        Next
        Dim texte = Champ(Of Label)(f, "lblValeursCalculees").Text
        f.Close()

        ' 3 × 5 dKH × 10^(7 − 7,5)
        Assert.Equal("Valeurs calculées :" & Environment.NewLine & "CO2 = 4,74 mg/L", texte)
    End Sub

    <Fact>
    Public Sub SurUnBacDEauDeMerLaFicheMontreLesMesuresMarines()
        NouvelleBase()
        Dim f = Detail("2")
        ' On the marine tank, KH 8 is the input from which alkalinity is derived.
        Champ(Of NumericUpDown)(f, "txtKH").Value = 8
        ' The array keeps this order, so the expected pattern means density, salinity and calcium
        ' are shown while chlorine and potassium are hidden.
        Dim vus = {"txtDensite", "txtSalinite", "txtCalcium", "txtChlore", "txtPotassium"}.Select(Function(n) Champ(Of Control)(f, n).Visible).ToArray()
        Dim alcalinite = Champ(Of NumericUpDown)(f, "txtAlcalin").Value
        Dim unite = Champ(Of Label)(f, "lblUniteConductivite").Text
        f.Close()

        Assert.Equal({True, True, True, False, False}, vus)
        ' L'alcalinité suit le KH : 8 dKH / 2,8.
        Assert.Equal(2.86D, alcalinite)
        ' The marine tank shows conductivity in mS/cm.
        Assert.Equal("mS/cm", unite)
    End Sub

End Class
