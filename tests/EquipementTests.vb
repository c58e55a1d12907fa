Imports System.IO
Imports Obmetor.Common
Imports PrideLio
Imports Xunit

' Equipment, products, shops and brands driven from their lists: a timer running inside each modal
' loop acts on the dialog that opens and answers Yes to the confirmations.
Public Class EquipementTests
    Implements IDisposable

    Private ReadOnly minuterie As New Timer With {.Interval = 20}
    Private ReadOnly actions As New Queue(Of Action(Of Form))
    Private ReadOnly messages As New List(Of String)
    Private erreur As Exception

    Public Sub New()
        Dim dossier = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        ConstantesCommunes.CHEMIN_LOCAL_BDD_XML = Path.Combine(dossier, "bdd.xml")
        ConstantesCommunes.FICHIER_DATABASE = GetType(Obmetor.Database.Database).Assembly.Location
        ' A list closing makes the main window (it reads bdd.xml): done before the rows are laid.
        ' What earlier tests left in the shared data set is cleared first: the list's Load reads it.
        For Each table As DataTable In mainForm.Bdd1.Tables
            table.Clear()
        Next
        Dim premiere As New FrmMarqueListe
        premiere.Show()
        premiere.Close()
        For Each table As DataTable In mainForm.Bdd1.Tables
            table.Clear()
        Next
        FonctionsPrideLio.ChargeBdd(False)
        Dim aqua = mainForm.Bdd1.Tables("Aquarium").NewRow()
        aqua("numIdAqua") = 1
        aqua("nom") = "Récif"
        aqua("type") = "Eau de mer"
        aqua("statut") = "Actif"
        mainForm.Bdd1.Tables("Aquarium").Rows.Add(aqua)
        AddHandler minuterie.Tick, AddressOf Agir
        minuterie.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        minuterie.Stop()
    End Sub

    ' The dialog on top gets the next action; a message box is answered with its first button.
    Private Sub Agir(sender As Object, e As EventArgs)
        Dim dessus = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
        If dessus Is Nothing Then Return
        If dessus.GetType().Name = "MessageBoxForm" Then
            messages.Add(dessus.Text)
            ' Yes (or OK) is the first button.
            dessus.Controls.OfType(Of Button).OrderBy(Function(b) b.Left).First().PerformClick()
        ElseIf actions.Count > 0 Then
            ' Run from the message loop, not from Tick, so that the timer ticks on in the dialogs it opens.
            Dim action = actions.Dequeue()
            dessus.BeginInvoke(Sub()
                                   Try
                                       action(dessus)
                                   Catch ex As Exception
                                       erreur = If(erreur, ex)
                                   End Try
                                   If dessus.Visible Then dessus.Close()
                               End Sub)
        End If
    End Sub

    Private Sub Cliquer(f As Form, nomBouton As String, ParamArray dialogues As Action(Of Form)())
        For Each dialogue In dialogues
            actions.Enqueue(dialogue)
        Next
        Dim barre = f.Controls.Find("ToolStrip1", True).Cast(Of ToolStrip).First()
        barre.Items(nomBouton).PerformClick()
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
    End Sub

    Private Shared Function Champ(Of T As Control)(f As Form, nom As String) As T
        Return CType(f.Controls.Find(nom, True)(0), T)
    End Function

    Private Shared Function Grille(liste As Form) As DataGridView
        Dim enfants = liste.Controls.Cast(Of Control)().ToList()
        For i = 0 To Integer.MaxValue
            If TypeOf enfants(i) Is DataGridView Then Return CType(enfants(i), DataGridView)
            enfants.AddRange(enfants(i).Controls.Cast(Of Control)())
        Next
        Return Nothing
    End Function

    Private Shared Function Relu(table As String) As DataTable
        For Each t As DataTable In mainForm.Bdd1.Tables
            t.Clear()
        Next
        FonctionsPrideLio.LectureXmlEnBdd()
        Return mainForm.Bdd1.Tables(table)
    End Function

    Private Sub Creer(liste As Form, nom As String, Optional remplir As Action(Of Form) = Nothing)
        Cliquer(liste, "tsBtnAjouter", Sub(f)
                                           Champ(Of TextBox)(f, "txtNom").Text = nom
                                           If remplir IsNot Nothing Then remplir(f)
                                           Assert.True(Champ(Of Button)(f, "btnEnregistrer").Enabled, f.Name)
                                           Champ(Of Button)(f, "btnEnregistrer").PerformClick()
                                       End Sub)
    End Sub

    <Fact>
    Public Sub UnePompeDoseuseEnregistreeAvecSaVoieSeSupprimeAvecElle()
        Dim produits As New FrmProduitListe With {.inputNumIdAqua = "1"}
        produits.Show()
        Creer(produits, "Oligo", Sub(f)
                                    Champ(Of ComboBox)(f, "cbxType").SelectedIndex = 0
                                    Champ(Of NumericUpDown)(f, "txtDureeDeVie").Value = 500
                                    Champ(Of ComboBox)(f, "cbxUniteDeVie").SelectedItem = "MilliLitres"
                                End Sub)
        produits.Close()
        Dim numIdProduit = mainForm.Bdd1.Tables("Produit").Select("nom='Oligo'")(0)("numIdProduit")

        Dim liste As New frmMaterielListe With {.inputNumIdAqua = "1"}
        liste.Show()
        Creer(liste, "Doseuse", Sub(f)
                                    Champ(Of ComboBox)(f, "cbxType").SelectedItem = "Pompe doseuse"
                                    Champ(Of ComboBox)(f, "cbxUniteDeVie").SelectedItem = "Heures"
                                    Champ(Of NumericUpDown)(f, "txtDureeDeVie").Value = 100
                                    Champ(Of NumericUpDown)(f, "txtDureeUtilisationJour").Value = 10
                                End Sub)
        Creer(liste, "Rampe")
        Assert.Equal(2, Grille(liste).Rows.Count)
        Dim numIdMat = mainForm.Bdd1.Tables("Materiel").Select("nom='Doseuse'")(0)("numIdMat").ToString()

        Grille(liste).ClearSelection()
        Grille(liste).Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("nom").Value.ToString() = "Doseuse").Selected = True
        ' The channel gets its product's task, and the pump its own at the end of its life.
        Cliquer(liste, "tsBtnModifier", Sub(f)
                                            Champ(Of Button)(f, "btnDetailVoies").PerformClick()
                                            Champ(Of Button)(f, "btnAjouterEntretien").PerformClick()
                                        End Sub,
                Sub(v)
                    Champ(Of ComboBox)(v, "cbxNumVoie").SelectedItem = "2"
                    Champ(Of ComboBox)(v, "cbxProduit").SelectedValue = numIdProduit
                    Taper(Champ(Of NumericUpDown)(v, "txtNbrDistribution"), "2")
                    Taper(Champ(Of NumericUpDown)(v, "txtQttDistribution"), "5")
                    Champ(Of ComboBox)(v, "cbxProduit").Focus()
                    Champ(Of Button)(v, "btnEnregistrer").PerformClick()
                    Champ(Of Button)(v, "btnAjouterEntretien").PerformClick()
                End Sub)
        Assert.Single(Relu("PompeVoie").Select("statut='Actif' and numIdVoie=2 and numIdMat=" & numIdMat & " and numIdProduit=" & numIdProduit.ToString()))
        Assert.Equal({"Entretien créé", "Entretien créé"}, messages)
        Assert.Equal({0, 2}, mainForm.Bdd1.Tables("Entretien").Select("statut='A faire' and type='Remplacement' and numIdMat=" & numIdMat, "numIdVoie").Select(Function(r) CInt(r("numIdVoie"))))

        ' Both rows deleted at once: the pump takes its channel and its task with it.
        liste = New frmMaterielListe With {.inputNumIdAqua = "1"}
        liste.Show()
        Grille(liste).SelectAll()
        Assert.Equal(2, Grille(liste).SelectedRows.Count)
        Assert.True(liste.Controls.Find("ToolStrip1", True).Cast(Of ToolStrip).First().Items("tsBtnSupprimer").Enabled)
        Cliquer(liste, "tsBtnSupprimer")
        Assert.Equal(0, Grille(liste).Rows.Count)
        Assert.Equal(2, Relu("Materiel").Select("statut='Inactif'").Length)
        Assert.Single(mainForm.Bdd1.Tables("PompeVoie").Select("statut='Inactif'"))
        Assert.Equal(2, mainForm.Bdd1.Tables("Entretien").Select("statut='Inactif' and numIdMat=" & numIdMat).Length)
    End Sub

    <Fact>
    Public Sub UneMarqueEtUnMagasinEnregistresNePartentQueSiLEnvoiEstActif()
        Dim donnees = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim journal = Path.Combine(donnees, "www.fiches-aquariophilie.example", "webservices")
        Dim web = DalmeNiaTests.DemarrerServeur(donnees)
        Try
            Dim marques As New FrmMarqueListe
            marques.Show()
            ConstantesCommunes.ENVOI_DONNEES = "False"
            Creer(marques, "Privee")
            Assert.False(Directory.Exists(journal))
            ConstantesCommunes.ENVOI_DONNEES = "True"
            Creer(marques, "Tunze")
            Dim magasins As New frmMagasinListe
            magasins.Show()
            Creer(magasins, "AquaSud")
            Assert.Contains("AquaSud", Grille(magasins).Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("nom").Value)))

            Dim envois = File.ReadAllText(Path.Combine(journal, "mailFicheMarque.php.log"))
            Assert.Contains("Tunze", envois)
            Assert.DoesNotContain("Privee", envois)
            Assert.Contains("AquaSud", File.ReadAllText(Path.Combine(journal, "mailFicheMagasin.php.log")))
            Assert.Single(Relu("Marque").Select("nom='Privee' and statut='Ajouté'"))
            Assert.Single(mainForm.Bdd1.Tables("Magasin").Select("nom='AquaSud'"))
        Finally
            web.Arreter()
        End Try
    End Sub

    <Fact>
    Public Sub UneNourritureModifieeGardeSaMarque()
        Dim marque = mainForm.Bdd1.Tables("Marque").Select("nom='Eheim'")(0)("numIdMarque")
        Dim liste As New FrmNourritureListe
        liste.Show()
        Creer(liste, "Granules", Sub(f) Champ(Of ComboBox)(f, "cbxMarque").SelectedValue = marque)
        Grille(liste).ClearSelection()
        Grille(liste).Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("Nom").Value.ToString() = "Granules").Selected = True
        Cliquer(liste, "tsBtnModifier", Sub(f)
                                            Champ(Of TextBox)(f, "txtNom").Text = "Granules Recif"
                                            Champ(Of Button)(f, "btnEnregistrer").PerformClick()
                                        End Sub)
        Assert.Single(Relu("Nourriture").Select("nom='Granules Recif' and numIdMarque='" & marque.ToString() & "'"))
    End Sub

    <Fact>
    Public Sub LeBoutonFavorisBasculeLeMagasinUneFois()
        Dim magasins = mainForm.Bdd1.Tables("Magasin")
        Dim id = magasins.Rows(magasins.Rows.Count - 1)("numIdMag").ToString()
        For Each attendu In {"O", "N"}
            ' As frmMagasinListe's Favoris button opens it.
            Dim fiche As New FrmMagasinDetail
            fiche.inputModeOuverture = ConstantesCommunes.MODE_FAVORIS
            fiche.inputValeur = id
            fiche.ShowDialog()
            fiche.Dispose()
            Assert.Equal(attendu, magasins.Select("numIdMag=" & id)(0)("favoris").ToString())
        Next
    End Sub

End Class
