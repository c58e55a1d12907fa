Imports System.IO
Imports Obmetor.Common
Imports PrideLio
Imports Xunit

' The inventory lists and detail forms, driven as a user does: a list's toolbar opens the detail
' form modally, and a timer running inside that modal loop fills the form and saves it. Message
' boxes are answered Yes (or OK) and their captions kept.
Public Class InventoryTests
    Implements IDisposable

    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread's message loop, so it keeps ticking inside the
    ''' loop of each modal dialog. Every 20 ms it looks at the open forms.
    ''' </summary>
    Private ReadOnly minuterie As New Timer With {.Interval = 20}
    ''' <summary>
    ''' Pending actions, keyed by form type name. Several may wait for the same name; the oldest is
    ''' taken first, and each runs once.
    ''' </summary>
    Private ReadOnly attentes As New List(Of KeyValuePair(Of String, Action(Of Form)))
    ''' <summary>
    ''' Captions of the message boxes that were answered, in the order they appeared.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' Only the first failure is kept. Later ones are dropped by If(erreur, …), so the one raised
    ''' is the earliest.
    ''' </summary>
    Private erreur As Exception
    ''' <summary>
    ''' Started with the test instance and restarted only on a timeout, so the 30-second limit
    ''' covers the whole test, not each dialog.
    ''' </summary>
    Private ReadOnly chrono As Stopwatch = Stopwatch.StartNew()

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own folder, bdd.xml and
    ''' timer.
    ''' </summary>
    Public Sub New()
        Dim dossier = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dossier)
        ' These paths are shared settings. They point at a new temporary folder so no test reads
        ' another's saved data.
        ConstantesCommunes.CHEMIN_LOCAL_BDD_XML = Path.Combine(dossier, "bdd.xml")
        ConstantesCommunes.CHEMIN_LOCAL_IMAGES = dossier
        ' FICHIER_DATABASE takes the file of the assembly that holds Obmetor.Database.Database.
        ConstantesCommunes.FICHIER_DATABASE = GetType(Obmetor.Database.Database).Assembly.Location
        ' Donor mode is set on again for every test, since one test turns it off.
        ConstantesCommunes.VERSION_DONATEUR = True
        ' What other tests left open (a shown main window runs its own loading) is closed first.
        Dispose()
        ' Closing a list makes the main window, which reads bdd.xml: done once here, before the timer runs.
        ' What earlier tests left in the shared data set is cleared first: the list's Load reads it.
        ViderLaBase()
        Dim premiere As New frmAquaListe
        premiere.Show()
        premiere.Close()
        ' The data set is cleared again, since the main window filled it, and ChargeBdd then loads
        ' it for this test.
        ViderLaBase()
        FonctionsPrideLio.ChargeBdd(False)
        ' Exceptions on the UI thread, such as those from form event handlers, are recorded here.
        ' Only the first is kept, and Cliquer raises it.
        AddHandler Application.ThreadException, Sub(o, e) erreur = If(erreur, e.Exception)
        AddHandler minuterie.Tick, AddressOf Surveiller
        minuterie.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer stops first so no tick acts on forms while they close. The constructor also
        ' calls this before starting the timer.
        minuterie.Stop()
        ' ToList copies the collection, since each Close removes a form from OpenForms during the
        ' loop.
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Runs on each tick: a timeout check, then at most one answered message box or one started
    ''' action.
    ''' </summary>
    Private Sub Surveiller(sender As Object, e As EventArgs)
        ' After 30 seconds since the test began, or since the last timeout, every open form is
        ' treated as stuck.
        If chrono.Elapsed.TotalSeconds > 30 Then
            ' A dialog nothing answers: it is named and closed so that the test ends.
            chrono.Restart()
            ' The message names each open form's type and caption, which shows which dialog
            ' nothing answered.
            erreur = If(erreur, New TimeoutException(String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(x) x.GetType().Name & " " & x.Text))))
            ' Reverse closes the most recently opened form first, so the innermost dialog closes
            ' before the form that opened it.
            For Each f In Application.OpenForms.Cast(Of Form).Reverse().ToList()
                f.Close()
            Next
        End If
        ' Only visible forms are checked, in a snapshot, since a click may open or close forms.
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).ToList()
            ' Mono's message box has no public type here, so it is recognised by its type name.
            If f.GetType().Name = "MessageBoxForm" Then
                messages.Add(f.Text)
                ' Mono's message box puts Yes (or OK) first.
                f.Controls.OfType(Of Button).First().PerformClick()
                ' One action per tick: the next tick sees the forms as that click left them.
                Return
            End If
            ' When nothing waits for this form, FirstOrDefault gives an empty pair whose Value is
            ' Nothing.
            Dim attente = attentes.FirstOrDefault(Function(a) a.Key = f.GetType().Name)
            If attente.Value IsNot Nothing Then
                ' The action is removed before it runs, so a later tick does not start it again
                ' while it is still running.
                attentes.Remove(attente)
                ' Run from the message queue, not inside this tick, so that the timer still ticks in
                ' the dialogs that the action opens.
                f.BeginInvoke(New Action(Sub()
                                             Try
                                                 attente.Value.Invoke(f)
                                             Catch ex As Exception
                                                 ' The first error is kept and the form closed, so
                                                 ' its modal loop ends and Cliquer, back from
                                                 ' PerformClick, raises it.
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
        ' Actions must be queued before the click that opens the form, since that click does not
        ' return until the form has closed.
        attentes.Add(New KeyValuePair(Of String, Action(Of Form))(nomForm, action))
    End Sub

    ' Clicks a toolbar button whose form opens modally, then raises what failed inside it.
    Private Sub Cliquer(f As Form, nomBouton As String)
        ' PerformClick returns only when the modal form is closed, after the queued actions have
        ' run inside it.
        Bouton(f, nomBouton).PerformClick()
        ' The first failure is wrapped as the inner exception, keeping its stack.
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
    End Sub

    Private Shared Function Tous(parent As Control) As IEnumerable(Of Control)
        ' Depth first: each control, then all its descendants, so controls inside panels and tabs
        ' are found too.
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Tous(c)))
    End Function

    Private Shared Function Bouton(f As Form, nom As String) As ToolStripItem
        ' Searches every ToolStrip at any depth and the items of their drop-down menus. First
        ' throws when no item has that name.
        Return Tous(f).OfType(Of ToolStrip).SelectMany(Function(t) Elements(t.Items)).First(Function(i) i.Name = nom)
    End Function

    Private Shared Function Elements(items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        ' Drop-down items add their sub-items recursively; other items add nothing.
        Return items.Cast(Of ToolStripItem).SelectMany(Function(i) {i}.Concat(If(TryCast(i, ToolStripDropDownItem) Is Nothing, {}, Elements(CType(i, ToolStripDropDownItem).DropDownItems))))
    End Function

    Private Shared Function Grille(liste As Form) As DataGridView
        ' Returns the first grid in control order; each list form is taken to hold one.
        Return Tous(liste).OfType(Of DataGridView).First()
    End Function

    ' Selects the list's rows that show this text, as a user does with Ctrl+click.
    Private Shared Sub Selectionner(liste As Form, texte As String)
        ' The earlier selection is cleared so only matching rows stay selected. Several rows can
        ' match, as with three fish of one name.
        Grille(liste).ClearSelection()
        For Each ligne As DataGridViewRow In Grille(liste).Rows
            ' String.Equals(Object) is true only for a cell whose value is a String with exactly
            ' that text.
            ligne.Selected = ligne.Cells.Cast(Of DataGridViewCell).Any(Function(c) texte.Equals(c.Value))
        Next
    End Sub

    ' What a user must fill: the empty name box and each list left without a choice. Then saves.
    Private Shared Sub RemplirEtEnregistrer(f As Form, nom As String)
        ' Hidden and disabled controls are left as they are.
        For Each c In Tous(f).Where(Function(x) x.Visible AndAlso x.Enabled)
            ' Only empty boxes whose name begins with txtNom are filled; a box already set keeps
            ' its text.
            If TypeOf c Is TextBox AndAlso c.Name.StartsWith("txtNom") AndAlso c.Text = String.Empty Then c.Text = nom
            Dim liste = TryCast(c, ComboBox)
            ' A list with no choice gets its last item: with items A, B, C it becomes C. Lists
            ' already set, or with no items, are kept.
            If liste IsNot Nothing AndAlso liste.SelectedIndex = -1 AndAlso liste.Items.Count > 0 Then liste.SelectedIndex = liste.Items.Count - 1
        Next
        EnregistrerLaFiche(f)
    End Sub

    Private Shared Sub EnregistrerLaFiche(f As Form)
        Dim enregistrer = Champ(Of Button)(f, "btnEnregistrer")
        ' A disabled save button fails the test with the form's name, which tells which form could
        ' not be saved.
        Assert.True(enregistrer.Enabled, f.Name & " ne permet pas d'enregistrer")
        enregistrer.PerformClick()
        ' If saving left the form open, it is closed so its modal loop returns.
        If f.Visible Then f.Close()
    End Sub

    ' A record made from its list with this name, the rest of its detail form set by remplir.
    Private Sub Creer(liste As Form, nomDetail As String, nom As String, Optional remplir As Action(Of Form) = Nothing)
        Quand(nomDetail, Sub(f)
                             ' The name is set before remplir, so remplir can still change it or
                             ' other fields.
                             Champ(Of TextBox)(f, "txtNom").Text = nom
                             If remplir IsNot Nothing Then remplir(f)
                             EnregistrerLaFiche(f)
                         End Sub)
        Cliquer(liste, "tsBtnAjouter")
    End Sub

    Private Shared Function Ouvrir(nomForm As String, Optional numIdAqua As String = Nothing) As Form
        ' The class is looked up by name in the PrideLio namespace of the assembly that holds
        ' mainForm, so the name must match the class exactly, case included.
        Dim f = CType(Activator.CreateInstance(GetType(mainForm).Assembly.GetType("PrideLio." & nomForm)), Form)
        ' The id is set late-bound, before Show, so the form's Load already has the aquarium id
        ' that limits the list to that tank.
        If numIdAqua IsNot Nothing Then CObj(f).inputNumIdAqua = numIdAqua
        ' Show is used rather than ShowDialog, so the test goes on with the list open.
        f.Show()
        Return f
    End Function

    Private Shared Function Lignes(liste As Form) As List(Of String)
        ' All cell texts of all rows in one flat list, with Nothing as empty text. Contains then
        ' checks any cell.
        Return Grille(liste).Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) If(c.Value, String.Empty).ToString())).ToList()
    End Function

    Private Function CreerAquarium(nom As String, type As String) As String
        Dim liste = Ouvrir("frmAquaListe")
        Quand("FrmAquaDetail", Sub(f)
                                   ' The type is chosen first, so the combo already has a choice
                                   ' and RemplirEtEnregistrer leaves it.
                                   Champ(Of ComboBox)(f, "cbxTypeAqua").SelectedItem = type
                                   RemplirEtEnregistrer(f, nom)
                               End Sub)
        Cliquer(liste, "tsBtnAjouter")
        ' The new aquarium must be in the list before the list is closed.
        Assert.Contains(nom, Lignes(liste))
        liste.Close()
        ' The id is read back by name from the shared table, so aquarium names must be unique
        ' within a test. It is returned as text.
        Return mainForm.Bdd1.Tables("Aquarium").Select("nom='" & nom & "'")(0)("numIdAqua").ToString()
    End Function

    <Fact>
    Public Sub SansLaVersionDonateurUnSeulAquariumActif()
        ' This tank is made while donor mode is on.
        CreerAquarium("Premier", "Autre")
        ConstantesCommunes.VERSION_DONATEUR = False
        Dim liste = Ouvrir("frmAquaListe")
        ' Opening a second detail form fails the test through erreur, which Cliquer raises.
        Quand("FrmAquaDetail", Sub(f) Throw New Exception("le second aquarium s'ouvre"))
        Cliquer(liste, "tsBtnAjouter")
        ' The refusal comes as a message box captioned Version Donateur.
        Assert.Contains("Version Donateur", messages)
        Assert.Single(mainForm.Bdd1.Tables("Aquarium").Select("statut='Actif'"))
    End Sub

    <Fact>
    Public Sub UnBacDeMerAvecDesCorauxNAvertitQuUneFoisDuChangementDeType()
        Dim numIdAqua = CreerAquarium("Récif", "Eau de mer")
        ' One active coral in this tank is the link that makes a type change warn.
        Ajoute("Coraux", "numIdCoraux", 1, "numIdAqua", CInt(numIdAqua), "numIdMag", 0, "nom", "Acropora", "statut", "Actif")
        Dim liste = Ouvrir("frmAquaListe")
        Selectionner(liste, "Récif")
        Quand("FrmAquaDetail", Sub(f)
                                   Champ(Of ComboBox)(f, "cbxTypeAqua").SelectedItem = "Autre"
                                   ' A second edit after the type change checks that the warning
                                   ' is not shown again.
                                   Champ(Of NumericUpDown)(f, "txtPrixAqua").Value = 100
                                   f.Close()
                               End Sub)
        Cliquer(liste, "tsBtnModifier")
        ' Exactly one message box appeared: the warning came once.
        Assert.Equal({"Coraux rattachés à l'aquarium"}, messages)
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
        ' Three rows with the same name, each with its own id.
        Dim ids = mainForm.Bdd1.Tables("Poisson").Select("nom='Guppy'").Select(Function(r) CInt(r("numIdPoisson"))).ToList()
        Assert.Equal(3, ids.Count)

        ' A death date makes the first one dead.
        Selectionner(liste, ids(0).ToString())
        Quand("FrmPoissonDetail", Sub(f)
                                      ' Checked is set before Value, so the picker counts as
                                      ' holding a date rather than none.
                                      Champ(Of DateTimePicker)(f, "dtpDateDeces").Checked = True
                                      Champ(Of DateTimePicker)(f, "dtpDateDeces").Value = Date.Today.AddDays(-1)
                                      ' The fish is saved and then the form closed, so the modal
                                      ' loop returns to the list.
                                      Champ(Of Button)(f, "btnEnregistrer").PerformClick()
                                      f.Close()
                                  End Sub)
        Cliquer(liste, "tsBtnModifier")
        Assert.Equal("Mort", mainForm.Bdd1.Tables("Poisson").Select("numIdPoisson=" & ids(0))(0)("statut"))

        ' The two others, selected together, are deleted after one confirmation.
        Selectionner(liste, "Guppy")
        For Each ligne As DataGridViewRow In Grille(liste).Rows
            ligne.Selected = ligne.Selected AndAlso Not ligne.Cells.Cast(Of DataGridViewCell).Any(Function(c) ids(0).ToString().Equals(c.Value))
        Next
        ' The single confirmation box is answered Yes by the timer.
        Cliquer(liste, "tsBtnSupprimer")
        Dim poissons = Relu("Poisson")
        ' The dead fish keeps Mort. Both deleted fish stay as rows with statut Inactif rather than
        ' being removed.
        Assert.Equal("Mort", poissons.Select("numIdPoisson=" & ids(0))(0)("statut"))
        Assert.Equal(2, poissons.Select("nom='Guppy' and statut='Inactif'").Length)
    End Sub

    <Fact>
    Public Sub UnePlanteTransfereeVaDansUnAquariumDuMemeType()
        ' Two sea tanks and one of another type; the plant starts in Récif.
        Dim recif = CreerAquarium("Récif", "Eau de mer")
        Dim nano = CreerAquarium("Nano", "Eau de mer")
        CreerAquarium("Douce", "Autre")
        Dim liste = Ouvrir("frmPlanteListe", recif)
        Quand("FrmPlanteDetail", Sub(f) RemplirEtEnregistrer(f, "Caulerpa"))
        Cliquer(liste, "tsBtnAjouter")
        Selectionner(liste, "Caulerpa")
        Quand("frmTransfert", Sub(f)
                                  Dim aquariums = Champ(Of ComboBox)(f, "cbxAquarium")
                                  ' The choices are aquarium data rows, and the tank of another
                                  ' type must not be offered.
                                  Assert.DoesNotContain("Douce", aquariums.Items.Cast(Of DataRow).Select(Function(r) r("nom").ToString()))
                                  ' The id is given as an Integer, not as the text CreerAquarium
                                  ' returns.
                                  aquariums.SelectedValue = CInt(nano)
                                  Champ(Of Button)(f, "btnEnregistrer").PerformClick()
                              End Sub)
        Cliquer(liste, "tsBtnTransfert")
        ' After the transfer the plant no longer shows in Récif's list.
        Assert.DoesNotContain("Caulerpa", Lignes(liste))
        Assert.Equal(nano, Relu("Plante").Select("nom='Caulerpa'")(0)("numIdAqua").ToString())
        Assert.Equal("Eau de mer", mainForm.Bdd1.Tables("Aquarium").Select("numIdAqua=" & nano)(0)("type"))
    End Sub

    <Fact>
    Public Sub LaRechercheArriereDUnePlanteVaJusquALaPremiereLigne()
        ' Each reference plant whose names hold "er", from the last row up to row 0.
        Dim attendues = mainForm.BddTemp1.Tables("lstPlantes").Rows.Cast(Of DataRow).Where(Function(r) r("nomSciCommun").ToString().ToLower().Contains("er")).Select(Function(r) r("nomSci").ToString()).Reverse().ToList()
        Dim liste = Ouvrir("frmPlanteListe", CreerAquarium("Bac", "Autre"))
        Dim trouvees As New List(Of String)
        Quand("FrmPlanteDetail", Sub(f)
                                     Champ(Of TextBox)(f, "txtNom").Text = "er"
                                     ' One click per expected plant. A search that stopped before
                                     ' row 0, or went round again, would give a different list.
                                     For Each ligne In attendues
                                         Champ(Of Button)(f, "btnRechercherNomSciPrecedent").PerformClick()
                                         trouvees.Add(Champ(Of ComboBox)(f, "cbxNomSci").SelectedValue.ToString())
                                     Next
                                     f.Close()
                                 End Sub)
        Cliquer(liste, "tsBtnAjouter")
        Assert.Equal(attendues, trouvees)
        ' No message box appeared during the searches.
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub UnePlanteModifieeGardeSonAquariumSupprime()
        Dim numIdAqua = CreerAquarium("Ancien", "Autre")
        Dim liste = Ouvrir("frmPlanteListe", numIdAqua)
        Quand("FrmPlanteDetail", Sub(f) RemplirEtEnregistrer(f, "Cabomba"))
        Cliquer(liste, "tsBtnAjouter")
        ' The list is closed before the tank is changed.
        liste.Close()
        ' The tank is deleted and the plant kept, then the plant is renamed from the list of all plants.
        mainForm.Bdd1.Tables("Aquarium").Select("numIdAqua=" & numIdAqua)(0)("statut") = "Inactif"
        liste = Ouvrir("frmPlanteListe")
        Selectionner(liste, "Cabomba")
        Quand("FrmPlanteDetail", Sub(f)
                                     Champ(Of TextBox)(f, "txtNom").Text = "Cabomba rose"
                                     EnregistrerLaFiche(f)
                                 End Sub)
        Cliquer(liste, "tsBtnModifier")
        ' The renamed plant must still point to the inactive tank's id.
        Assert.Equal(numIdAqua, Relu("Plante").Select("nom='Cabomba rose'")(0)("numIdAqua").ToString())
    End Sub

    <Fact>
    Public Sub UneReproductionDonneDesAlevinsQuiDeviennentDesPoissons()
        Dim numIdAqua = CreerAquarium("Bac", "Autre")
        ' The parents get ids 1 and 2, the values the combos select below.
        For Each parent In {New Object() {1, "Pierre", "Mâle"}, New Object() {2, "Marie", "Femelle"}}
            Ajoute("Poisson", "numIdPoisson", parent(0), "numIdAqua", CInt(numIdAqua), "numIdMag", 0, "nom", parent(1), "sexe", parent(2), "statut", "Actif")
        Next
        Dim liste = Ouvrir("frmReproductionListe", numIdAqua)
        Quand("frmReproductionDetail", Sub(f)
                                           Champ(Of ComboBox)(f, "cbxMale").SelectedValue = 1
                                           Champ(Of ComboBox)(f, "cbxFemelle").SelectedValue = 2
                                           Taper(Champ(Of NumericUpDown)(f, "txtVivants"), "2")
                                           ' Moving focus off the NumericUpDown makes it take the
                                           ' typed text as its Value.
                                           Champ(Of NumericUpDown)(f, "txtMorts").Focus()
                                           ' An empty name leaves the name box empty, while the
                                           ' other lists get their last item.
                                           RemplirEtEnregistrer(f, String.Empty)
                                       End Sub)
        Cliquer(liste, "tsBtnAjouter")
        ' A parent's name shows in the new row.
        Assert.Contains("Pierre", Lignes(liste))

        ' The first row is selected for Modifier.
        Grille(liste).Rows(0).Selected = True
        Quand("frmReproductionDetail", Sub(f)
                                           Champ(Of Button)(f, "btnCreerAlevins").PerformClick()
                                           ' Queued inside this action, so it waits for the alevin
                                           ' list that the next click opens on top of the detail
                                           ' form.
                                           Quand("frmAlevinListe", Sub(a)
                                                                       Selectionner(a, "alevin001")
                                                                       ' alevin001 is turned into a fish.
                                                                       Bouton(a, "tsBtnCreerPoisson").PerformClick()
                                                                       a.Close()
                                                                   End Sub)
                                           Champ(Of Button)(f, "btnListeAlevins").PerformClick()
                                           f.Close()
                                       End Sub)
        Cliquer(liste, "tsBtnModifier")
        ' Two living young gave two alevin rows.
        Assert.Equal(2, mainForm.Bdd1.Tables("Alevin").Rows.Count)
        ' One alevin is still active; the other is not, having become a fish.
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
        ' The aquarium list opens as a chooser; the row is picked and taken with its
        ' tsBtnSelectionner button.
        Quand("frmAquaListe", Sub(f)
                                  Selectionner(f, "Bac loué")
                                  Bouton(f, "tsBtnSelectionner").PerformClick()
                              End Sub)
        Cliquer(liste, "tsBtnAjouterAttribution")
        Assert.Contains("Bac loué", Lignes(liste))
        Dim client = mainForm.Bdd1.Tables("Client").Select("nom='Dupont'")(0)("numIdClient")
        ' Exactly one active link between this tank and this client.
        Assert.Single(Relu("AttributionClient").Select("statut='Actif' and numIdAqua=" & numIdAqua & " and numIdClient=" & client.ToString()))
    End Sub

    <Fact>
    Public Sub UnePompeDoseuseEnregistreeAvecSaVoieSeSupprimeAvecElle()
        Dim numIdAqua = CreerAquarium("Récif", "Eau de mer")
        Dim produits = Ouvrir("FrmProduitListe", numIdAqua)
        ' A product is made first, to be chosen later on a pump channel.
        Creer(produits, "FrmProduitDetail", "Oligo", Sub(f)
                                                         Champ(Of ComboBox)(f, "cbxType").SelectedIndex = 0
                                                         Champ(Of NumericUpDown)(f, "txtDureeDeVie").Value = 500
                                                         Champ(Of ComboBox)(f, "cbxUniteDeVie").SelectedItem = "MilliLitres"
                                                     End Sub)
        produits.Close()
        ' The id is kept as the cell's own value, which is what SelectedValue is given below.
        Dim numIdProduit = mainForm.Bdd1.Tables("Produit").Select("nom='Oligo'")(0)("numIdProduit")

        Dim liste = Ouvrir("frmMaterielListe", numIdAqua)
        Creer(liste, "FrmMaterielDetail", "Doseuse", Sub(f)
                                                         Champ(Of ComboBox)(f, "cbxType").SelectedItem = "Pompe doseuse"
                                                         Champ(Of ComboBox)(f, "cbxUniteDeVie").SelectedItem = "Heures"
                                                         Champ(Of NumericUpDown)(f, "txtDureeDeVie").Value = 100
                                                         Champ(Of NumericUpDown)(f, "txtDureeUtilisationJour").Value = 10
                                                     End Sub)
        ' A second item with only the required fields.
        Creer(liste, "FrmMaterielDetail", "Rampe")
        ' Both items show in the list.
        Assert.Equal(2, Grille(liste).Rows.Count)
        Dim numIdMat = mainForm.Bdd1.Tables("Materiel").Select("nom='Doseuse'")(0)("numIdMat").ToString()

        Selectionner(liste, "Doseuse")
        ' The channel gets its product's task, and the pump its own at the end of its life.
        Quand("FrmMaterielDetail", Sub(f)
                                       Quand("frmMaterielDetailVoies", Sub(v)
                                                                           Champ(Of ComboBox)(v, "cbxNumVoie").SelectedItem = "2"
                                                                           Champ(Of ComboBox)(v, "cbxProduit").SelectedValue = numIdProduit
                                                                           Taper(Champ(Of NumericUpDown)(v, "txtNbrDistribution"), "2")
                                                                           Taper(Champ(Of NumericUpDown)(v, "txtQttDistribution"), "5")
                                                                           ' Focus leaves the numeric boxes so their typed
                                                                           ' values are taken before saving.
                                                                           Champ(Of ComboBox)(v, "cbxProduit").Focus()
                                                                           Champ(Of Button)(v, "btnEnregistrer").PerformClick()
                                                                           ' Creates the channel's task, reported by a message
                                                                           ' box captioned Entretien créé.
                                                                           Champ(Of Button)(v, "btnAjouterEntretien").PerformClick()
                                                                           v.Close()
                                                                       End Sub)
                                       Champ(Of Button)(f, "btnDetailVoies").PerformClick()
                                       ' Then the pump's own task, which gives the second message.
                                       Champ(Of Button)(f, "btnAjouterEntretien").PerformClick()
                                       f.Close()
                                   End Sub)
        Cliquer(liste, "tsBtnModifier")
        Assert.Single(Relu("PompeVoie").Select("statut='Actif' and numIdVoie=2 and numIdMat=" & numIdMat & " and numIdProduit=" & numIdProduit.ToString()))
        Assert.Equal({"Entretien créé", "Entretien créé"}, messages)
        ' Tasks sorted by numIdVoie: 0 for the pump itself and 2 for its channel.
        Assert.Equal({0, 2}, mainForm.Bdd1.Tables("Entretien").Select("statut='A faire' and type='Remplacement' and numIdMat=" & numIdMat, "numIdVoie").Select(Function(r) CInt(r("numIdVoie"))))

        ' Both rows deleted at once: the pump takes its channel and its task with it.
        liste = Ouvrir("frmMaterielListe", numIdAqua)
        Grille(liste).SelectAll()
        Assert.Equal(2, Grille(liste).SelectedRows.Count)
        ' Delete must be enabled with two rows selected.
        Assert.True(Bouton(liste, "tsBtnSupprimer").Enabled)
        Cliquer(liste, "tsBtnSupprimer")
        ' Both rows leave the list. In the data they stay with statut Inactif, and the pump's
        ' channel and both its tasks turn Inactif too.
        Assert.Equal(0, Grille(liste).Rows.Count)
        Assert.Equal(2, Relu("Materiel").Select("statut='Inactif'").Length)
        Assert.Single(mainForm.Bdd1.Tables("PompeVoie").Select("statut='Inactif'"))
        Assert.Equal(2, mainForm.Bdd1.Tables("Entretien").Select("statut='Inactif' and numIdMat=" & numIdMat).Length)
    End Sub

    <Fact>
    Public Sub UneMarqueEtUnMagasinEnregistresNePartentQueSiLEnvoiEstActif()
        ' The server root starts empty; its log folder below shows what was sent.
        Dim donnees = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        ' The server's logs for requests to this host's webservices path land here and are read
        ' below.
        Dim journal = Path.Combine(donnees, "www.fiches-aquariophilie.example", "webservices")
        Dim web = DalmeNiaTests.DemarrerServeur(donnees)
        Try
            Dim marques = Ouvrir("FrmMarqueListe")
            ' Sending is controlled by a text setting, "False" or "True".
            ConstantesCommunes.ENVOI_DONNEES = "False"
            Creer(marques, "FrmMarqueDetail", "Privee")
            ' With sending off nothing reached the server, so not even the log folder exists.
            Assert.False(Directory.Exists(journal))
            ConstantesCommunes.ENVOI_DONNEES = "True"
            Creer(marques, "FrmMarqueDetail", "Tunze")
            Dim magasins = Ouvrir("frmMagasinListe")
            Creer(magasins, "FrmMagasinDetail", "AquaSud")
            Assert.Contains("AquaSud", Lignes(magasins))

            Dim envois = File.ReadAllText(Path.Combine(journal, "mailFicheMarque.php.log"))
            Assert.Contains("Tunze", envois)
            Assert.DoesNotContain("Privee", envois)
            Assert.Contains("AquaSud", File.ReadAllText(Path.Combine(journal, "mailFicheMagasin.php.log")))
            ' The unsent brand is still saved locally, with statut Ajouté.
            Assert.Single(Relu("Marque").Select("nom='Privee' and statut='Ajouté'"))
            Assert.Single(mainForm.Bdd1.Tables("Magasin").Select("nom='AquaSud'"))

            ' A long record goes in pieces that, decoded and joined, give it back: past 6000 encoded
            ' characters nothing is lost, and the cut at 2000 falls in no %XX sequence.
            Dim envoisNourriture = Path.Combine(journal, "mailFicheNourriture.php.log")
            ' Each "<a>" is 7 characters once percent-encoded (%3Ca%3E): 700 tags give 4900 and
            ' 1000 give 7000, past 6000. Character 2000 is the % that opens the 286th tag's %3E,
            ' so a plain cut there would split it.
            For Each balises In {700, 1000}
                Dim fiche = String.Concat(Enumerable.Repeat("<a>", balises))
                ' The log is emptied first so it holds only this send's requests.
                File.Delete(envoisNourriture)
                FonctionsPrideLio.EnvoiFiche(fiche, "nourriture", "3.24")
                ' Each log line is one request. The text between the first = and the next = or &
                ' is the piece, and the pieces are joined in line order.
                Assert.Equal(fiche, String.Concat(File.ReadAllLines(envoisNourriture).Select(Function(l) Uri.UnescapeDataString(l.Split("="c, "&"c)(1)))))
            Next
        Finally
            web.Arreter()
        End Try
    End Sub

    <Fact>
    Public Sub UnMagasinNoteEtModifiePartAvecSonNouveauNom()
        Dim donnees = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim web = DalmeNiaTests.DemarrerServeur(donnees)
        Try
            ConstantesCommunes.ENVOI_DONNEES = "True"
            Dim magasins = Ouvrir("frmMagasinListe")
            Creer(magasins, "FrmMagasinDetail", "AquaNord", Sub(f) Champ(Of ComboBox)(f, "cbxNotePerso").SelectedItem = "8/10")
            Selectionner(magasins, "AquaNord")
            Quand("FrmMagasinDetail", Sub(f)
                                          ' An & in the new name checks the escaping in the sent
                                          ' XML.
                                          Champ(Of TextBox)(f, "txtNom").Text = "Plantes & Poissons"
                                          EnregistrerLaFiche(f)
                                      End Sub)
            Cliquer(magasins, "tsBtnModifier")
            ' The log is URL-decoded before it is searched.
            Dim envois = Net.WebUtility.UrlDecode(File.ReadAllText(Path.Combine(donnees, "www.fiches-aquariophilie.example", "webservices", "mailFicheMagasin.php.log")))
            ' The sent text gives the store's previous name.
            Assert.Contains("de AquaNord", envois)
            ' In the record the new name is XML-escaped, with & as &amp;.
            Assert.Contains("<Nom>Plantes &amp; Poissons</Nom>", envois)
        Finally
            web.Arreter()
        End Try
    End Sub

    ' The age of a dead animal runs from its purchase to its death: 1 Feb to 29 Mar is 1 month 28 days.
    <Theory>
    <InlineData("frmPoissonListe", "Poisson")>
    <InlineData("FrmAxolotlListe", "Axolotl")>
    Public Sub LAgeDUnAnimalMortVaDeLAchatAuDeces(nomListe As String, table As String)
        Dim numIdAqua = CreerAquarium("Bac", "Autre")
        ' One month after purchase reaches the same day of the next month, and 28 more days reach
        ' the death date: 0 years, 1 month, 28 days. The first store's id fills numIdMag.
        Ajoute(table, "numId" & table, 1, "numIdAqua", numIdAqua, "numIdMag", mainForm.Bdd1.Tables("Magasin").Rows(0)("numIdMag"), "nom", "Ancien", "statut", "Mort",
               "dateAchat", FonctionsCommunes.DateToString(New Date(2021, 2, 1)), "dateDeces", FonctionsCommunes.DateToString(New Date(2021, 3, 29)))
        ' The age cell reads 0A 1M 28J.
        Assert.Contains("0A 1M 28J", Lignes(Ouvrir(nomListe, numIdAqua)))
    End Sub

    <Fact>
    Public Sub UneNourritureModifieeGardeSaMarque()
        ' Eheim is a brand already in the loaded data.
        Dim marque = mainForm.Bdd1.Tables("Marque").Select("nom='Eheim'")(0)("numIdMarque")
        Dim liste = Ouvrir("FrmNourritureListe")
        Creer(liste, "FrmNourritureDetail", "Granules", Sub(f) Champ(Of ComboBox)(f, "cbxMarque").SelectedValue = marque)
        Selectionner(liste, "Granules")
        Quand("FrmNourritureDetail", Sub(f)
                                         Champ(Of TextBox)(f, "txtNom").Text = "Granules Recif"
                                         EnregistrerLaFiche(f)
                                     End Sub)
        Cliquer(liste, "tsBtnModifier")
        ' The brand id is compared as quoted text in the filter.
        Assert.Single(Relu("Nourriture").Select("nom='Granules Recif' and numIdMarque='" & marque.ToString() & "'"))
    End Sub

    <Fact>
    Public Sub LeBoutonFavorisBasculeLeMagasinUneFois()
        Dim magasins = mainForm.Bdd1.Tables("Magasin")
        ' The last store's id, as text for both the form and the filter.
        Dim id = magasins.Rows(magasins.Rows.Count - 1)("numIdMag").ToString()
        ' Two openings in a row: the first sets favoris to O, the second back to N.
        For Each attendu In {"O", "N"}
            ' As frmMagasinListe's Favoris button opens it.
            Dim fiche As New FrmMagasinDetail
            fiche.inputModeOuverture = ConstantesCommunes.MODE_FAVORIS
            fiche.inputValeur = id
            ' Nothing is queued for this form, so ShowDialog has to return on its own in this
            ' mode.
            fiche.ShowDialog()
            ' The form is disposed here, since a form shown with ShowDialog is not disposed when
            ' it closes.
            fiche.Dispose()
            Assert.Equal(attendu, magasins.Select("numIdMag=" & id)(0)("favoris").ToString())
        Next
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
        ' Every record is named Fiche test. For tables that belong to a tank, the filter also
        ' requires this tank's id.
        Dim filtre = "nom='Fiche test'"
        Dim numIdAqua As String = Nothing
        If dansUnAquarium Then
            numIdAqua = CreerAquarium("Bac test", "Eau de mer")
            filtre &= " and numIdAqua=" & numIdAqua
        End If
        Dim liste = Ouvrir(nomListe, numIdAqua)
        ' The detail form gets the name and a choice in each empty list.
        Quand(nomDetail, Sub(f) RemplirEtEnregistrer(f, "Fiche test"))
        Cliquer(liste, "tsBtnAjouter")
        Assert.Contains("Fiche test", Lignes(liste))
        ' Exactly one matching row must be in the table as read back.
        Assert.Single(Relu(table).Select(filtre))
    End Sub

End Class
