Imports System.IO
Imports Obmetor.Common
Imports PrideLio
Imports Xunit

' The inventory lists and detail forms, driven as a user does: a list's toolbar opens the detail
' form modally, and a timer running inside that modal loop fills the form and saves it. Message
' boxes are answered Yes (or OK) and their captions kept.
Public Class InventoryTests
    Implements IDisposable

    Private ReadOnly minuterie As New Timer With {.Interval = 20}
    Private ReadOnly attentes As New List(Of KeyValuePair(Of String, Action(Of Form)))
    Private ReadOnly messages As New List(Of String)
    Private erreur As Exception
    Private ReadOnly chrono As Stopwatch = Stopwatch.StartNew()

    Public Sub New()
        Dim dossier = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dossier)
        ConstantesCommunes.CHEMIN_LOCAL_BDD_XML = Path.Combine(dossier, "bdd.xml")
        ConstantesCommunes.CHEMIN_LOCAL_IMAGES = dossier
        ConstantesCommunes.FICHIER_DATABASE = GetType(Obmetor.Database.Database).Assembly.Location
        ConstantesCommunes.VERSION_DONATEUR = True
        ' What other tests left open (a shown main window runs its own loading) is closed first.
        Dispose()
        ' Closing a list makes the main window, which reads bdd.xml: done once here, before the timer runs.
        ' What earlier tests left in the shared data set is cleared first: the list's Load reads it.
        For Each table As DataTable In mainForm.Bdd1.Tables
            table.Clear()
        Next
        Dim premiere As New frmAquaListe
        premiere.Show()
        premiere.Close()
        For Each table As DataTable In mainForm.Bdd1.Tables
            table.Clear()
        Next
        FonctionsPrideLio.ChargeBdd(False)
        AddHandler Application.ThreadException, Sub(o, e) erreur = If(erreur, e.Exception)
        AddHandler minuterie.Tick, AddressOf Surveiller
        minuterie.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        minuterie.Stop()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    Private Sub Surveiller(sender As Object, e As EventArgs)
        If chrono.Elapsed.TotalSeconds > 30 Then
            ' A dialog nothing answers: it is named and closed so that the test ends.
            chrono.Restart()
            erreur = If(erreur, New TimeoutException(String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(x) x.GetType().Name & " " & x.Text))))
            For Each f In Application.OpenForms.Cast(Of Form).Reverse().ToList()
                f.Close()
            Next
        End If
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                messages.Add(f.Text)
                ' Mono's message box puts Yes (or OK) first.
                f.Controls.OfType(Of Button).First().PerformClick()
                Return
            End If
            Dim attente = attentes.FirstOrDefault(Function(a) a.Key = f.GetType().Name)
            If attente.Value IsNot Nothing Then
                attentes.Remove(attente)
                ' Run from the message queue, not inside this tick, so that the timer still ticks in
                ' the dialogs that the action opens.
                f.BeginInvoke(New Action(Sub()
                                             Try
                                                 attente.Value.Invoke(f)
                                             Catch ex As Exception
                                                 erreur = If(erreur, ex)
                                                 f.Close()
                                             End Try
                                         End Sub))
                Return
            End If
        Next
    End Sub

    ' What to do with the next form of that class to show.
    Private Sub Quand(nomForm As String, action As Action(Of Form))
        attentes.Add(New KeyValuePair(Of String, Action(Of Form))(nomForm, action))
    End Sub

    ' Clicks a toolbar button whose form opens modally, then raises what failed inside it.
    Private Sub Cliquer(f As Form, nomBouton As String)
        Bouton(f, nomBouton).PerformClick()
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
    End Sub

    Private Shared Function Tous(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Tous(c)))
    End Function

    Private Shared Function Champ(Of T As Control)(f As Form, nom As String) As T
        Return CType(f.Controls.Find(nom, True)(0), T)
    End Function

    Private Shared Function Bouton(f As Form, nom As String) As ToolStripItem
        Return Tous(f).OfType(Of ToolStrip).SelectMany(Function(t) Elements(t.Items)).First(Function(i) i.Name = nom)
    End Function

    Private Shared Function Elements(items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        Return items.Cast(Of ToolStripItem).SelectMany(Function(i) {i}.Concat(If(TryCast(i, ToolStripDropDownItem) Is Nothing, {}, Elements(CType(i, ToolStripDropDownItem).DropDownItems))))
    End Function

    ' Selects the list's rows that show this text, as a user does with Ctrl+click.
    Private Shared Sub Selectionner(liste As Form, texte As String)
        Dim grille = Tous(liste).OfType(Of DataGridView).First()
        grille.ClearSelection()
        For Each ligne As DataGridViewRow In grille.Rows
            ligne.Selected = ligne.Cells.Cast(Of DataGridViewCell).Any(Function(c) texte.Equals(c.Value))
        Next
    End Sub

    ' What a user must fill: the empty name box and each list left without a choice. Then saves.
    Private Shared Sub RemplirEtEnregistrer(f As Form, nom As String)
        For Each c In Tous(f).Where(Function(x) x.Visible AndAlso x.Enabled)
            If TypeOf c Is TextBox AndAlso c.Name.StartsWith("txtNom") AndAlso c.Text = String.Empty Then c.Text = nom
            Dim liste = TryCast(c, ComboBox)
            If liste IsNot Nothing AndAlso liste.SelectedIndex = -1 AndAlso liste.Items.Count > 0 Then liste.SelectedIndex = liste.Items.Count - 1
        Next
        Dim enregistrer = Champ(Of Button)(f, "btnEnregistrer")
        Assert.True(enregistrer.Enabled, f.Name & " ne permet pas d'enregistrer")
        enregistrer.PerformClick()
        If f.Visible Then f.Close()
    End Sub

    Private Shared Function Ouvrir(nomForm As String, Optional numIdAqua As String = Nothing) As Form
        Dim f = CType(Activator.CreateInstance(GetType(mainForm).Assembly.GetType("PrideLio." & nomForm)), Form)
        If numIdAqua IsNot Nothing Then CObj(f).inputNumIdAqua = numIdAqua
        f.Show()
        Return f
    End Function

    Private Shared Function Lignes(liste As Form) As List(Of String)
        Dim grille = Tous(liste).OfType(Of DataGridView).First()
        Return grille.Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) If(c.Value, String.Empty).ToString())).ToList()
    End Function

    ' bdd.xml read back into the data set in place of what is in memory.
    Private Shared Function Relu(table As String) As DataTable
        For Each t As DataTable In mainForm.Bdd1.Tables
            t.Clear()
        Next
        FonctionsPrideLio.LectureXmlEnBdd()
        Return mainForm.Bdd1.Tables(table)
    End Function

    Private Function CreerAquarium(nom As String, type As String) As String
        Dim liste = Ouvrir("frmAquaListe")
        Quand("FrmAquaDetail", Sub(f)
                                   Champ(Of ComboBox)(f, "cbxTypeAqua").SelectedItem = type
                                   RemplirEtEnregistrer(f, nom)
                               End Sub)
        Cliquer(liste, "tsBtnAjouter")
        Assert.Contains(nom, Lignes(liste))
        liste.Close()
        Return mainForm.Bdd1.Tables("Aquarium").Select("nom='" & nom & "'")(0)("numIdAqua").ToString()
    End Function

    <Fact>
    Public Sub SansLaVersionDonateurUnSeulAquariumActif()
        CreerAquarium("Premier", "Autre")
        ConstantesCommunes.VERSION_DONATEUR = False
        Dim liste = Ouvrir("frmAquaListe")
        Quand("FrmAquaDetail", Sub(f) Throw New Exception("le second aquarium s'ouvre"))
        Cliquer(liste, "tsBtnAjouter")
        Assert.Contains("Version Donateur", messages)
        Assert.Single(mainForm.Bdd1.Tables("Aquarium").Select("statut='Actif'"))
    End Sub

    <Fact>
    Public Sub PoissonsSupprimesEnNombreEtDateDeDeces()
        Dim numIdAqua = CreerAquarium("Bac", "Autre")
        Dim liste = Ouvrir("frmPoissonListe", numIdAqua)
        ' A quantity of 3 adds three fish.
        Quand("FrmPoissonDetail", Sub(f)
                                      Champ(Of NumericUpDown)(f, "txtQuantite").Value = 3
                                      RemplirEtEnregistrer(f, "Guppy")
                                  End Sub)
        Cliquer(liste, "tsBtnAjouter")
        Dim ids = mainForm.Bdd1.Tables("Poisson").Select("nom='Guppy'").Select(Function(r) CInt(r("numIdPoisson"))).ToList()
        Assert.Equal(3, ids.Count)

        ' A death date makes the first one dead.
        Selectionner(liste, ids(0).ToString())
        Quand("FrmPoissonDetail", Sub(f)
                                      Champ(Of DateTimePicker)(f, "dtpDateDeces").Checked = True
                                      Champ(Of DateTimePicker)(f, "dtpDateDeces").Value = Date.Today.AddDays(-1)
                                      Champ(Of Button)(f, "btnEnregistrer").PerformClick()
                                      f.Close()
                                  End Sub)
        Cliquer(liste, "tsBtnModifier")
        Assert.Equal("Mort", mainForm.Bdd1.Tables("Poisson").Select("numIdPoisson=" & ids(0))(0)("statut"))

        ' The two others, selected together, are deleted after one confirmation.
        Selectionner(liste, "Guppy")
        Dim grille = Tous(liste).OfType(Of DataGridView).First()
        For Each ligne As DataGridViewRow In grille.Rows
            ligne.Selected = ligne.Selected AndAlso Not ligne.Cells.Cast(Of DataGridViewCell).Any(Function(c) ids(0).ToString().Equals(c.Value))
        Next
        Cliquer(liste, "tsBtnSupprimer")
        Dim poissons = Relu("Poisson")
        Assert.Equal("Mort", poissons.Select("numIdPoisson=" & ids(0))(0)("statut"))
        Assert.Equal(2, poissons.Select("nom='Guppy' and statut='Inactif'").Length)
    End Sub

    <Fact>
    Public Sub UnePlanteTransfereeVaDansUnAquariumDuMemeType()
        Dim recif = CreerAquarium("Récif", "Eau de mer")
        Dim nano = CreerAquarium("Nano", "Eau de mer")
        CreerAquarium("Douce", "Autre")
        Dim liste = Ouvrir("frmPlanteListe", recif)
        Quand("FrmPlanteDetail", Sub(f) RemplirEtEnregistrer(f, "Caulerpa"))
        Cliquer(liste, "tsBtnAjouter")
        Selectionner(liste, "Caulerpa")
        Quand("frmTransfert", Sub(f)
                                  Dim aquariums = Champ(Of ComboBox)(f, "cbxAquarium")
                                  Assert.DoesNotContain("Douce", aquariums.Items.Cast(Of DataRow).Select(Function(r) r("nom").ToString()))
                                  aquariums.SelectedValue = CInt(nano)
                                  Champ(Of Button)(f, "btnEnregistrer").PerformClick()
                              End Sub)
        Cliquer(liste, "tsBtnTransfert")
        Assert.DoesNotContain("Caulerpa", Lignes(liste))
        Assert.Equal(nano, Relu("Plante").Select("nom='Caulerpa'")(0)("numIdAqua").ToString())
        Assert.Equal("Eau de mer", mainForm.Bdd1.Tables("Aquarium").Select("numIdAqua=" & nano)(0)("type"))
    End Sub

    <Fact>
    Public Sub UneReproductionDonneDesAlevinsQuiDeviennentDesPoissons()
        Dim numIdAqua = CreerAquarium("Bac", "Autre")
        Dim poissons = mainForm.Bdd1.Tables("Poisson")
        For Each parent In {New Object() {1, "Pierre", "Mâle"}, New Object() {2, "Marie", "Femelle"}}
            Dim ligne = poissons.NewRow()
            ligne("numIdPoisson") = parent(0)
            ligne("numIdAqua") = CInt(numIdAqua)
            ligne("numIdMag") = 0
            ligne("nom") = parent(1)
            ligne("sexe") = parent(2)
            ligne("statut") = "Actif"
            poissons.Rows.Add(ligne)
        Next
        Dim liste = Ouvrir("frmReproductionListe", numIdAqua)
        Quand("frmReproductionDetail", Sub(f)
                                           Champ(Of ComboBox)(f, "cbxMale").SelectedValue = 1
                                           Champ(Of ComboBox)(f, "cbxFemelle").SelectedValue = 2
                                           Taper(Champ(Of NumericUpDown)(f, "txtVivants"), "2")
                                           Champ(Of NumericUpDown)(f, "txtMorts").Focus()
                                           RemplirEtEnregistrer(f, String.Empty)
                                       End Sub)
        Cliquer(liste, "tsBtnAjouter")
        Assert.Contains("Pierre", Lignes(liste))

        Tous(liste).OfType(Of DataGridView).First().Rows(0).Selected = True
        Quand("frmReproductionDetail", Sub(f)
                                           Champ(Of Button)(f, "btnCreerAlevins").PerformClick()
                                           Quand("frmAlevinListe", Sub(a)
                                                                       Selectionner(a, "alevin001")
                                                                       Bouton(a, "tsBtnCreerPoisson").PerformClick()
                                                                       a.Close()
                                                                   End Sub)
                                           Champ(Of Button)(f, "btnListeAlevins").PerformClick()
                                           f.Close()
                                       End Sub)
        Cliquer(liste, "tsBtnModifier")
        Assert.Equal(2, mainForm.Bdd1.Tables("Alevin").Rows.Count)
        Assert.Single(Relu("Alevin").Select("statut='Actif'"))
        Assert.Single(mainForm.Bdd1.Tables("Poisson").Select("nom='alevin001' and statut='Actif'"))
    End Sub

    <Fact>
    Public Sub UnClientSeVoitAttribuerUnAquarium()
        Dim numIdAqua = CreerAquarium("Bac loué", "Autre")
        Dim liste = Ouvrir("frmClientListe")
        Quand("frmClientDetail", Sub(f) RemplirEtEnregistrer(f, "Dupont"))
        Cliquer(liste, "tsBtnAjouter")
        Selectionner(liste, "Dupont")
        Quand("frmAquaListe", Sub(f)
                                  Selectionner(f, "Bac loué")
                                  Bouton(f, "tsBtnSelectionner").PerformClick()
                              End Sub)
        Cliquer(liste, "tsBtnAjouterAttribution")
        Assert.Contains("Bac loué", Lignes(liste))
        Dim client = mainForm.Bdd1.Tables("Client").Select("nom='Dupont'")(0)("numIdClient")
        Assert.Single(Relu("AttributionClient").Select("statut='Actif' and numIdAqua=" & numIdAqua & " and numIdClient=" & client.ToString()))
    End Sub

    <Theory>
    <InlineData("frmPoissonListe", "FrmPoissonDetail", "Poisson", True)>
    <InlineData("frmPlanteListe", "FrmPlanteDetail", "Plante", True)>
    <InlineData("frmEscargotListe", "frmEscargotDetail", "Escargot", True)>
    <InlineData("frmCrustaceListe", "frmCrustaceDetail", "Crustace", True)>
    <InlineData("frmCorauxListe", "frmCorauxDetail", "Coraux", True)>
    <InlineData("frmInvertebreMarinListe", "frmInvertebreMarinDetail", "Invertebre", True)>
    <InlineData("FrmAxolotlListe", "FrmAxolotlDetail", "Axolotl", True)>
    <InlineData("frmDecorationListe", "FrmDecorationDetail", "Decoration", True)>
    <InlineData("frmMaterielListe", "FrmMaterielDetail", "Materiel", True)>
    <InlineData("FrmProduitListe", "FrmProduitDetail", "Produit", True)>
    <InlineData("frmMagasinListe", "FrmMagasinDetail", "Magasin", False)>
    <InlineData("FrmMarqueListe", "FrmMarqueDetail", "Marque", False)>
    <InlineData("FrmNourritureListe", "FrmNourritureDetail", "Nourriture", False)>
    <InlineData("frmClientListe", "frmClientDetail", "Client", False)>
    Public Sub UneFicheCreeDepuisSaListeSyVoitEtVaDansBddXml(nomListe As String, nomDetail As String, table As String, dansUnAquarium As Boolean)
        Dim filtre = "nom='Fiche test'"
        Dim numIdAqua As String = Nothing
        If dansUnAquarium Then
            numIdAqua = CreerAquarium("Bac test", "Eau de mer")
            filtre &= " and numIdAqua=" & numIdAqua
        End If
        Dim liste = Ouvrir(nomListe, numIdAqua)
        Quand(nomDetail, Sub(f) RemplirEtEnregistrer(f, "Fiche test"))
        Cliquer(liste, "tsBtnAjouter")
        Assert.Contains("Fiche test", Lignes(liste))
        Assert.Single(Relu(table).Select(filtre))
    End Sub

End Class
