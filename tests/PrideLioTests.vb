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
        ViderLaBase()
        Dim bdd1 As DataSet = mainForm.Bdd1
        Ajoute("Aquarium", "numIdAqua", 7, "nom", "Bac du salon é", "type", "Eau douce", "statut", "Actif",
               "commentaire", String.Join(" ", Enumerable.Repeat("Eau douce, pH 6,5 à 7,5 ; très grégaire", 200)))
        Ajoute("Poisson", "numIdPoisson", 3, "numIdAqua", 7, "nomSci", "Paracheirodon innesi", "statut", "Actif")
        Ajoute("ParametreEau", "numIdParametreEau", 11, "numIdAqua", 7, "date", "14/12/2026", "PH", 6.8D)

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
        Assert.Equal({"Erreur de chargement de la base de données"}, EnAcceptantLesMessages(Sub() FonctionsPrideLio.LectureXmlEnBdd()))
        Assert.Equal(0, bdd1.Tables("Aquarium").Rows.Count)
        ' Not left for the next test that reads bdd.xml: its message box would wait for an answer.
        File.Delete(ConstantesCommunes.CHEMIN_LOCAL_BDD_XML)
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

    <Fact>
    Public Sub F1DansUnChampOuvreLAideDeLaFenetre()
        Using fenetre As New Presentation.FormBase
            Dim champ As New TextBox
            Dim panneau As New Panel With {.Dock = DockStyle.Fill}
            panneau.Controls.Add(champ)
            fenetre.Controls.Add(panneau)
            Dim aides As New List(Of String)
            AddHandler fenetre.HelpRequested, Sub() aides.Add("fenêtre")
            fenetre.Show()
            champ.Focus()
            ' F1 comme Mono le porte : WM_HELP à la procédure de fenêtre du champ qui a le focus, puis
            ' la touche par PreProcessMessage, comme sa boucle de messages.
            Dim procedure = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Dim appuyerF1 = Sub()
                                procedure.Invoke(champ, {Message.Create(champ.Handle, &H53, IntPtr.Zero, IntPtr.Zero)})
                                champ.PreProcessMessage(Message.Create(champ.Handle, &H100, New IntPtr(Keys.F1), IntPtr.Zero))
                            End Sub
            appuyerF1()
            Assert.Equal({"fenêtre"}, aides)
            ' Un champ qui traite sa propre aide la garde, comme sous .NET.
            AddHandler champ.HelpRequested, Sub() aides.Add("champ")
            appuyerF1()
            Assert.Equal({"fenêtre", "champ"}, aides)
        End Using
    End Sub

End Class
