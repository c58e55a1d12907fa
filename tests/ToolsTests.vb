Imports System.IO
Imports Obmetor.Common
Imports PrideLio
Imports Xunit

' Les outils de PrideLio, chacun par son propre formulaire : entretiens, budget, eau osmosée,
' maladies, sauvegarde, diaporama et récapitulatif.
Public Class ToolsTests

    ''' <summary>
    ''' One random folder under the temp path, created once and shared by every test of this class
    ''' for the database, backups and images.
    ''' </summary>
    Private Shared ReadOnly dossier As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>
    ''' Runs once, before the class is first used. It points the global database file into the temp
    ''' folder, and the reference database at the built Obmetor.Database assembly, for every test
    ''' that follows.
    ''' </summary>
    Shared Sub New()
        Directory.CreateDirectory(dossier)
        ConstantesCommunes.CHEMIN_LOCAL_BDD_XML = Path.Combine(dossier, "bdd.xml")
        ConstantesCommunes.FICHIER_DATABASE = GetType(Obmetor.Database.Database).Assembly.Location
    End Sub

    ''' <summary>
    ''' A new install (default rows and reference lists) with one freshwater aquarium, id 1.
    ''' </summary>
    Private Shared Function NouvelleBase() As DataSet
        ' With no bdd.xml, ChargeBdd(False) starts from a new install's default rows.
        File.Delete(ConstantesCommunes.CHEMIN_LOCAL_BDD_XML)
        ViderLaBase()
        ' The reference is taken before ChargeBdd, and callers assert on it afterwards, so the
        ' tests count on loading filling this same DataSet.
        Dim bdd1 As DataSet = mainForm.Bdd1
        FonctionsPrideLio.ChargeBdd(False)
        ' Added after loading so that it sits on top of the default rows rather than being
        ' replaced by them.
        Ajoute("Aquarium", "numIdAqua", 1, "nom", "Bac salon", "type", "Eau douce", "statut", "Actif")
        Return bdd1
    End Function

    <Fact>
    Public Sub UnEntretienPeriodiqueEffectueCreeLeSuivantDansLaListeDeSonAquarium()
        Dim bdd1 = NouvelleBase()
        ' A second aquarium with its own task, so the list filter and the new task's aquarium can
        ' both be checked.
        Ajoute("Aquarium", "numIdAqua", 2, "nom", "Bac bureau", "type", "Eau douce", "statut", "Actif")
        Dim aujourdhui = FonctionsCommunes.DateToString(Date.Today)
        ' Task 1 repeats every week; task 2 has no periodicite, so it is not expected to produce a
        ' follow-up.
        Ajoute("Entretien", "numIdEntretien", 1, "typeAquaMat", "A", "numIdAqua", 1, "type", "Changement d'eau", "date", aujourdhui, "periodicite", "1 Semaine", "statut", "A faire")
        Ajoute("Entretien", "numIdEntretien", 2, "typeAquaMat", "A", "numIdAqua", 2, "type", "Nettoyage", "date", aujourdhui, "statut", "A faire")

        ' Opened from the summary of aquarium 1: only its task is listed.
        Dim liste As New FrmEntretienListe With {.inputNumIdAqua = "1"}
        ' Show runs the form's Load, which fills the grid.
        liste.Show()
        Dim grille = Champ(Of DataGridView)(liste, "dgvEntretien")
        ' inputNumIdAqua "1" keeps only aquarium 1's task out of the two.
        Assert.Equal(1, grille.Rows.Count)
        ' The Effectué button works on the selected row, so the row is selected before the click.
        grille.Rows(0).Selected = True
        Dim effectue = Champ(Of ToolStrip)(liste, "ToolStrip1").Items("tsBtnEffectue")
        EnAcceptantLesMessages(Sub() effectue.PerformClick())
        liste.Close()

        Assert.Equal("Effectué", bdd1.Tables("Entretien").Select("numIdEntretien=1")(0)("statut"))
        ' The old task is now Effectué, so the only "A faire" row of aquarium 1 must be the new
        ' one. Assert.Single checks that exactly one was made.
        Dim suivant = bdd1.Tables("Entretien").Select("numIdAqua=1 and statut='A faire'")
        Assert.Single(suivant)
        ' "1 Semaine" adds 7 days to the completed task's date: a task done on the 10th is
        ' followed by one on the 17th.
        Assert.Equal(FonctionsCommunes.DateToString(Date.Today.AddDays(7)), suivant(0)("date"))
        Assert.Equal("1 Semaine", suivant(0)("periodicite"))
    End Sub

    <Fact>
    Public Sub LeBudgetNeCompteQueLesAchatsDeLaPeriode()
        NouvelleBase()
        ' 10 March of the current year, so this purchase falls in the period while fish 3, bought
        ' last year, does not.
        Dim cetteAnnee = FonctionsCommunes.DateToString(New Date(Date.Today.Year, 3, 10))
        Ajoute("Poisson", "numIdPoisson", 1, "numIdAqua", 1, "nomSci", "Paracheirodon innesi", "statut", "Actif", "dateAchat", cetteAnnee, "prix", "3,5")
        ' A dead fish still counts: its purchase is in the period whatever its status.
        Ajoute("Poisson", "numIdPoisson", 2, "numIdAqua", 1, "nomSci", "Corydoras paleatus", "statut", "Mort", "dateAchat", cetteAnnee, "prix", "2")
        Ajoute("Poisson", "numIdPoisson", 3, "numIdAqua", 1, "nomSci", "Betta splendens", "statut", "Actif", "dateAchat", FonctionsCommunes.DateToString(New Date(Date.Today.Year - 1, 6, 1)), "prix", "10")

        Dim budget As New FrmBudget With {.inputValeur = "1"}
        budget.Show()
        ' This year's purchases are 3,5 + 2 = 5,5 across 2 fish, while the 10 from last year is
        ' left out. StartsWith leaves the currency text after the amount unchecked.
        Assert.StartsWith("2 Poisson(s) : 5,5 ", Champ(Of Label)(budget, "lblPoissons").Text)
        Assert.StartsWith("Total : 5,5 ", Champ(Of Label)(budget, "lblTotalAchats").Text)
        budget.Close()
    End Sub

    <Fact>
    Public Sub LElectriciteNeCompteQueLeMaterielEnServiceDansLaPeriode()
        NouvelleBase()
        ' 50 W for 10 h a day, in service since last year: the whole period, 364 days, at 0,13 a kWh.
        Ajoute("Materiel", "numIdMat", 1, "numIdAqua", 1, "type", "Eclairage", "statut", "Actif", "consommation", "50", "dureeUtilisation", "10",
               "dateUtilisation", FonctionsCommunes.DateToString(New Date(Date.Today.Year - 1, 6, 1)))
        ' The same lamp put in service next year costs nothing this year.
        Ajoute("Materiel", "numIdMat", 2, "numIdAqua", 1, "type", "Eclairage", "statut", "Actif", "consommation", "50", "dureeUtilisation", "10",
               "dateUtilisation", FonctionsCommunes.DateToString(New Date(Date.Today.Year + 1, 2, 1)))

        Dim budget As New FrmBudget With {.inputValeur = "1"}
        budget.Show()
        Dim texte = Champ(Of Label)(budget, "lblElecEclairage").Text
        budget.Close()
        ' Only lamp 1 counts: 50 W × 10 h = 0,5 kWh a day, × 364 days = 182 kWh, × 0,13 = 23,66.
        Assert.StartsWith("Eclairage : 23,66 ", texte)
    End Sub

    <Fact>
    Public Sub LeMelangeDEauOsmoseeAtteintLeGHSouhaite()
        Dim calcul As New frmCalculEauOsmosee
        calcul.Show()
        ' Each NumericUpDown change recomputes the explanation, so no button is clicked.
        Champ(Of NumericUpDown)(calcul, "txtGHRobinet").Value = 15
        Champ(Of NumericUpDown)(calcul, "txtGHOsmosee").Value = 0
        Champ(Of NumericUpDown)(calcul, "txtGHSouhaite").Value = 6
        Champ(Of NumericUpDown)(calcul, "txtVolume").Value = 200
        Dim texte = Champ(Of Label)(calcul, "lblTexteExplicatif").Text
        calcul.Close()
        ' With tap GH 15, osmosis GH 0 and target 6, the tap share is (6 − 0) / (15 − 0) = 40 %,
        ' and the rest, 60 %, is osmosis water.
        Assert.Contains("40,0 % d'eau du robinet et 60,0 % d'eau osmosée", texte)
        ' 40 % of 200 L is 80 L of tap water, and 60 % gives the 120 L below.
        Assert.Contains("80,0 litres d'eau du robinet", texte)
        Assert.Contains("120,0 litres d'eau osmosée", texte)
    End Sub

    <Fact>
    Public Sub LeDiagnosticClasseLesMaladiesEtMontreLeurFiche()
        Dim diagnostic As New frmMaladie
        diagnostic.Show()
        For Each texte In {"Points blancs", "Le poisson se frotte"}
            ' The symptom boxes sit in group boxes nested inside gbxSymptome. First throws if no
            ' box carries the expected text.
            Dim cases = diagnostic.Controls.Find("gbxSymptome", True)(0).Controls.OfType(Of GroupBox)().SelectMany(Function(g) g.Controls.OfType(Of CheckBox)())
            cases.First(Function(c) c.Text = texte).Checked = True
        Next
        Champ(Of Button)(diagnostic, "btnRechercherMaladie").PerformClick()

        Dim grille = Champ(Of DataGridView)(diagnostic, "dgvMaladie")
        ' Rows come sorted by score, highest first: Argulus at 70 ahead of white spot at 66.
        ' Scores are compared as strings.
        Assert.Equal("Argulus (Pou de la carpe )", grille.Rows(0).Cells(0).Value)
        Assert.Equal("70", grille.Rows(0).Cells(1).Value)
        Assert.Equal("Points blancs (Ichthyophthirius)", grille.Rows(1).Cells(0).Value)
        Assert.Equal("66", grille.Rows(1).Cells(1).Value)
        ' Eight diseases match the two symptoms.
        Assert.Equal(8, grille.Rows.Count)

        ' The disease that the reference holds shows its text and the Détails button.
        grille.ClearSelection()
        ' Clearing first makes selecting row 1 a real selection change, which is what fills
        ' richText and shows Détails.
        grille.Rows(1).Selected = True
        Assert.Contains("Ichthyophthirius multifiliis", Champ(Of RichTextBox)(diagnostic, "richText").Text)
        Assert.True(Champ(Of Button)(diagnostic, "btnDetails").Visible)
        diagnostic.Close()
    End Sub

    <Fact>
    Public Sub UneSauvegardeRestaureeRendLesDonneesDAvant()
        Dim bdd1 = NouvelleBase()
        ' Backups, install files and images all go into the temp folder, so save and restore touch
        ' nothing outside it.
        ConstantesCommunes.CHEMIN_LOCAL_SAUVEGARDE = Path.Combine(dossier, "Backup") & Path.DirectorySeparatorChar
        ConstantesCommunes.CHEMIN_LOCAL_INSTALLATION = dossier
        ConstantesCommunes.CHEMIN_LOCAL_IMAGES = Path.Combine(dossier, "images")
        Directory.CreateDirectory(ConstantesCommunes.CHEMIN_LOCAL_IMAGES)
        ' An image file in the images folder lets the test check that restoring brings images back
        ' too, not only bdd.xml.
        File.WriteAllText(Path.Combine(ConstantesCommunes.CHEMIN_LOCAL_IMAGES, "1.gif"), "image")

        Dim sauvegarde As New FrmBackup With {.inputModeOuverture = ConstantesCommunes.MODE_SAUVEGARDE}
        sauvegarde.Show()
        EnAcceptantLesMessages(Sub() Champ(Of Button)(sauvegarde, "btnSauvegarder").PerformClick())
        ' A fresh folder holds only the backup just made.
        Assert.Equal(1, Champ(Of ListBox)(sauvegarde, "lstSauvegardes").Items.Count)
        sauvegarde.Close()

        ' The name change is saved and the image is deleted after the backup, so both asserts
        ' below can only pass if the restore puts the saved state back.
        bdd1.Tables("Aquarium").Select("numIdAqua=1")(0)("nom") = "Bac changé"
        FonctionsPrideLio.EnregistrerBaseDeDonnees()
        File.Delete(Path.Combine(ConstantesCommunes.CHEMIN_LOCAL_IMAGES, "1.gif"))

        Dim restauration As New FrmBackup With {.inputModeOuverture = ConstantesCommunes.MODE_RESTAURATION}
        restauration.Show()
        Champ(Of ListBox)(restauration, "lstSauvegardes").SelectedIndex = 0
        EnAcceptantLesMessages(Sub() Champ(Of Button)(restauration, "btnRestaurer").PerformClick())
        restauration.Close()

        ' Reads mainForm.Bdd1 anew rather than bdd1, so it sees whatever DataSet the restore left
        ' there.
        Assert.Equal("Bac salon", mainForm.Bdd1.Tables("Aquarium").Select("numIdAqua=1")(0)("nom"))
        Assert.True(File.Exists(Path.Combine(ConstantesCommunes.CHEMIN_LOCAL_IMAGES, "1.gif")))

        ' A file that is no backup: the restore fails, says so, and its wait window closes.
        File.WriteAllText(ConstantesCommunes.CHEMIN_LOCAL_SAUVEGARDE & "00000000 notes", "pas une sauvegarde")
        restauration = New FrmBackup With {.inputModeOuverture = ConstantesCommunes.MODE_RESTAURATION}
        restauration.Show()
        Champ(Of ListBox)(restauration, "lstSauvegardes").SelectedIndex = 0
        ' A failed restore shows two messages, both titled "Restauration des données"; the assert
        ' checks their titles and their count.
        Assert.Equal({"Restauration des données", "Restauration des données"}, EnAcceptantLesMessages(Sub() Champ(Of Button)(restauration, "btnRestaurer").PerformClick()))
        restauration.Close()
        ' The wait window may close only once pending messages are handled, so the loop pumps them
        ' with DoEvents for up to 3 s before checking.
        Dim chrono = Stopwatch.StartNew()
        Do While Application.OpenForms.OfType(Of AttenteWnd.FrmAttente)().Any() AndAlso chrono.ElapsedMilliseconds < 3000
            Application.DoEvents()
        Loop
        Assert.Empty(Application.OpenForms.OfType(Of AttenteWnd.FrmAttente)())
    End Sub

    <Fact>
    Public Sub LeDiaporamaTitreLaPhotoDeSonRangEtDuTexteDeSonCommentaire()
        NouvelleBase()
        ConstantesCommunes.CHEMIN_LOCAL_IMAGES = Path.Combine(dossier, "images")
        Directory.CreateDirectory(ConstantesCommunes.CHEMIN_LOCAL_IMAGES)
        ' A real 4×4 PNG, since the preview loads the photo as an image.
        Using image As New Drawing.Bitmap(4, 4)
            image.Save(Path.Combine(ConstantesCommunes.CHEMIN_LOCAL_IMAGES, "a.png"))
        End Using
        ' The comment is stored as RTF. The expected title holds only its text, "Vue de face",
        ' after the rank "1 / 1".
        Ajoute("DiaporamaAqua", "numIdAqua", 1, "date", Date.Today, "photo", "a.png", "commentaire", "{\rtf1\ansi Vue de face}", "statut", "Actif")
        Dim liste As New FrmDiaporamaListe With {.inputNumIdAqua = "1"}
        liste.Show()
        ' The first action clicks the slideshow button; the second receives the
        ' frmDiaporamaPreview it opens and checks its title.
        FenetrePrincipaleChargee.Dialogue(Of frmDiaporamaPreview)(
            Sub() Champ(Of ToolStrip)(liste, "ToolStrip1").Items("tsBtnDiaporama").PerformClick(),
            Sub(diaporama) Assert.Equal("1 / 1   Vue de face", diaporama.Text))
        liste.Close()
    End Sub

    <Fact>
    Public Sub LeRecapitulatifCompteLePoissonAjoute()
        Dim bdd1 = NouvelleBase()
        ' The summary is a tab of the main window's MdiTabControl, as MiseAJourCompteurs adds it.
        Dim fenetre As New Form
        ' The summary is built as a page of a real MdiTabControl inside a shown form.
        Dim onglets As New MdiTabControl With {.Dock = DockStyle.Fill}
        fenetre.Controls.Add(onglets)
        fenetre.Show()
        Dim recap As New FrmRecapitulatif With {.inputValeur = "1", .Dock = DockStyle.Fill}
        onglets.TabPages.Add(recap)
        ' Aquarium 1 starts with no fish.
        Assert.Equal("Nombre de poissons : 0", Champ(Of Label)(recap, "lblNbPoissons").Text)

        Ajoute("Poisson", "numIdPoisson", 1, "numIdAqua", 1, "nomSci", "Paracheirodon innesi", "statut", "Actif")
        ' Tasks due: the aquarium's own, not the one that follows it of a pump set in no aquarium.
        Ajoute("Materiel", "numIdMat", 1, "numIdAqua", 0, "nom", "Pompe de réserve", "statut", "Actif")
        Dim demain = FonctionsCommunes.DateToString(Date.Today.AddDays(1))
        Ajoute("Entretien", "numIdEntretien", 1, "typeAquaMat", "A", "numIdAqua", 1, "type", "Nettoyage", "date", demain, "statut", "A faire")
        Ajoute("Entretien", "numIdEntretien", 2, "typeAquaMat", "M", "numIdMat", 1, "numIdAqua", 0, "type", "Nettoyage", "date", demain, "statut", "A faire")
        ' Rows added directly to the DataSet show only after AfficheDetail refreshes the page.
        recap.AfficheDetail()
        Assert.Equal("Nombre de poissons : 1", Champ(Of Label)(recap, "lblNbPoissons").Text)
        Assert.Contains("Nettoyage", Champ(Of RichTextBox)(recap, "txtEntretiensVenir").Text)
        Assert.DoesNotContain("Pompe de réserve", Champ(Of RichTextBox)(recap, "txtEntretiensVenir").Text)

        ' A note typed in the notepad is saved in blocNotes under the aquarium's id.
        Champ(Of Control)(recap, "UcBlocNotes").Controls.OfType(Of RichTextBox)().First().Text = "Penser au test NO3"
        Champ(Of Button)(recap, "btnEnregistrer").PerformClick()
        fenetre.Close()
        ' The saved note lands in the blocNotes row whose id is 1, the aquarium's id.
        Assert.Contains("Penser au test NO3", bdd1.Tables("blocNotes").Select("numIdBlocNotes=1")(0)("texte").ToString())
    End Sub
End Class
