Imports System.IO
Imports System.Reflection
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes
Imports Xunit

''' <summary>
''' Les onglets des aquariums actifs rouverts au chargement de la fenêtre principale, dans l'ordre
''' enregistré dans tabPagesOrder, jamais deux pour un même aquarium (ni après Quitter).
''' </summary>
<Collection("PrideLio")>
Public Class OngletsTests

    ''' <summary>
    ''' Trois aquariums actifs, Bac A, B et C (numIdAqua 1 à 3), les onglets enregistrés dans l'ordre
    ''' donné, puis une fenêtre principale neuve du programme (My.Forms.mainForm), pas encore montrée.
    ''' </summary>
    Private Shared Function FenetreSurTroisAquariums(ByVal ordreEnregistre As Integer()) As PrideLio.mainForm
        Dim dossier = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dossier)
        CHEMIN_LOCAL_INSTALLATION = dossier
        CHEMIN_LOCAL_IMAGES = Path.Combine(dossier, "images")
        CHEMIN_LOCAL_BDD_XML = Path.Combine(dossier, "bdd.xml")
        FICHIER_DATABASE = GetType(Obmetor.Database.Database).Assembly.Location
        ViderLaBase()
        PrideLio.FonctionsPrideLio.ChargeBdd(False)
        Dim aquariums = PrideLio.mainForm.Bdd1.Tables("Aquarium")
        Dim modele As Object() = aquariums.Rows(0).ItemArray
        For Each aqua In {New With {.id = 1, .nom = "Bac A"}, New With {.id = 2, .nom = "Bac B"}, New With {.id = 3, .nom = "Bac C"}}
            Dim ligne = aquariums.NewRow()
            ligne.ItemArray = modele
            ligne("numIdAqua") = aqua.id
            ligne("nom") = aqua.nom
            ligne("statut") = "Actif"
            ligne("numIdMag") = 0
            ligne("numIdMarque") = 0
            aquariums.Rows.Add(ligne)
        Next
        Dim ordre = PrideLio.mainForm.Bdd1.Tables("tabPagesOrder")
        ordre.Clear()
        For Each id In ordreEnregistre
            ordre.Rows.Add(id)
        Next
        PrideLio.FonctionsPrideLio.EnregistrerBaseDeDonnees()

        Dim projet As Type = GetType(PrideLio.mainForm).Assembly.GetType("PrideLio.My.MyProject")
        Dim fiches As Object = projet.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        fiches.GetType().GetProperty("mainForm").SetValue(fiches, Nothing)
        Return DirectCast(fiches.GetType().GetProperty("mainForm").GetValue(fiches), PrideLio.mainForm)
    End Function

    <Fact>
    Public Sub LOrdreEnregistreDesOngletsEstReprisEtQuitterUneFenetreDeplaceeNeLesRouvrePas()
        ' SaveOrderTabPages écrit les onglets du dernier au premier : C, A, B à l'écran ; l'aquarium 1
        ' enregistré deux fois n'a qu'un onglet.
        Dim fenetre = FenetreSurTroisAquariums({1, 2, 1, 3})
        Try
            fenetre.Show()
            Dim onglets = DirectCast(fenetre.Controls.Find("MdiTabControl", True)(0), MdiTabControl).TabPages
            Dim noms As New List(Of String)
            For i As Integer = 0 To onglets.Count - 1
                noms.Add(onglets(i).Form.Text)
            Next
            Assert.Equal({"Bac C", "Bac A", "Bac B"}, noms.ToArray())

            Dim chargements As Integer = 0
            AddHandler fenetre.Load, Sub() chargements += 1
            ' Un gestionnaire de fenêtres la place ; Quitter la ferme sans la recharger : un onglet par
            ' aquarium reste enregistré.
            fenetre.Location = New Point(60, 60)
            DirectCast(fenetre.MainMenuStrip.Items("FileMenu"), ToolStripMenuItem).DropDownItems("QuitterMainToolStripMenuItem").PerformClick()
            Assert.Equal(0, chargements)
            Assert.Equal(3, PrideLio.mainForm.Bdd1.Tables("tabPagesOrder").Rows.Count)
        Finally
            fenetre.Close()
            ViderLaBase()
        End Try
    End Sub

End Class
