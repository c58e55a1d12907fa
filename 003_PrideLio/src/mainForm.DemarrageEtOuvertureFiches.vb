Imports System.Threading
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes
Imports Obmetor.Common.FonctionsCommunes

Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

#Region "Démarrage"

    ''' <summary>
    ''' Each step reads state set by the steps before it. ChargeBdd fills Bdd1, and everything after
    ''' it reads Bdd1: the tab restoration, MiseAJourCompteurs and the first-launch test. The three
    ''' cleanup calls run before the database is loaded, and the window title is set only after the
    ''' donor version has been read.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Suppression_ancienne_bdd()
        Suppression_log()
        Suppression_Ionic_Zip_Reduced()

        ' Must stay ahead of any use of Bdd1 below. The False argument is passed as it stands, and
        ' the loop, the counters and the aquarium count all rely on the tables this call fills.
        FonctionsPrideLio.ChargeBdd(False)
        RefreshConstantesString()
        MigrationImages()
        FonctionsPrideLio.LectureVersionDonateur()

        ' The resource string is a format pattern, and the product version of the running assembly
        ' is put in its {0} placeholder.
        Me.Text = String.Format(My.Resources.prideLioVersion, Application.ProductVersion)
        RefreshPro()
        RefreshBarreDeStatut()

        ' SaveOrderTabPages enregistre les onglets du dernier au premier : ils sont rouverts dans
        ' l'ordre affiché, MiseAJourCompteurs ajoute ensuite les autres aquariums actifs. Il rattache
        ' lui-même SelectedTabChanged, détaché ici : sinon le premier onglet ouvert le lancerait, qui
        ' réécrit tabPagesOrder pendant qu'on le lit et ouvre les autres onglets une seconde fois.
        ' Comme dans MiseAJourCompteurs, un aquarium qui a déjà son onglet n'en a pas un second.
        RemoveHandler MdiTabControl.SelectedTabChanged, AddressOf MdiTabControl_SelectedTabChanged
        ' Worked case: if tabPagesOrder holds rows for aquariums 3, 2 and 1, then i = 2, 1, 0
        ' visits 1, 2 and 3 in that order. The tabs are therefore added as 1, 2, 3. A saved row
        ' whose aquarium is no longer active matches nothing in the inner loop and opens no tab.
        For i As Integer = Bdd1.tabPagesOrder.Rows.Count - 1 To 0 Step -1
            ' The full list of active aquariums is scanned once for each saved row. The cost is
            ' rows × active aquariums, which is small for the usual number of tabs.
            For Each LaLigneAquariumActif As DataRow In Bdd1.Aquarium.Select("statut ='Actif'")
                ' The numIdAqua values are compared as strings. The Any test casts the form of
                ' every tab page to FrmRecapitulatif, so at this point each open tab must hold a
                ' recap form. A duplicate row in tabPagesOrder finds the tab it already added and
                ' is skipped.
                If LaLigneAquariumActif("numIdAqua").ToString = Bdd1.tabPagesOrder.Rows(i)("numIdAqua").ToString AndAlso
                        Not MdiTabControl.TabPages.Cast(Of MdiTabPage)().Any(Function(t) CType(t.Form, FrmRecapitulatif).inputValeur = LaLigneAquariumActif("numIdAqua").ToString) Then
                    ' A new recap form is created for each tab rather than the default instance,
                    ' so several aquariums can be open at once.
                    Dim LeFormRecap As New FrmRecapitulatif
                    LeFormRecap.Dock = DockStyle.Fill
                    ' The form opens in view mode. Its inputValeur holds the aquarium's numIdAqua,
                    ' and this is the value OuvrirListe and ChoixDeLAquarium later read back from
                    ' the selected tab.
                    LeFormRecap.inputModeOuverture = MODE_VISUALISATION
                    LeFormRecap.inputValeur = LaLigneAquariumActif("numIdAqua").ToString
                    ' The form's Text, here the aquarium name, becomes the tab's caption.
                    LeFormRecap.Text = LaLigneAquariumActif("nom").ToString
                    MdiTabControl.TabPages.Add(LeFormRecap)
                    ' The Dragging handler is attached only after Add. TabPages(LeFormRecap) looks
                    ' up the page that Add created for this form, so the lookup fails if done
                    ' earlier.
                    AddHandler MdiTabControl.TabPages(LeFormRecap).Dragging, AddressOf TabPage_Dragging
                End If
            Next
        Next
        ' Runs after the loop so the restored tabs keep their saved order. Aquariums added here
        ' come after them.
        MiseAJourCompteurs()
        RefreshTheme()

        ' Seul l'aquarium réservé (numIdAqua 0) existe : premier lancement, l'assistant s'ouvre.
        If Bdd1.Aquarium.Rows.Count = 1 Then
            ' PerformClick raises the menu item's Click event synchronously, so the assistant
            ' opens as if the user had clicked it, before the update and news threads start.
            Me.AssistantToolStripMenuItem.PerformClick()
        End If

        AppelThreadWebServiceLogon()
        ' Both threads are marked as background threads, so closing the application does not wait
        ' for the version or news checks to finish.
        majThread = New Thread(AddressOf VerifVersions)
        majThread.IsBackground = True
        majThread.Start(Nothing)
        newsThread = New Thread(AddressOf VerifNews)
        newsThread.IsBackground = True
        newsThread.Start(Nothing)

        RechercheEntretien()
        ' Le premier VisibleChanged vient avant Shown, qui lance déjà Arguments : formloaded n'est mis
        ' à True qu'au premier Shown, après MainForm_Shown (attaché dès le constructeur).
        AddHandler Shown, Sub() formloaded = True
    End Sub

#End Region

#Region "Ouverture des fiches"

    ''' <summary>
    ''' Ouvre une fiche détail en création, comme AjouterAxolotlToolStripMenuItem_Click. La fiche est
    ''' l'instance par défaut : celle d'une ouverture précédente, libérée, a déjà été remplacée.
    ''' </summary>
    Private Sub OuvrirEnCreation(ByVal fiche As Form)
        ' inputModeOuverture is reached through late binding on the Object. Every form passed in
        ' must expose a public member with that name, or the call fails at run time with a
        ' missing-member error.
        CObj(fiche).inputModeOuverture = MODE_CREATION
        ' ShowDialog blocks until the form is closed. A form shown modally is only hidden on
        ' close, not disposed, so Dispose is needed here. Disposing the default instance means the
        ' next use of the same name builds a fresh form.
        fiche.ShowDialog()
        fiche.Dispose()
    End Sub

    ''' <summary>
    ''' Ouvre une liste comme ModifierAxolotlToolStripMenuItem_Click ; hors liste globale, elle est
    ''' limitée à l'aquarium de l'onglet courant.
    ''' </summary>
    Private Sub OuvrirListe(ByVal liste As Form, ByVal globale As Boolean)
        ' Without a selected tab, inputNumIdAqua is left untouched, even for a list that is not
        ' global.
        If Not globale AndAlso MdiTabControl.TabPages.SelectedTab IsNot Nothing Then
            ' This cast requires the selected tab's form to be a FrmRecapitulatif. Its inputValeur
            ' is the numIdAqua the list filters on.
            CObj(liste).inputNumIdAqua = DirectCast(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur
        End If
        liste.ShowDialog()
        liste.Dispose()
    End Sub

    ''' <summary>
    ''' ShowDialog throws if the form is already visible, so Close and Visible = False come first.
    ''' The mode is set before ShowDialog so the form's Load sees it.
    ''' </summary>
    Private Sub OuvrirSauvegarde(ByVal mode As String)
        FrmBackup.Close()
        FrmBackup.inputModeOuverture = mode
        FrmBackup.Visible = False
        FrmBackup.ShowDialog()
        FrmBackup.Dispose()
    End Sub

    Private Sub AjouterAquariumToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterAquariumToolStripMenuItem.Click
        ' Même limite que la liste des aquariums : un seul aquarium actif sans la version donateur.
        If Not VERSION_DONATEUR AndAlso Bdd1.Aquarium.Select("statut ='Actif'").Length >= 1 Then
            MsgBox("Seule la version donateur permet l'ajout d'un autre aquarium." & vbCrLf & "Veuillez effectuer un don à partir du menu Aide puis A propos. Vous recevrez automatiquement, dès réception du don, un email contenant votre numéro de série à saisir dans le menu Aide puis version donateur.", MsgBoxStyle.Information, "Version Donateur")
            Exit Sub
        End If
        OuvrirEnCreation(FrmAquaDetail)
    End Sub

    Private Sub AjouterMaterielToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterMaterielToolStripMenuItem.Click
        OuvrirEnCreation(FrmMaterielDetail)
    End Sub

    Private Sub AjouterProduitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterProduitToolStripMenuItem.Click
        OuvrirEnCreation(FrmProduitDetail)
    End Sub

    Private Sub AjouterPoissonToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterPoissonToolStripMenuItem.Click
        OuvrirEnCreation(FrmPoissonDetail)
    End Sub

    Private Sub AjouterPlanteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterPlanteToolStripMenuItem.Click
        OuvrirEnCreation(FrmPlanteDetail)
    End Sub

    Private Sub AjouterDecorationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterDecorationToolStripMenuItem.Click
        OuvrirEnCreation(FrmDecorationDetail)
    End Sub

    Private Sub AjouterEscargotToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterEscargotToolStripMenuItem.Click
        OuvrirEnCreation(frmEscargotDetail)
    End Sub

    Private Sub AjouterCrustaceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterCrustaceToolStripMenuItem.Click
        OuvrirEnCreation(frmCrustaceDetail)
    End Sub

    Private Sub AjouterCorauxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterCorauxToolStripMenuItem.Click
        OuvrirEnCreation(frmCorauxDetail)
    End Sub

    Private Sub AjouterInvertebreMarinToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterInvertebreMarinToolStripMenuItem.Click
        OuvrirEnCreation(frmInvertebreMarinDetail)
    End Sub

    Private Sub AjouterAlevinToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterAlevinToolStripMenuItem.Click
        OuvrirEnCreation(frmAlevinDetail)
    End Sub

    Private Sub AjouterReproductionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterReproductionToolStripMenuItem.Click
        OuvrirEnCreation(frmReproductionDetail)
    End Sub

    Private Sub AjouterEntretienToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterEntretienToolStripMenuItem.Click
        OuvrirEnCreation(FrmEntretienDetail)
    End Sub

    Private Sub AjouterMarqueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterMarqueToolStripMenuItem.Click
        OuvrirEnCreation(FrmMarqueDetail)
    End Sub

    Private Sub AjouterMagasinToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterMagasinToolStripMenuItem.Click
        OuvrirEnCreation(FrmMagasinDetail)
    End Sub

    Private Sub ModifierAquariumToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierAquariumToolStripMenuItem.Click, tsListeAqua.Click
        ' The aquarium list is always opened in modification mode and is never limited to a tab.
        FrmAquaListe.inputModeOuverture = MODE_MODIFICATION
        OuvrirListe(FrmAquaListe, True)
    End Sub

    Private Sub ModifierMaterielToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierMaterielToolStripMenuItem.Click, tsListeMateriel.Click
        ' The list is global only when the menu entry raised the event and listeGlobale is True.
        ' Worked case: with listeGlobale True, a click on tsListeMateriel makes sender Is
        ' ModifierMaterielToolStripMenuItem False, so the list is limited to the current tab. The
        ' same rule holds for each list below that uses this pattern.
        OuvrirListe(frmMaterielListe, sender Is ModifierMaterielToolStripMenuItem AndAlso listeGlobale)
    End Sub

    Private Sub ModifierProduitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierProduitToolStripMenuItem.Click, tsListeProduits.Click
        OuvrirListe(FrmProduitListe, sender Is ModifierProduitToolStripMenuItem AndAlso listeGlobale)
    End Sub

    Private Sub ModifierPoissonToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierPoissonToolStripMenuItem.Click, tsListePoissons.Click
        OuvrirListe(frmPoissonListe, sender Is ModifierPoissonToolStripMenuItem AndAlso listeGlobale)
    End Sub

    Private Sub ModifierPlanteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierPlanteToolStripMenuItem.Click, tsListePlantes.Click
        OuvrirListe(frmPlanteListe, sender Is ModifierPlanteToolStripMenuItem AndAlso listeGlobale)
    End Sub

    Private Sub ModifierDecorationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierDecorationToolStripMenuItem.Click, tsListeDecorations.Click
        OuvrirListe(frmDecorationListe, sender Is ModifierDecorationToolStripMenuItem AndAlso listeGlobale)
    End Sub

    Private Sub TsListeAxolotls_Click(sender As Object, e As EventArgs) Handles tsListeAxolotls.Click
        ' The axolotl list has only a toolbar entry and is always limited to the current tab.
        OuvrirListe(FrmAxolotlListe, False)
    End Sub

    Private Sub ModifierEscargotToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierEscargotToolStripMenuItem.Click, tsListeEscargots.Click
        OuvrirListe(frmEscargotListe, sender Is ModifierEscargotToolStripMenuItem AndAlso listeGlobale)
    End Sub

    Private Sub ModifierCrustaceToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ModifierCrustaceToolStripMenuItem1.Click, tsListeCrustaces.Click
        OuvrirListe(frmCrustaceListe, sender Is ModifierCrustaceToolStripMenuItem1 AndAlso listeGlobale)
    End Sub

    Private Sub ModifierCorauxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierCorauxToolStripMenuItem.Click, tsListeCoraux.Click
        OuvrirListe(frmCorauxListe, sender Is ModifierCorauxToolStripMenuItem AndAlso listeGlobale)
    End Sub

    Private Sub ModifierInvertebreMarinToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierInvertebreMarinToolStripMenuItem.Click, tsListeInvertebresMarins.Click
        OuvrirListe(frmInvertebreMarinListe, sender Is ModifierInvertebreMarinToolStripMenuItem AndAlso listeGlobale)
    End Sub

    Private Sub ModifierAlevinToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierAlevinToolStripMenuItem.Click, tsListeAlevin.Click
        OuvrirListe(frmAlevinListe, sender Is ModifierAlevinToolStripMenuItem AndAlso listeGlobale)
    End Sub

    Private Sub ModifierReproductionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierReproductionToolStripMenuItem.Click, tsListeReproduction.Click
        OuvrirListe(frmReproductionListe, sender Is ModifierReproductionToolStripMenuItem AndAlso listeGlobale)
    End Sub

    ''' <summary>Les entretiens à faire sont comptés pour tous les aquariums : la liste est globale.</summary>
    Private Sub ModifierEntretienToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierEntretienToolStripMenuItem.Click, tsListeEntretien.Click
        OuvrirListe(FrmEntretienListe, True)
    End Sub

    Private Sub ModifierMarqueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierMarqueToolStripMenuItem.Click, tsListeMarque.Click
        ' Brands and stores, like maintenance, ignore the current tab.
        OuvrirListe(FrmMarqueListe, True)
    End Sub

    Private Sub ModifierMagasinToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierMagasinToolStripMenuItem.Click, tsListeMagasin.Click
        OuvrirListe(frmMagasinListe, True)
    End Sub

    Private Sub ParametresDeLeauToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParametresDeLeauToolStripMenuItem.Click, tsParametresEau.Click
        ' The water parameters and the photo list are always limited to the aquarium of the
        ' current tab, whichever entry raised the event.
        OuvrirListe(FrmParametresEauListe, False)
    End Sub

    Private Sub DiaporamaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiaporamaToolStripMenuItem.Click, tsListePhotos.Click
        OuvrirListe(FrmDiaporamaListe, False)
    End Sub

    Private Sub SauvegarderLesDonneesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SauvegarderLesDonneesToolStripMenuItem.Click, tsBtnSauvegarder.Click
        OuvrirSauvegarde(MODE_SAUVEGARDE)
    End Sub

    Private Sub RestaurerLesDonneesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestaurerLesDonneesToolStripMenuItem.Click, tsBtnRestaurer.Click
        OuvrirSauvegarde(MODE_RESTAURATION)
    End Sub

    Private Sub CentreDeMisesAJourToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CentreDeMisesAJourToolStripMenuItem.Click, tsCentreMiseAJourInternet.Click
        ' Same sequence as OuvrirSauvegarde, without a mode. The form is made invisible before
        ' ShowDialog and disposed after it, so the next opening gets a new default instance.
        frmMajInternet.Close()
        frmMajInternet.Visible = False
        frmMajInternet.ShowDialog()
        frmMajInternet.Dispose()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click, tsAPropos.Click
        ' Same close, hide, show, dispose sequence for the about box.
        AboutBox.Close()
        AboutBox.Visible = False
        AboutBox.ShowDialog()
        AboutBox.Dispose()
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click, OptionsToolStripMenuItem1.Click
        ' Same sequence for the options form. RefreshLangue runs only after ShowDialog returns, so
        ' it sees the options as they were left.
        FrmOptions.Close()
        FrmOptions.Visible = False
        FrmOptions.ShowDialog()
        FrmOptions.Dispose()
        ' La fenêtre est reconstruite dans la langue choisie une fois les options fermées.
        RefreshLangue(LANGUE)
    End Sub

    Private Sub HybridationCrevettesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HybridationCrevettesToolStripMenuItem.Click
        ' Same sequence for the shrimp hybridization form.
        FrmHybridationCrevettes.Close()
        FrmHybridationCrevettes.Visible = False
        FrmHybridationCrevettes.ShowDialog()
        FrmHybridationCrevettes.Dispose()
    End Sub

    ''' <summary>L'aquarium de l'onglet courant devient l'aquarium par défaut.</summary>
    Private Sub ChoixDeLAquariumToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChoixDeLAquariumToolStripMenuItem.Click
        If MdiTabControl.TabPages.SelectedTab Is Nothing Then Exit Sub
        ' The default aquarium is kept in two places: in NUMID_AQUARIUM_PAR_DEFAUT for the
        ' session, and in the first row of Options, which is then saved. This requires Options to
        ' hold at least one row. The status bar is refreshed last so it shows the new value.
        NUMID_AQUARIUM_PAR_DEFAUT = DirectCast(MdiTabControl.TabPages.SelectedTab.Form, FrmRecapitulatif).inputValeur
        Bdd1.Options.Rows(0)("aquariumParDefaut") = NUMID_AQUARIUM_PAR_DEFAUT
        FonctionsPrideLio.EnregistrerBaseDeDonnees()
        RefreshBarreDeStatut()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click
        ExecuteShellWiki("Accueil", String.Empty)
    End Sub

#End Region

#Region "Edition"

    ''' <summary>
    ''' Le champ texte qui a le focus : celui de la fiche active, sinon celui du récapitulatif,
    ''' trouvés comme pour Couper / Copier / Coller.
    ''' </summary>
    Private Function TexteActif() As TextBoxBase
        ' An active MDI child takes precedence. Otherwise the main form's active control is
        ' compared by name with FrmRecapitulatif, which all recap tabs share, and ControlFocused
        ' searches inside it. Any other focus, or a focused control that is not a text box, gives
        ' Nothing.
        If Me.ActiveMdiChild IsNot Nothing Then
            Return TryCast(Me.ActiveMdiChild.ActiveControl, TextBoxBase)
        ElseIf Me.ActiveControl IsNot Nothing AndAlso Me.ActiveControl.Name = FrmRecapitulatif.Name Then
            Return TryCast(ControlFocused(Me.ActiveControl), TextBoxBase)
        End If
        Return Nothing
    End Function

    Private Sub UndoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UndoToolStripMenuItem.Click
        ' When no text box has the focus, Undo does nothing.
        Dim txt As TextBoxBase = TexteActif()
        If txt IsNot Nothing Then
            txt.Undo()
        End If
    End Sub

    ''' <summary>Seul le RichTextBox sait rétablir.</summary>
    Private Sub RedoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedoToolStripMenuItem.Click
        ' TryCast gives Nothing for a plain TextBox, so Redo is silently skipped for it.
        Dim rtxt As RichTextBox = TryCast(TexteActif(), RichTextBox)
        If rtxt IsNot Nothing Then
            rtxt.Redo()
        End If
    End Sub

#End Region

#Region "Aide (F1)"

    ''' <summary>
    ''' Sous Mono, F1 dans un contrôle de la fenêtre ouvre l'aide de la fenêtre, comme sous .NET.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' OrElse short-circuits. When TransmettreAideF1 returns True, the key counts as handled
        ' and the base processing is not run.
        Return TransmettreAideF1(msg, keyData) OrElse MyBase.ProcessCmdKey(msg, keyData)
    End Function

#End Region

#Region "Zone de notification"

    Private Sub AfficherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfficherToolStripMenuItem.Click
        ' Nothing is passed as the mouse arguments, so NotifyIcon_MouseDoubleClick must not read
        ' e.
        NotifyIcon_MouseDoubleClick(sender, Nothing)
    End Sub

    ''' <summary>Sans quitter, la fermeture cache la fenêtre (MainForm_FormClosing).</summary>
    Private Sub CacherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CacherToolStripMenuItem.Click, CacherMainToolStripMenuItem.Click
        ' quitter is cleared before Close so that the closing handler hides the window instead of
        ' exiting.
        quitter = False
        Me.Close()
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        ' PerformClick runs the main Quit item's Click handler, so both Quit entries share one
        ' exit path.
        QuitterMainToolStripMenuItem.PerformClick()
    End Sub

#End Region

End Class
