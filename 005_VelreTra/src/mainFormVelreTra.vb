' Builds the main window of a lookup tool for aquarium data (fish, plants, algae, snails,
' crustaceans, diseases, clubs, products, books, shops, makers, corals, marine invertebrates),
' with one tab page per kind of data. The load handler sets the window title and about texts from
' the assembly file version, then selects the tab given by inputOnglet. Each tab change runs
' TabControll_SelectedIndexChanged, which creates that tab's user control on first visit or after
' its Download flag is raised, loads the data file when the kind's shared "loaded" flag is False,
' and docks the control in the page. When the tab matches inputOnglet, inputNomSci is written into
' the control's search box and the first list entry is selected. The status label then shows how
' many records that control holds.
Imports DalmeNia
Imports Obmetor.Common.FonctionsCommunes

Public Class mainFormVelreTra

    ''' <summary>
    ''' Only the numeric value matters to the code: the Select Case in MainForm_Load compares
    ''' values, so an alias such as Poisson or Crustacés picks the same tab as Poissons or
    ''' Crustaces.
    ''' </summary>
    Enum InputType
        Poissons = 1
        Plantes = 2
        Algues = 3
        Escargots = 4
        Crustaces = 5
        Maladies = 6
        Clubs = 7
        Produits = 8
        Livres = 9
        Magasins = 10
        Fabricants = 11
        Coraux = 12
        Invertebres = 13
        ''' <summary>
        ''' No Case in MainForm_Load tests the value 14, so Axolotls ends in Case Else and opens the
        ''' Poissons tab, the same result AxolotlNomSci gets through its alias.
        ''' </summary>
        Axolotls = 14
        ' Noms passés par les fiches de PrideLio (bouton Détails). L'axolotl est lu dans la base des poissons.
        AxolotlNomSci = Poissons
        Poisson = Poissons
        PoissonCestTropBeau = Poissons
        NomSci = Plantes
        Escargot = Escargots
        Crustacés = Crustaces
        maladie = Maladies
        InvertebresMarins = Invertebres
    End Enum
    'Si l'input form utilise cet exe, alors le numéro de l'onglet sera initialisé
    Public inputOnglet As InputType = InputType.Poissons
    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
    Public inputNomSci As String = String.Empty

    ''' <summary>
    ''' One cached control per tab. Each stays Nothing until its tab is first shown, and is replaced
    ''' only when the matching Download flag is True.
    ''' </summary>
    Dim ucPoissonsTab As UcPoissons = Nothing
    Dim ucPlantes As ucPlantes = Nothing
    Dim ucCoraux As ucCoraux = Nothing
    Dim ucInvertebresTab As UcInvertebres = Nothing
    Dim ucAlgues As ucAlgues = Nothing
    Dim ucClubs As ucClubs = Nothing
    Dim ucCrustaces As ucCrustaces = Nothing
    Dim ucEscargots As ucEscargots = Nothing
    Dim ucFabricants As ucFabricants = Nothing
    Dim ucLivres As ucLivres = Nothing
    Dim ucMagasins As ucMagasins = Nothing
    Dim ucMaladies As ucMaladies = Nothing
    Dim ucProduitsTab As UcProduits = Nothing

    Dim isBusy As Boolean = False
    Dim flgAnnullation As Boolean = False
    Dim flgErreur As Boolean = False

    Private Sub PictureBoxSite_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxSite.Click, lblHttp.Click
        VisitMe()
    End Sub
    Private Sub LblEmail_Click(sender As System.Object, e As System.EventArgs) Handles lblEmail.Click
        MailMe()
    End Sub

    Private Sub LblHttpAquaEauDouceDebutant_Click(sender As System.Object, e As System.EventArgs) Handles lblHttpAquaEauDouceDebutant.Click
        ExecuteShell("http://site-ami.example", String.Empty)
    End Sub

    ''' <summary>
    ''' Fonction de chargement principale
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Addhandler du UnhandledExceptionManager pour prendre la main sur les 
        ' exceptions non catchées
        UnhandledExceptionManager.AddHandler()

        'Num version
        Dim objects() As Object
        ' GetCustomAttributes(True) returns every attribute on the running assembly, of all types,
        ' so the loop below must filter on the type it wants.
        objects = System.Reflection.Assembly.GetExecutingAssembly().GetCustomAttributes(True)
        Dim versionLog As String = String.Empty
        Dim i As Integer = 0
        ' Every custom attribute is scanned and the last AssemblyFileVersionAttribute found wins.
        ' If there is none, versionLog stays empty and the title reads "VelreTra version " with
        ' nothing after it.
        Do While (i <= (objects.Length - 1))
            If (TypeOf objects(i) Is System.Reflection.AssemblyFileVersionAttribute) Then
                versionLog = (CType(objects(i), System.Reflection.AssemblyFileVersionAttribute)).Version
            End If
            i = (i + 1)
        Loop
        'Version 
        tcOnglets.TabPages.Remove(TabPageAPropos)
        Me.Text = "VelreTra version " & versionLog
        lblVersion.Text = "VelreTra Version " & versionLog
        lblVersion.Text = lblVersion.Text & vbCrLf & "Aquivipare copyright © 2010-2017"
        'A propos
        lblAPropos.Text = "Ce petit logiciel vous permettra de rechercher toutes sortes de données liées à " _
                          & "l'aquariophilie sur les poissons, les plantes, etc..." & vbCrLf & vbCrLf
        lblAPropos.Text = lblAPropos.Text & "Ces données proviennent du site aquabase se situant à l'adresse " _
                          & "Web : http://www.aquabase.org" & vbCrLf & vbCrLf
        lblAPropos.Text = lblAPropos.Text & "Vous pouvez faire vos suggestions, me signaler un problème, etc... à l'adresse suivante : " & vbCrLf
        lblVisit.Text = "Venez découvrir sur mon site internet http://www.obmetor.example toutes sortes d'informations liées " _
                        & "à l'aquariophilie telles que la reproduction d'ancistrus, de ramirezi, les poissons, les plantes," _
                        & " les algues, les maladies, etc.."

        ' Setting SelectedTab to a different page raises SelectedIndexChanged, which builds and
        ' fills that tab's control. For the Poissons cases the handler is also called directly,
        ' because assigning the page that is already selected raises no event and the control
        ' would otherwise never be created.
        Select Case inputOnglet
            Case InputType.Poissons
                tcOnglets.SelectedTab = TabPagePoissons
                ' Without this direct call, a Poissons page that is already selected would stay
                ' empty and the status label would keep its old text.
                TabControll_SelectedIndexChanged(Me, New System.EventArgs)
            Case InputType.Plantes
                tcOnglets.SelectedTab = TabPagePlantes
            Case InputType.Algues
                tcOnglets.SelectedTab = TabPageAlgues
            Case InputType.Escargots
                tcOnglets.SelectedTab = TabPageEscargots
            Case InputType.Crustaces
                tcOnglets.SelectedTab = TabPageCrustaces
            Case InputType.Maladies
                tcOnglets.SelectedTab = TabPageMaladies
            Case InputType.Clubs
                tcOnglets.SelectedTab = TabPageClubs
            Case InputType.Produits
                tcOnglets.SelectedTab = TabPageProduits
            Case InputType.Livres
                tcOnglets.SelectedTab = TabPageLivres
            Case InputType.Magasins
                tcOnglets.SelectedTab = TabPageMagasins
            Case InputType.Fabricants
                tcOnglets.SelectedTab = TabPageFabricants
            Case InputType.Coraux
                tcOnglets.SelectedTab = TabPageCoraux
            Case InputType.Invertebres
                tcOnglets.SelectedTab = TabPageInvertebresMarins
            ' Any value with no Case of its own, such as Axolotls (14), falls back to the fish tab
            ' in the same way as Poissons.
            Case Else
                tcOnglets.SelectedTab = TabPagePoissons
                TabControll_SelectedIndexChanged(Me, New System.EventArgs)
        End Select

        ' The download button starts hidden on every launch. Nothing in this file makes it visible
        ' again.
        btnTelecharger.Visible = False

        ' Focus and BringToFront run last, after the chosen tab's control has been built by the
        ' event, and they put the finished window in front.
        Me.Focus()
        Me.BringToFront()
    End Sub
    ''' <summary>
    ''' controle les changements de tab
    ''' </summary>
    Private Sub TabControll_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcOnglets.SelectedIndexChanged
        ' The branch is chosen by the tab's caption text, not by its index or page object. If a
        ' caption is renamed in the designer, its Case no longer matches and that tab silently
        ' builds nothing.
        Dim txt As String = tcOnglets.SelectedTab.Text
        Select Case (txt)
            Case "Poissons"
                ' A rebuild happens in two cases: on the first visit (control is Nothing) or when
                ' the shared download flag is True. On later visits with the flag False, only the
                ' status line below runs and the existing control is reused.
                If ucPoissonsTab Is Nothing OrElse Download.listeBddPoissonsTelechargees Then
                    ' The previous control is disposed before a new one is added to the same page,
                    ' so the page never ends up holding two fish controls.
                    If ucPoissonsTab IsNot Nothing Then ucPoissonsTab.Dispose()
                    ucPoissonsTab = New UcPoissons
                    ' Selecting "Tous" in the criteria box first means the fill that follows runs
                    ' without a narrowing criterion.
                    ucPoissonsTab.cbxCriteresPoisson.SelectedItem = "Tous"
                    ' The file is read only while the shared Poisson flag is False. Once it is
                    ' True, a freshly created control skips both ChargerFichierPoissons and
                    ' AlimenterListePoissons here.
                    If Poisson.listePoissonsChargees = False Then
                        ucPoissonsTab.ChargerFichierPoissons()
                        ucPoissonsTab.AlimenterListePoissons()
                    End If
                    TabPagePoissons.Controls.Add(ucPoissonsTab)
                    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
                    If Me.inputOnglet = InputType.Poissons Then
                        ucPoissonsTab.txtRecherchePoisson.Text = Me.inputNomSci
                        ' The list is filled again after the search text is set, so its contents
                        ' reflect inputNomSci before the first entry is picked.
                        ucPoissonsTab.AlimenterListePoissons()
                        If ucPoissonsTab.LstPoissons.Items.Count > 0 Then
                            ucPoissonsTab.LstPoissons.SelectedIndex = 0
                        End If
                        ' SelectPoisson is called even when the list is empty, in which case no
                        ' index was set just above.
                        ucPoissonsTab.SelectPoisson()
                    End If
                    ucPoissonsTab.Dock = DockStyle.Fill
                    ' The flag is lowered after the rebuild, so the next visit to this tab reuses
                    ' the new control until a download raises it again.
                    Download.listeBddPoissonsTelechargees = False
                End If
                ' This line runs on every visit, rebuilt or not. The count comes from the
                ' control's poissonsXmlArrayList, so after a rebuild that skipped loading it
                ' reports whatever that new control holds.
                tsLbl.Text = ucPoissonsTab.poissonsXmlArrayList.Count.ToString & " poissons chargés à partir de la base de données"
            Case "Plantes"
                ' Same rule as for fish: the control is rebuilt on the first visit or when
                ' listeBddPlantesTelechargees is True, and reused otherwise.
                If ucPlantes Is Nothing OrElse Download.listeBddPlantesTelechargees Then
                    If ucPlantes IsNot Nothing Then ucPlantes.Dispose()
                    ucPlantes = New ucPlantes
                    ucPlantes.cbxCriteresPlante.SelectedItem = "Tous"
                    ' The shared Plante flag decides whether the plant file is read and the list
                    ' filled for this new control.
                    If Plante.listePlantesChargees = False Then
                        ucPlantes.ChargerFichierPlantes()
                        ucPlantes.AlimenterListePlantes()
                    End If
                    TabPagePlantes.Controls.Add(ucPlantes)
                    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
                    If Me.inputOnglet = InputType.Plantes Then
                        ucPlantes.txtRecherchePlante.Text = Me.inputNomSci
                        If ucPlantes.LstPlantes.Items.Count > 0 Then
                            ucPlantes.LstPlantes.SelectedIndex = 0
                        End If
                    End If
                    ucPlantes.Dock = DockStyle.Fill
                    Download.listeBddPlantesTelechargees = False
                End If
                ' The plant count is shown on every visit, whether the control was rebuilt or
                ' reused.
                tsLbl.Text = ucPlantes.PlantesXmlArrayList.Count.ToString & " plantes chargées à partir de la base de données"
            Case "Algues"
                ' Algae follow the same rule: the control is rebuilt when it is Nothing or when
                ' listeBddAlguesTelechargees is True, and the flag is reset to False afterwards.
                If ucAlgues Is Nothing OrElse Download.listeBddAlguesTelechargees Then
                    If ucAlgues IsNot Nothing Then ucAlgues.Dispose()
                    ucAlgues = New ucAlgues
                    ucAlgues.cbxCriteresAlgue.SelectedItem = "Tous"
                    If Algue.listeAlguesChargees = False Then
                        ucAlgues.ChargerFichierAlgues()
                        ucAlgues.AlimenterListeAlgues()
                    End If
                    TabPageAlgues.Controls.Add(ucAlgues)
                    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
                    If Me.inputOnglet = InputType.Algues Then
                        ucAlgues.txtRechercheAlgue.Text = Me.inputNomSci
                        If ucAlgues.LstAlgues.Items.Count > 0 Then
                            ucAlgues.LstAlgues.SelectedIndex = 0
                        End If
                    End If
                    ucAlgues.Dock = DockStyle.Fill
                    Download.listeBddAlguesTelechargees = False
                End If
                tsLbl.Text = ucAlgues.AlguesXmlArrayList.Count.ToString & " algues chargées à partir de la base de données"
            Case "Clubs"
                ' Clubs, makers, shops, crustaceans, snails, books, diseases and products all
                ' repeat the fish pattern, each with its own control field, shared "loaded" flag
                ' and Download flag.
                If ucClubs Is Nothing OrElse Download.listeBddClubsTelechargees Then
                    If ucClubs IsNot Nothing Then ucClubs.Dispose()
                    ucClubs = New ucClubs
                    ucClubs.cbxCriteresClub.SelectedItem = "Tous"
                    If Club.listeClubsChargees = False Then
                        ucClubs.ChargerFichierClubs()
                        ucClubs.AlimenterListeClubs()
                    End If
                    TabPageClubs.Controls.Add(ucClubs)
                    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
                    If Me.inputOnglet = InputType.Clubs Then
                        ucClubs.txtRechercheClub.Text = Me.inputNomSci
                        If ucClubs.LstClubs.Items.Count > 0 Then
                            ucClubs.LstClubs.SelectedIndex = 0
                        End If
                    End If
                    ucClubs.Dock = DockStyle.Fill
                    Download.listeBddClubsTelechargees = False
                End If
                tsLbl.Text = ucClubs.ClubsXmlArrayList.Count.ToString & " clubs chargés à partir de la base de données"
            Case "Fabricants"
                If ucFabricants Is Nothing OrElse Download.listeBddFabricantsTelechargees Then
                    If ucFabricants IsNot Nothing Then ucFabricants.Dispose()
                    ucFabricants = New ucFabricants
                    ucFabricants.cbxCriteresFabricant.SelectedItem = "Tous"
                    If Fabricant.listeFabricantsChargees = False Then
                        ucFabricants.ChargerFichierFabricants()
                        ucFabricants.AlimenterListeFabricants()
                    End If
                    TabPageFabricants.Controls.Add(ucFabricants)
                    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
                    If Me.inputOnglet = InputType.Fabricants Then
                        ucFabricants.txtRechercheFabricant.Text = Me.inputNomSci
                        If ucFabricants.LstFabricants.Items.Count > 0 Then
                            ucFabricants.LstFabricants.SelectedIndex = 0
                        End If
                    End If
                    ucFabricants.Dock = DockStyle.Fill
                    Download.listeBddFabricantsTelechargees = False
                End If
                tsLbl.Text = ucFabricants.FabricantsXmlArrayList.Count.ToString & " fabricants chargés à partir de la base de données"
            Case "Magasins"
                ' If ChargerFichierMagasins fails before the flag reset further down,
                ' listeBddMagasinsTelechargees stays True, so the next visit tries the rebuild
                ' again.
                If ucMagasins Is Nothing OrElse Download.listeBddMagasinsTelechargees Then
                    If ucMagasins IsNot Nothing Then ucMagasins.Dispose()
                    ucMagasins = New ucMagasins
                    ucMagasins.cbxCriteresMagasin.SelectedItem = "Tous"
                    If Magasin.listeMagasinsChargees = False Then
                        ucMagasins.ChargerFichierMagasins()
                        ucMagasins.AlimenterListeMagasins()
                    End If
                    TabPageMagasins.Controls.Add(ucMagasins)
                    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
                    If Me.inputOnglet = InputType.Magasins Then
                        ucMagasins.txtRechercheMagasin.Text = Me.inputNomSci
                        If ucMagasins.LstMagasins.Items.Count > 0 Then
                            ucMagasins.LstMagasins.SelectedIndex = 0
                        End If
                    End If
                    ucMagasins.Dock = DockStyle.Fill
                    Download.listeBddMagasinsTelechargees = False
                End If
                tsLbl.Text = ucMagasins.MagasinsXmlArrayList.Count.ToString & " magasins chargés à partir de la base de données"
            ' The caption tested here carries an accent ("Crustacés"), while the enum member
            ' Crustaces has none. The Case text must match the tab caption exactly.
            Case "Crustacés"
                If ucCrustaces Is Nothing OrElse Download.listeBddCrustacesTelechargees Then
                    If ucCrustaces IsNot Nothing Then ucCrustaces.Dispose()
                    ucCrustaces = New ucCrustaces
                    ucCrustaces.cbxCriteresCrustace.SelectedItem = "Tous"
                    If Crustace.listeCrustacesChargees = False Then
                        ucCrustaces.ChargerFichierCrustaces()
                        ucCrustaces.AlimenterListeCrustaces()
                    End If
                    TabPageCrustaces.Controls.Add(ucCrustaces)
                    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
                    If Me.inputOnglet = InputType.Crustaces Then
                        ucCrustaces.txtRechercheCrustace.Text = Me.inputNomSci
                        If ucCrustaces.LstCrustaces.Items.Count > 0 Then
                            ucCrustaces.LstCrustaces.SelectedIndex = 0
                        End If
                    End If
                    ucCrustaces.Dock = DockStyle.Fill
                    Download.listeBddCrustacesTelechargees = False
                End If
                tsLbl.Text = ucCrustaces.CrustacesXmlArrayList.Count.ToString & " crustacés chargés à partir de la base de données"
            Case "Escargots"
                If ucEscargots Is Nothing OrElse Download.listeBddEscargotsTelechargees Then
                    If ucEscargots IsNot Nothing Then ucEscargots.Dispose()
                    ucEscargots = New ucEscargots
                    ucEscargots.cbxCriteresEscargot.SelectedItem = "Tous"
                    ' The Escargot in this condition is the type whose shared flag is tested, not
                    ' the Escargot alias of the InputType enum declared above.
                    If Escargot.listeEscargotsChargees = False Then
                        ucEscargots.ChargerFichierEscargots()
                        ucEscargots.AlimenterListeEscargots()
                    End If
                    TabPageEscargots.Controls.Add(ucEscargots)
                    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
                    If Me.inputOnglet = InputType.Escargots Then
                        ucEscargots.txtRechercheEscargot.Text = Me.inputNomSci
                        If ucEscargots.LstEscargots.Items.Count > 0 Then
                            ucEscargots.LstEscargots.SelectedIndex = 0
                        End If
                    End If
                    ucEscargots.Dock = DockStyle.Fill
                    Download.listeBddEscargotsTelechargees = False
                End If
                tsLbl.Text = ucEscargots.EscargotsXmlArrayList.Count.ToString & " escargots chargés à partir de la base de données"
            Case "Livres"
                If ucLivres Is Nothing OrElse Download.listeBddLivresTelechargees Then
                    If ucLivres IsNot Nothing Then ucLivres.Dispose()
                    ucLivres = New ucLivres
                    ucLivres.cbxCriteresLivre.SelectedItem = "Tous"
                    If Livre.listeLivresChargees = False Then
                        ucLivres.ChargerFichierLivres()
                        ucLivres.AlimenterListeLivres()
                    End If
                    TabPageLivres.Controls.Add(ucLivres)
                    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
                    If Me.inputOnglet = InputType.Livres Then
                        ucLivres.txtRechercheLivre.Text = Me.inputNomSci
                        If ucLivres.LstLivres.Items.Count > 0 Then
                            ucLivres.LstLivres.SelectedIndex = 0
                        End If
                    End If
                    ucLivres.Dock = DockStyle.Fill
                    Download.listeBddLivresTelechargees = False
                End If
                tsLbl.Text = ucLivres.LivresXmlArrayList.Count.ToString & " livres chargés à partir de la base de données"
            Case "Maladies"
                If ucMaladies Is Nothing OrElse Download.listeBddMaladiesTelechargees Then
                    If ucMaladies IsNot Nothing Then ucMaladies.Dispose()
                    ucMaladies = New ucMaladies
                    ucMaladies.cbxCriteresMaladie.SelectedItem = "Tous"
                    ' The disease file is read only while Maladie.listeMaladiesChargees is False,
                    ' in the same way as for the other kinds.
                    If Maladie.listeMaladiesChargees = False Then
                        ucMaladies.ChargerFichierMaladies()
                        ucMaladies.AlimenterListeMaladies()
                    End If
                    TabPageMaladies.Controls.Add(ucMaladies)
                    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
                    If Me.inputOnglet = InputType.Maladies Then
                        ucMaladies.txtRechercheMaladie.Text = Me.inputNomSci
                        If ucMaladies.LstMaladies.Items.Count > 0 Then
                            ucMaladies.LstMaladies.SelectedIndex = 0
                        End If
                    End If
                    ucMaladies.Dock = DockStyle.Fill
                    Download.listeBddMaladiesTelechargees = False
                End If
                tsLbl.Text = ucMaladies.MaladiesXmlArrayList.Count.ToString & " maladies chargées à partir de la base de données"
            Case "Produits"
                ' For products the control field is ucProduitsTab, and its Download flag is
                ' listeBddProduitsTelechargees.
                If ucProduitsTab Is Nothing OrElse Download.listeBddProduitsTelechargees Then
                    If ucProduitsTab IsNot Nothing Then ucProduitsTab.Dispose()
                    ucProduitsTab = New UcProduits
                    ucProduitsTab.cbxCriteresProduit.SelectedItem = "Tous"
                    If Produit.listeProduitsChargees = False Then
                        ucProduitsTab.ChargerFichierProduits()
                        ucProduitsTab.AlimenterListeProduits()
                    End If
                    TabPageProduits.Controls.Add(ucProduitsTab)
                    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
                    If Me.inputOnglet = InputType.Produits Then
                        ucProduitsTab.txtRechercheProduit.Text = Me.inputNomSci
                        If ucProduitsTab.LstProduits.Items.Count > 0 Then
                            ucProduitsTab.LstProduits.SelectedIndex = 0
                        End If
                    End If
                    ucProduitsTab.Dock = DockStyle.Fill
                    Download.listeBddProduitsTelechargees = False
                End If
                tsLbl.Text = ucProduitsTab.ProduitsXmlArrayList.Count.ToString & " produits chargés à partir de la base de données"
            Case "Coraux"
                ' The coral and invertebrate flags are spelled Telecharges, unlike the
                ' Telechargees of the other kinds. A new flag for these tabs must use this exact
                ' spelling.
                If ucCoraux Is Nothing OrElse Download.listeBddCorauxTelecharges Then
                    If ucCoraux IsNot Nothing Then ucCoraux.Dispose()
                    ucCoraux = New ucCoraux
                    ucCoraux.cbxCriteresCoraux.SelectedItem = "Tous"
                    ' For corals, the shared "loaded" flag is read from the Coraux type.
                    If Coraux.listeCorauxChargees = False Then
                        ucCoraux.ChargerFichierCoraux()
                        ucCoraux.AlimenterListeCoraux()
                    End If
                    TabPageCoraux.Controls.Add(ucCoraux)
                    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
                    If Me.inputOnglet = InputType.Coraux Then
                        ucCoraux.txtRechercheCoraux.Text = Me.inputNomSci
                        If ucCoraux.LstCoraux.Items.Count > 0 Then
                            ucCoraux.LstCoraux.SelectedIndex = 0
                        End If
                    End If
                    ucCoraux.Dock = DockStyle.Fill
                    Download.listeBddCorauxTelecharges = False
                End If
                tsLbl.Text = ucCoraux.CorauxXmlArrayList.Count.ToString & " coraux chargés à partir de la base de données"
            ' This caption contains an accent and a space, "Invertébrés marins". It is matched to
            ' InputType.Invertebres (13), which the InvertebresMarins alias shares.
            Case "Invertébrés marins"
                If ucInvertebresTab Is Nothing OrElse Download.listeBddInvertebresTelecharges Then
                    If ucInvertebresTab IsNot Nothing Then ucInvertebresTab.Dispose()
                    ucInvertebresTab = New UcInvertebres
                    ucInvertebresTab.cbxCriteresInvertebres.SelectedItem = "Tous"
                    ' The invertebrate file is read only while
                    ' Invertebres.listeInvertebresChargees is False, following the same
                    ' shared-flag rule as the other tabs.
                    If Invertebres.listeInvertebresChargees = False Then
                        ucInvertebresTab.ChargerFichierInvertebres()
                        ucInvertebresTab.AlimenterListeInvertebres()
                    End If
                    TabPageInvertebresMarins.Controls.Add(ucInvertebresTab)
                    'Si l'input form utilise cet exe, alors le nom scientifique de l'appelant sera initialisé
                    If Me.inputOnglet = InputType.Invertebres Then
                        ucInvertebresTab.txtRechercheInvertebres.Text = Me.inputNomSci
                        If ucInvertebresTab.LstInvertebres.Items.Count > 0 Then
                            ucInvertebresTab.LstInvertebres.SelectedIndex = 0
                        End If
                    End If
                    ucInvertebresTab.Dock = DockStyle.Fill
                    Download.listeBddInvertebresTelecharges = False
                End If
                ' As on every tab, the count is refreshed each time the tab is shown, not only
                ' after a rebuild.
                tsLbl.Text = ucInvertebresTab.InvertebresXmlArrayList.Count.ToString & " invertébrés marins chargés à partir de la base de données"
            ' The about tab builds no control and only clears the status text. MainForm_Load
            ' removes this page from the tab control.
            Case "A Propos"
                tsLbl.Text = ""
        End Select
    End Sub

End Class
