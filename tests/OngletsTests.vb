Imports System.IO
Imports System.Reflection
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes
Imports Xunit

''' <summary>
''' Les onglets des aquariums actifs rouverts au chargement de la fenêtre principale, dans l'ordre
''' enregistré dans tabPagesOrder.
''' </summary>
<Collection("PrideLio")>
Public Class OngletsTests

    <Fact>
    Public Sub LOrdreEnregistreDesOngletsEstRepris()
        Dim dossier = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dossier)
        CHEMIN_LOCAL_INSTALLATION = dossier
        CHEMIN_LOCAL_IMAGES = Path.Combine(dossier, "images")
        CHEMIN_LOCAL_BDD_XML = Path.Combine(dossier, "bdd.xml")
        FICHIER_DATABASE = GetType(Obmetor.Database.Database).Assembly.Location
        For Each table As DataTable In PrideLio.mainForm.Bdd1.Tables
            table.Clear()
        Next
        PrideLio.FonctionsPrideLio.ChargeBdd(False)
        Dim aquariums = PrideLio.mainForm.Bdd1.Tables("Aquarium")
        Dim modele As Object() = aquariums.Rows(0).ItemArray
        For Each aqua In {New With {.id = 1, .nom = "Bac A"}, New With {.id = 2, .nom = "Bac B"}, New With {.id = 3, .nom = "Bac C"}}
            Dim ligne = aquariums.NewRow()
            ligne.ItemArray = modele
            ligne("numIdAqua") = aqua.id
            ligne("nom") = aqua.nom
            ligne("statut") = "Actif"
            aquariums.Rows.Add(ligne)
        Next
        ' SaveOrderTabPages écrit les onglets du dernier au premier : C, A, B à l'écran.
        Dim ordre = PrideLio.mainForm.Bdd1.Tables("tabPagesOrder")
        ordre.Clear()
        For Each id In {2, 1, 3}
            ordre.Rows.Add(id)
        Next
        PrideLio.FonctionsPrideLio.EnregistrerBaseDeDonnees()

        Dim projet As Type = GetType(PrideLio.mainForm).Assembly.GetType("PrideLio.My.MyProject")
        Dim fiches As Object = projet.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        fiches.GetType().GetProperty("mainForm").SetValue(fiches, Nothing)
        Dim fenetre = DirectCast(fiches.GetType().GetProperty("mainForm").GetValue(fiches), PrideLio.mainForm)
        Try
            fenetre.Show()
            Dim onglets = DirectCast(fenetre.Controls.Find("MdiTabControl", True)(0), MdiTabControl).TabPages
            Dim noms As New List(Of String)
            For i As Integer = 0 To onglets.Count - 1
                noms.Add(onglets(i).Form.Text)
            Next
            Assert.Equal({"Bac C", "Bac A", "Bac B"}, noms.ToArray())
        Finally
            fenetre.Close()
        End Try
    End Sub

End Class
