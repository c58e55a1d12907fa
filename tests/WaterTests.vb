Imports System.Drawing
Imports System.IO
Imports Obmetor.Common
Imports PrideLio
Imports Xunit

Public Class WaterTests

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
    Private Shared Function NouvelleBase() As DataSet
        Dim bdd1 As DataSet = mainForm.Bdd1
        For Each table As DataTable In bdd1.Tables
            table.Clear()
        Next
        For Each aqua In {New Object() {1, "Amazone", "Amazonien"}, New Object() {2, "Récif", "Eau de mer"}}
            Dim ligne = bdd1.Tables("Aquarium").NewRow()
            ligne("numIdAqua") = aqua(0)
            ligne("nom") = aqua(1)
            ligne("type") = aqua(2)
            ligne("statut") = "Actif"
            bdd1.Tables("Aquarium").Rows.Add(ligne)
        Next
        Return bdd1
    End Function

    Private Shared Function Champ(Of T As Control)(f As Form, nom As String) As T
        Return CType(f.Controls.Find(nom, True)(0), T)
    End Function

    Private Shared Function Detail(numIdAqua As String) As FrmParametresEauDetail
        Dim f As New FrmParametresEauDetail With {.inputModeOuverture = ConstantesCommunes.MODE_CREATION, .inputNumIdAqua = numIdAqua}
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub LesSeuilsDuBacMarquentLaListeEtLHistorique()
        Dim bdd1 = NouvelleBase()
        Dim seuils = bdd1.Tables("ParametreEauSeuils").NewRow()
        seuils("numIdAqua") = 1
        seuils("tempMin") = 24
        seuils("tempMax") = 28
        bdd1.Tables("ParametreEauSeuils").Rows.Add(seuils)
        For Each analyse In {New Object() {1, 26D}, New Object() {2, 31D}}
            Dim ligne = bdd1.Tables("ParametreEau").NewRow()
            ligne("numIdParametreEau") = analyse(0)
            ligne("numIdAqua") = 1
            ligne("date") = "1" & analyse(0).ToString & "/12/2026"
            ligne("temp") = analyse(1)
            ligne("CO2") = 0
            ligne("statut") = "Actif"
            bdd1.Tables("ParametreEau").Rows.Add(ligne)
        Next

        Dim liste As New FrmParametresEauListe With {.inputNumIdAqua = "1"}
        liste.Show()
        Dim grille = Champ(Of DataGridView)(liste, "dgvMesures")
        Dim couleurs = grille.Rows.Cast(Of DataGridViewRow).ToDictionary(Function(r) r.Cells("tempDataGridViewTextBoxColumn").Value.ToString, Function(r) r.Cells("tempDataGridViewTextBoxColumn").Style.ForeColor)
        Dim graphique As New frmParametresEauGraphique With {.inputNumIdAqua = "1", .inputNomAqua = "Amazone"}
        graphique.Show()
        Dim courbes = Champ(Of ZedGraph.ZedGraphControl)(graphique, "ZedGraphControl1").GraphPane.CurveList
        graphique.Close()
        liste.Close()

        Assert.Equal(Color.Red, couleurs("31"))
        Assert.NotEqual(Color.Red, couleurs("26"))
        ' L'historique de la température suit les deux mesures entre ses lignes de seuils.
        Assert.Equal({26.0, 31.0}, Enumerable.Range(0, 2).Select(Function(i) courbes("°C").Points(i).Y))
        Assert.Equal({24.0, 24.0}, Enumerable.Range(0, 2).Select(Function(i) courbes("Température min").Points(i).Y))
        Assert.Equal({28.0, 28.0}, Enumerable.Range(0, 2).Select(Function(i) courbes("Température max").Points(i).Y))
    End Sub

    <Fact>
    Public Sub LesSeuilsEnMgLReviennentAvecLeurUnite()
        NouvelleBase()
        Dim seuils As New FrmParametresEauSeuils With {.inputNumIdAqua = "1"}
        seuils.Show()
        For Each mesure In {New Object() {"GH", 100, 150}, New Object() {"KH", 30, 40}}
            Champ(Of CheckBox)(seuils, mesure(0).ToString()).Checked = True
            Champ(Of ComboBox)(seuils, "cbxUnit" & mesure(0).ToString()).SelectedItem = ConstantesCommunes.MGL
            Champ(Of NumericUpDown)(seuils, "txt" & mesure(0).ToString() & "Min").Value = CDec(mesure(1))
            Champ(Of NumericUpDown)(seuils, "txt" & mesure(0).ToString() & "Max").Value = CDec(mesure(2))
        Next
        Champ(Of Button)(seuils, "btnEnregistrer").PerformClick()
        seuils.Close()

        seuils = New FrmParametresEauSeuils With {.inputNumIdAqua = "1"}
        seuils.Show()
        Dim relus = {"txtGHMin", "txtGHMax", "txtKHMin", "txtKHMax"}.Select(Function(n) Champ(Of NumericUpDown)(seuils, n).Value).ToArray()
        Dim unites = {"cbxUnitGH", "cbxUnitKH"}.Select(Function(n) Champ(Of ComboBox)(seuils, n).SelectedItem).ToArray()
        seuils.Close()

        Assert.Equal({100D, 150D, 30D, 40D}, relus)
        Assert.Equal(New Object() {"mg/L", "mg/L"}, unites)
    End Sub

    <Fact>
    Public Sub LaFicheCalculeLeCO2DuPHEtDuKH()
        NouvelleBase()
        Dim f = Detail("1")
        Champ(Of NumericUpDown)(f, "txtPH").Value = 7.5D
        Champ(Of NumericUpDown)(f, "txtKH").Value = 5
        Dim texte = Champ(Of Label)(f, "lblValeursCalculees").Text
        f.Close()

        ' 3 × 5 dKH × 10^(7 − 7,5)
        Assert.Equal("Valeurs calculées :" & Environment.NewLine & "CO2 = 4,74 mg/L", texte)
    End Sub

    <Fact>
    Public Sub SurUnBacDEauDeMerLaFicheMontreLesMesuresMarines()
        NouvelleBase()
        Dim f = Detail("2")
        Champ(Of NumericUpDown)(f, "txtKH").Value = 8
        Dim vus = {"txtDensite", "txtSalinite", "txtCalcium", "txtChlore", "txtPotassium"}.Select(Function(n) Champ(Of Control)(f, n).Visible).ToArray()
        Dim alcalinite = Champ(Of NumericUpDown)(f, "txtAlcalin").Value
        Dim unite = Champ(Of Label)(f, "lblUniteConductivite").Text
        f.Close()

        Assert.Equal({True, True, True, False, False}, vus)
        ' L'alcalinité suit le KH : 8 dKH / 2,8.
        Assert.Equal(2.86D, alcalinite)
        Assert.Equal("mS/cm", unite)
    End Sub

End Class
