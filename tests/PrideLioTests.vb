Imports System.IO
Imports Obmetor.Common
Imports PrideLio
Imports Xunit

' Les formulaires WinForms de Mono ne supportent pas d'être créés sur plusieurs fils à la fois : les tests tournent l'un après l'autre.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class PrideLioTests

    ' Sous le testhost, Application.StartupPath est le dossier du SDK : bdd.xml va dans un dossier temporaire et
    ' les données de référence sont lues dans le Obmetor.Database.dll construit.
    Shared Sub New()
        Dim dossier = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dossier)
        ConstantesCommunes.CHEMIN_LOCAL_BDD_XML = Path.Combine(dossier, "bdd.xml")
        ConstantesCommunes.FICHIER_DATABASE = GetType(Obmetor.Database.Database).Assembly.Location
    End Sub

    <Fact>
    Public Sub EnregistrementPuisLectureRendLesMemesLignes()
        Dim bdd1 As DataSet = mainForm.Bdd1
        For Each table As DataTable In bdd1.Tables
            table.Clear()
        Next
        Dim aqua = bdd1.Tables("Aquarium").NewRow()
        aqua("numIdAqua") = 7
        aqua("nom") = "Bac du salon é"
        aqua("type") = "Eau douce"
        aqua("statut") = "Actif"
        aqua("commentaire") = String.Join(" ", Enumerable.Repeat("Eau douce, pH 6,5 à 7,5 ; très grégaire", 200))
        bdd1.Tables("Aquarium").Rows.Add(aqua)
        Dim poisson = bdd1.Tables("Poisson").NewRow()
        poisson("numIdPoisson") = 3
        poisson("numIdAqua") = 7
        poisson("nomSci") = "Paracheirodon innesi"
        poisson("statut") = "Actif"
        bdd1.Tables("Poisson").Rows.Add(poisson)
        Dim analyse = bdd1.Tables("ParametreEau").NewRow()
        analyse("numIdParametreEau") = 11
        analyse("numIdAqua") = 7
        analyse("date") = "14/12/2026"
        analyse("PH") = 6.8D
        bdd1.Tables("ParametreEau").Rows.Add(analyse)

        Dim xml = bdd1.GetXml()
        FonctionsPrideLio.EnregistrerBaseDeDonnees()
        ' The file holds the compressed form, not the plain XML.
        Assert.DoesNotContain("Paracheirodon", File.ReadAllText(ConstantesCommunes.CHEMIN_LOCAL_BDD_XML))
        Assert.True(New FileInfo(ConstantesCommunes.CHEMIN_LOCAL_BDD_XML).Length < xml.Length)
        bdd1.Tables("Aquarium").Clear()
        bdd1.Tables("Poisson").Clear()
        bdd1.Tables("ParametreEau").Clear()
        FonctionsPrideLio.LectureXmlEnBdd()

        Assert.Equal("Bac du salon é", bdd1.Tables("Aquarium").Select("numIdAqua=7")(0)("nom"))
        Assert.Equal("Paracheirodon innesi", bdd1.Tables("Poisson").Select("numIdPoisson=3")(0)("nomSci"))
        Assert.Equal(6.8D, CDec(bdd1.Tables("ParametreEau").Select("numIdParametreEau=11")(0)("PH")))
        Assert.Equal(1, bdd1.Tables("Aquarium").Rows.Count)

        ' A plain bdd.xml is read as XML.
        bdd1.WriteXml(ConstantesCommunes.CHEMIN_LOCAL_BDD_XML)
        FonctionsPrideLio.LectureXmlEnBdd()
        Assert.Equal("Paracheirodon innesi", bdd1.Tables("Poisson").Select("numIdPoisson=3")(0)("nomSci"))

        ' One compressed under another passphrase is refused: the tables stay empty, with the message.
        Dim autre As New ClsCompressedString(Text.Encoding.UTF8) With {.Passphrase = "autre", .UnCompressed = xml}
        File.WriteAllText(ConstantesCommunes.CHEMIN_LOCAL_BDD_XML, autre.Compressed, Text.Encoding.UTF8)
        Dim titre As String = Nothing
        Using minuterie As New Timer With {.Interval = 50}
            AddHandler minuterie.Tick, Sub()
                                           Dim boite = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm")
                                           If boite IsNot Nothing Then titre = boite.Text : boite.Close()
                                       End Sub
            minuterie.Start()
            FonctionsPrideLio.LectureXmlEnBdd()
        End Using
        Assert.Equal("Erreur de chargement de la base de données", titre)
        Assert.Equal(0, bdd1.Tables("Aquarium").Rows.Count)
    End Sub

    <Fact>
    Public Sub UneLicenceRefuseeParLeServeurRendFalseSansInfo()
        Dim web = DalmeNiaTests.DemarrerServeur(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName)
        Try
            Dim info As String = String.Empty
            Assert.Equal("False", FonctionsPrideLio.VerifyVersionOnline("donateur@example.org", "0123-4567-89AB", False, info))
            Assert.Equal(String.Empty, info)
        Finally
            web.Arreter()
        End Try
    End Sub

    <Fact>
    Public Sub ChargeBddSurUneInstallationVideCreeLesLignesParDefaut()
        File.Delete(ConstantesCommunes.CHEMIN_LOCAL_BDD_XML)
        FonctionsPrideLio.LectureXmlEnBdd()
        Assert.Equal(0, mainForm.Bdd1.Tables("Options").Rows.Count)

        FonctionsPrideLio.ChargeBdd(False)

        Dim bdd1 As DataSet = mainForm.Bdd1
        Assert.Equal(1, bdd1.Tables("Options").Rows.Count)
        Assert.Equal("3", bdd1.Tables("Options").Rows(0)("nbJoursAvantRappels").ToString())
        Assert.Equal("False", bdd1.Tables("Options").Rows(0)("pro").ToString())
        Assert.Single(bdd1.Tables("Aquarium").Select("numIdAqua=0"))
        Assert.Single(bdd1.Tables("ParametreEauSeuils").Select("numIdAqua=0"))
        Assert.Single(bdd1.Tables("BlocNotes").Select("numIdBlocNotes=0"))
        ' Les marques et la liste des poissons viennent de Obmetor.Database.dll.
        Assert.Single(bdd1.Tables("Marque").Select("nom='Eheim'"))
        Assert.NotEmpty(CType(mainForm.BddTemp1, DataSet).Tables("lstPoissons").Select("nomSci='Paracheirodon innesi'"))
        Assert.Equal("Français", ConstantesCommunes.LANGUE)
    End Sub

    Private Shared Function Champ(Of T As Control)(f As Form, nom As String) As T
        Return CType(f.Controls.Find(nom, True)(0), T)
    End Function

    <Fact>
    Public Sub LesSeuilsEnregistresReviennentEtSuiventLeTypeDEau()
        Dim bdd1 As DataSet = mainForm.Bdd1
        For Each table As DataTable In bdd1.Tables
            table.Clear()
        Next
        For Each aqua In {New Object() {1, "Récif", "Eau de mer"}, New Object() {2, "Amazone", "Amazonien"}}
            Dim ligne = bdd1.Tables("Aquarium").NewRow()
            ligne("numIdAqua") = aqua(0)
            ligne("nom") = aqua(1)
            ligne("type") = aqua(2)
            ligne("statut") = "Actif"
            bdd1.Tables("Aquarium").Rows.Add(ligne)
        Next

        Dim seuils As New FrmParametresEauSeuils With {.inputNumIdAqua = "1"}
        seuils.Show()
        Assert.False(Champ(Of Button)(seuils, "btnEnregistrer").Enabled)
        Assert.True(Champ(Of NumericUpDown)(seuils, "txtDensiteMin").Visible)
        Assert.False(Champ(Of NumericUpDown)(seuils, "txtChloreMin").Visible)
        Champ(Of CheckBox)(seuils, "temp").Checked = True
        Champ(Of NumericUpDown)(seuils, "txtTempMin").Value = 24
        Champ(Of NumericUpDown)(seuils, "txtTempMax").Value = 28
        Assert.True(Champ(Of Button)(seuils, "btnEnregistrer").Enabled)
        Champ(Of Button)(seuils, "btnEnregistrer").PerformClick()
        seuils.Close()

        seuils = New FrmParametresEauSeuils With {.inputNumIdAqua = "1"}
        seuils.Show()
        Assert.True(Champ(Of CheckBox)(seuils, "temp").Checked)
        Assert.Equal(24D, Champ(Of NumericUpDown)(seuils, "txtTempMin").Value)
        Assert.True(Champ(Of NumericUpDown)(seuils, "txtTempMax").Enabled)
        Assert.False(Champ(Of NumericUpDown)(seuils, "txtPHMax").Enabled)
        Champ(Of ComboBox)(seuils, "cbxAquarium").SelectedValue = 2
        Assert.False(Champ(Of NumericUpDown)(seuils, "txtDensiteMin").Visible)
        Assert.True(Champ(Of NumericUpDown)(seuils, "txtChloreMin").Visible)
        seuils.Close()
    End Sub

End Class
