Partial Class mainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrangeIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CacherMainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChoixDeLAquariumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuSystemTray As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AfficherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CacherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSeparateur1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauToolStripMenuItem As ToolStripMenuItem

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterAquariumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterMaterielToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterProduitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterPoissonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterPlanteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterDecorationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterAxolotlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterEscargotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterCrustaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterCorauxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterInvertebreMarinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterAlevinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterReproductionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterEntretienToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterMarqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterMagasinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierAquariumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierMaterielToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierProduitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierPoissonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierPlanteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierDecorationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierAxolotlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierEscargotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierCrustaceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierCorauxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierInvertebreMarinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierAlevinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierReproductionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierEntretienToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierMarqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierMagasinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChoixDeLAquariumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CentreDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SauvegarderLesDonneesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestaurerLesDonneesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExporterLesDonneesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImporterLesDonneesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.SupprimerToutesLesDonneesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CentreDeMisesAJourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.CacherMainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSeparateur1 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterMainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssistantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.VelteMexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VelreTraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.CalculDeQuantiteDeauOsmoseeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagnosticsDeMaladiesPoissonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BudgetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParametresDeLeauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParametresDeLeauDeConduiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HybridationCrevettesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiaporamaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.RapportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventairePoissonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventairePlantesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventaireEscargotsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventaireCrustacesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventaireCorauxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventaireInvertebresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventaireMatérielToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventaireProduitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventaireDecorationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.EntretienToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReleveAnalyseDeLeauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.RéférentielToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeMarquesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeMagasinsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDesAlimentationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfessionnelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDesClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttributionDesAquariumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.NouveautesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionDonateurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListeAqua = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsListeMateriel = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListeProduits = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListePoissons = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListePlantes = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListeDecorations = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListeAxolotls = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListeCoraux = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListeInvertebresMarins = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListeEscargots = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListeCrustaces = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsListeAlevin = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListeReproduction = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsParametresEau = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListePhotos = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListeEntretien = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsListeMarque = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsListeMagasin = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsBtnSauvegarder = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsBtnRestaurer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsCentreMiseAJourInternet = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsAPropos = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.AfficherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CacherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblTitre = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ContextMenuSystemTray = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bgwExporter = New System.ComponentModel.BackgroundWorker()
        Me.bgwImporter = New System.ComponentModel.BackgroundWorker()
        Me.MdiTabControl = New Obmetor.Common.MdiTabControl()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.ContextMenuSystemTray.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.EditMenu, Me.ViewMenu, Me.ToolsMenu, Me.WindowsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip.TabIndex = 0
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripMenuItem, Me.ModifierToolStripMenuItem, Me.ToolStripSeparator3, Me.ChoixDeLAquariumToolStripMenuItem, Me.ToolStripSeparator5, Me.CentreDeToolStripMenuItem, Me.CentreDeMisesAJourToolStripMenuItem, Me.ToolStripSeparator14, Me.PrintSetupToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ToolStripSeparator15, Me.CacherMainToolStripMenuItem, Me.ToolStripMenuItemSeparateur1, Me.QuitterMainToolStripMenuItem})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Text = "&Fichier"
        '
        'NouveauToolStripMenuItem
        '
        Me.NouveauToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AjouterAquariumToolStripMenuItem, Me.AjouterMaterielToolStripMenuItem, Me.AjouterProduitToolStripMenuItem, Me.AjouterPoissonToolStripMenuItem, Me.AjouterPlanteToolStripMenuItem, Me.AjouterDecorationToolStripMenuItem, Me.AjouterAxolotlToolStripMenuItem, Me.AjouterEscargotToolStripMenuItem, Me.AjouterCrustaceToolStripMenuItem, Me.AjouterCorauxToolStripMenuItem, Me.AjouterInvertebreMarinToolStripMenuItem, Me.AjouterAlevinToolStripMenuItem, Me.AjouterReproductionToolStripMenuItem, Me.AjouterEntretienToolStripMenuItem, Me.AjouterMarqueToolStripMenuItem, Me.AjouterMagasinToolStripMenuItem})
        Me.NouveauToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.ajouter
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        Me.NouveauToolStripMenuItem.Text = "&Nouveau"
        '
        'AjouterAquariumToolStripMenuItem
        '
        Me.AjouterAquariumToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.aquariums16
        Me.AjouterAquariumToolStripMenuItem.Name = "AjouterAquariumToolStripMenuItem"
        Me.AjouterAquariumToolStripMenuItem.Text = "Aquarium"
        '
        'AjouterMaterielToolStripMenuItem
        '
        Me.AjouterMaterielToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.materiels
        Me.AjouterMaterielToolStripMenuItem.Name = "AjouterMaterielToolStripMenuItem"
        Me.AjouterMaterielToolStripMenuItem.Text = "Matériel"
        '
        'AjouterProduitToolStripMenuItem
        '
        Me.AjouterProduitToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.Produits
        Me.AjouterProduitToolStripMenuItem.Name = "AjouterProduitToolStripMenuItem"
        Me.AjouterProduitToolStripMenuItem.Text = "Produit"
        '
        'AjouterPoissonToolStripMenuItem
        '
        Me.AjouterPoissonToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.poissons16x16
        Me.AjouterPoissonToolStripMenuItem.Name = "AjouterPoissonToolStripMenuItem"
        Me.AjouterPoissonToolStripMenuItem.Text = "Poisson"
        '
        'AjouterPlanteToolStripMenuItem
        '
        Me.AjouterPlanteToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.plantes
        Me.AjouterPlanteToolStripMenuItem.Name = "AjouterPlanteToolStripMenuItem"
        Me.AjouterPlanteToolStripMenuItem.Text = "Plante"
        '
        'AjouterDecorationToolStripMenuItem
        '
        Me.AjouterDecorationToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.decoration
        Me.AjouterDecorationToolStripMenuItem.Name = "AjouterDecorationToolStripMenuItem"
        Me.AjouterDecorationToolStripMenuItem.Text = "Décoration"
        '
        'AjouterAxolotlToolStripMenuItem
        '
        Me.AjouterAxolotlToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.axolotls16
        Me.AjouterAxolotlToolStripMenuItem.Name = "AjouterAxolotlToolStripMenuItem"
        Me.AjouterAxolotlToolStripMenuItem.Text = "Axolotl"
        '
        'AjouterEscargotToolStripMenuItem
        '
        Me.AjouterEscargotToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.escargots
        Me.AjouterEscargotToolStripMenuItem.Name = "AjouterEscargotToolStripMenuItem"
        Me.AjouterEscargotToolStripMenuItem.Text = "Escargot"
        '
        'AjouterCrustaceToolStripMenuItem
        '
        Me.AjouterCrustaceToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.crevettes
        Me.AjouterCrustaceToolStripMenuItem.Name = "AjouterCrustaceToolStripMenuItem"
        Me.AjouterCrustaceToolStripMenuItem.Text = "Crustacé"
        '
        'AjouterCorauxToolStripMenuItem
        '
        Me.AjouterCorauxToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.coraux
        Me.AjouterCorauxToolStripMenuItem.Name = "AjouterCorauxToolStripMenuItem"
        Me.AjouterCorauxToolStripMenuItem.Text = "Coraux"
        '
        'AjouterInvertebreMarinToolStripMenuItem
        '
        Me.AjouterInvertebreMarinToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.invertebresMarins
        Me.AjouterInvertebreMarinToolStripMenuItem.Name = "AjouterInvertebreMarinToolStripMenuItem"
        Me.AjouterInvertebreMarinToolStripMenuItem.Text = "Invertébré marin"
        '
        'AjouterAlevinToolStripMenuItem
        '
        Me.AjouterAlevinToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.alevins16
        Me.AjouterAlevinToolStripMenuItem.Name = "AjouterAlevinToolStripMenuItem"
        Me.AjouterAlevinToolStripMenuItem.Text = "Alevin"
        '
        'AjouterReproductionToolStripMenuItem
        '
        Me.AjouterReproductionToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.reproduction16
        Me.AjouterReproductionToolStripMenuItem.Name = "AjouterReproductionToolStripMenuItem"
        Me.AjouterReproductionToolStripMenuItem.Text = "Reproduction"
        '
        'AjouterEntretienToolStripMenuItem
        '
        Me.AjouterEntretienToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.entretiens
        Me.AjouterEntretienToolStripMenuItem.Name = "AjouterEntretienToolStripMenuItem"
        Me.AjouterEntretienToolStripMenuItem.Text = "Entretien"
        '
        'AjouterMarqueToolStripMenuItem
        '
        Me.AjouterMarqueToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.marques
        Me.AjouterMarqueToolStripMenuItem.Name = "AjouterMarqueToolStripMenuItem"
        Me.AjouterMarqueToolStripMenuItem.Text = "Marque"
        '
        'AjouterMagasinToolStripMenuItem
        '
        Me.AjouterMagasinToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.magasins16x16
        Me.AjouterMagasinToolStripMenuItem.Name = "AjouterMagasinToolStripMenuItem"
        Me.AjouterMagasinToolStripMenuItem.Text = "Magasin"
        '
        'ModifierToolStripMenuItem
        '
        Me.ModifierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModifierAquariumToolStripMenuItem, Me.ModifierMaterielToolStripMenuItem, Me.ModifierProduitToolStripMenuItem, Me.ModifierPoissonToolStripMenuItem, Me.ModifierPlanteToolStripMenuItem, Me.ModifierDecorationToolStripMenuItem, Me.ModifierAxolotlToolStripMenuItem, Me.ModifierEscargotToolStripMenuItem, Me.ModifierCrustaceToolStripMenuItem1, Me.ModifierCorauxToolStripMenuItem, Me.ModifierInvertebreMarinToolStripMenuItem, Me.ModifierAlevinToolStripMenuItem, Me.ModifierReproductionToolStripMenuItem, Me.ModifierEntretienToolStripMenuItem, Me.ModifierMarqueToolStripMenuItem, Me.ModifierMagasinToolStripMenuItem})
        Me.ModifierToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.modifier
        Me.ModifierToolStripMenuItem.Name = "ModifierToolStripMenuItem"
        Me.ModifierToolStripMenuItem.Text = "&Modifier"
        '
        'ModifierAquariumToolStripMenuItem
        '
        Me.ModifierAquariumToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.aquariums16
        Me.ModifierAquariumToolStripMenuItem.Name = "ModifierAquariumToolStripMenuItem"
        Me.ModifierAquariumToolStripMenuItem.Text = "Aquarium"
        '
        'ModifierMaterielToolStripMenuItem
        '
        Me.ModifierMaterielToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.materiels
        Me.ModifierMaterielToolStripMenuItem.Name = "ModifierMaterielToolStripMenuItem"
        Me.ModifierMaterielToolStripMenuItem.Text = "Matériel"
        '
        'ModifierProduitToolStripMenuItem
        '
        Me.ModifierProduitToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.Produits
        Me.ModifierProduitToolStripMenuItem.Name = "ModifierProduitToolStripMenuItem"
        Me.ModifierProduitToolStripMenuItem.Text = "Produit"
        '
        'ModifierPoissonToolStripMenuItem
        '
        Me.ModifierPoissonToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.poissons16x16
        Me.ModifierPoissonToolStripMenuItem.Name = "ModifierPoissonToolStripMenuItem"
        Me.ModifierPoissonToolStripMenuItem.Text = "Poisson"
        '
        'ModifierPlanteToolStripMenuItem
        '
        Me.ModifierPlanteToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.plantes
        Me.ModifierPlanteToolStripMenuItem.Name = "ModifierPlanteToolStripMenuItem"
        Me.ModifierPlanteToolStripMenuItem.Text = "Plante"
        '
        'ModifierDecorationToolStripMenuItem
        '
        Me.ModifierDecorationToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.decoration
        Me.ModifierDecorationToolStripMenuItem.Name = "ModifierDecorationToolStripMenuItem"
        Me.ModifierDecorationToolStripMenuItem.Text = "Décoration"
        '
        'ModifierAxolotlToolStripMenuItem
        '
        Me.ModifierAxolotlToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.axolotls16
        Me.ModifierAxolotlToolStripMenuItem.Name = "ModifierAxolotlToolStripMenuItem"
        Me.ModifierAxolotlToolStripMenuItem.Text = "Axolotl"
        '
        'ModifierEscargotToolStripMenuItem
        '
        Me.ModifierEscargotToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.escargots
        Me.ModifierEscargotToolStripMenuItem.Name = "ModifierEscargotToolStripMenuItem"
        Me.ModifierEscargotToolStripMenuItem.Text = "Escargot"
        '
        'ModifierCrustaceToolStripMenuItem1
        '
        Me.ModifierCrustaceToolStripMenuItem1.Image = Global.PrideLio.My.Resources.Resources.crevettes
        Me.ModifierCrustaceToolStripMenuItem1.Name = "ModifierCrustaceToolStripMenuItem1"
        Me.ModifierCrustaceToolStripMenuItem1.Text = "Crustacé"
        '
        'ModifierCorauxToolStripMenuItem
        '
        Me.ModifierCorauxToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.coraux
        Me.ModifierCorauxToolStripMenuItem.Name = "ModifierCorauxToolStripMenuItem"
        Me.ModifierCorauxToolStripMenuItem.Text = "Coraux"
        '
        'ModifierInvertebreMarinToolStripMenuItem
        '
        Me.ModifierInvertebreMarinToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.invertebresMarins
        Me.ModifierInvertebreMarinToolStripMenuItem.Name = "ModifierInvertebreMarinToolStripMenuItem"
        Me.ModifierInvertebreMarinToolStripMenuItem.Text = "Invertébré marin"
        '
        'ModifierAlevinToolStripMenuItem
        '
        Me.ModifierAlevinToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.alevins16
        Me.ModifierAlevinToolStripMenuItem.Name = "ModifierAlevinToolStripMenuItem"
        Me.ModifierAlevinToolStripMenuItem.Text = "Alevin"
        '
        'ModifierReproductionToolStripMenuItem
        '
        Me.ModifierReproductionToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.reproduction16
        Me.ModifierReproductionToolStripMenuItem.Name = "ModifierReproductionToolStripMenuItem"
        Me.ModifierReproductionToolStripMenuItem.Text = "Reproduction"
        '
        'ModifierEntretienToolStripMenuItem
        '
        Me.ModifierEntretienToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.entretiens
        Me.ModifierEntretienToolStripMenuItem.Name = "ModifierEntretienToolStripMenuItem"
        Me.ModifierEntretienToolStripMenuItem.Text = "Entretien"
        '
        'ModifierMarqueToolStripMenuItem
        '
        Me.ModifierMarqueToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.marques
        Me.ModifierMarqueToolStripMenuItem.Name = "ModifierMarqueToolStripMenuItem"
        Me.ModifierMarqueToolStripMenuItem.Text = "Marque"
        '
        'ModifierMagasinToolStripMenuItem
        '
        Me.ModifierMagasinToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.magasins16x16
        Me.ModifierMagasinToolStripMenuItem.Name = "ModifierMagasinToolStripMenuItem"
        Me.ModifierMagasinToolStripMenuItem.Text = "Magasin"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'ChoixDeLAquariumToolStripMenuItem
        '
        Me.ChoixDeLAquariumToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.aquariums16
        Me.ChoixDeLAquariumToolStripMenuItem.Name = "ChoixDeLAquariumToolStripMenuItem"
        Me.ChoixDeLAquariumToolStripMenuItem.Text = "Choix de l'aquarium par défaut"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'CentreDeToolStripMenuItem
        '
        Me.CentreDeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SauvegarderLesDonneesToolStripMenuItem, Me.RestaurerLesDonneesToolStripMenuItem, Me.ToolStripSeparator12, Me.ExporterLesDonneesToolStripMenuItem, Me.ImporterLesDonneesToolStripMenuItem, Me.ToolStripSeparator13, Me.SupprimerToutesLesDonneesToolStripMenuItem})
        Me.CentreDeToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.sauvegarder16
        Me.CentreDeToolStripMenuItem.Name = "CentreDeToolStripMenuItem"
        Me.CentreDeToolStripMenuItem.Text = "Centre de sauvegarde/restauration"
        '
        'SauvegarderLesDonneesToolStripMenuItem
        '
        Me.SauvegarderLesDonneesToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.sauvegarder16
        Me.SauvegarderLesDonneesToolStripMenuItem.Name = "SauvegarderLesDonneesToolStripMenuItem"
        Me.SauvegarderLesDonneesToolStripMenuItem.Text = "Sauvegarder les données"
        '
        'RestaurerLesDonneesToolStripMenuItem
        '
        Me.RestaurerLesDonneesToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.restaurer16
        Me.RestaurerLesDonneesToolStripMenuItem.Name = "RestaurerLesDonneesToolStripMenuItem"
        Me.RestaurerLesDonneesToolStripMenuItem.Text = "Restaurer les données"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        '
        'ExporterLesDonneesToolStripMenuItem
        '
        Me.ExporterLesDonneesToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.DocumentExport
        Me.ExporterLesDonneesToolStripMenuItem.Name = "ExporterLesDonneesToolStripMenuItem"
        Me.ExporterLesDonneesToolStripMenuItem.Text = "Exporter les données"
        '
        'ImporterLesDonneesToolStripMenuItem
        '
        Me.ImporterLesDonneesToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.Documentimport
        Me.ImporterLesDonneesToolStripMenuItem.Name = "ImporterLesDonneesToolStripMenuItem"
        Me.ImporterLesDonneesToolStripMenuItem.Text = "Importer les données"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        '
        'SupprimerToutesLesDonneesToolStripMenuItem
        '
        Me.SupprimerToutesLesDonneesToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.supprimer
        Me.SupprimerToutesLesDonneesToolStripMenuItem.Name = "SupprimerToutesLesDonneesToolStripMenuItem"
        Me.SupprimerToutesLesDonneesToolStripMenuItem.Text = "Supprimer toutes les données"
        '
        'CentreDeMisesAJourToolStripMenuItem
        '
        Me.CentreDeMisesAJourToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.miseAJour
        Me.CentreDeMisesAJourToolStripMenuItem.Name = "CentreDeMisesAJourToolStripMenuItem"
        Me.CentreDeMisesAJourToolStripMenuItem.Text = "Centre de mises à jour"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.Text = "Mise en page"
        Me.PrintSetupToolStripMenuItem.Visible = False
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Text = "Aperçu avant impression"
        Me.PrintPreviewToolStripMenuItem.Visible = False
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Text = "Imprimer"
        Me.PrintToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Visible = False
        '
        'CacherMainToolStripMenuItem
        '
        Me.CacherMainToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.cacher16
        Me.CacherMainToolStripMenuItem.Name = "CacherMainToolStripMenuItem"
        Me.CacherMainToolStripMenuItem.Text = "Cacher"
        '
        'ToolStripMenuItemSeparateur1
        '
        Me.ToolStripMenuItemSeparateur1.Name = "ToolStripMenuItemSeparateur1"
        '
        'QuitterMainToolStripMenuItem
        '
        Me.QuitterMainToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.quitter
        Me.QuitterMainToolStripMenuItem.Name = "QuitterMainToolStripMenuItem"
        Me.QuitterMainToolStripMenuItem.Text = "&Quitter"
        '
        'EditMenu
        '
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator6, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator7, Me.SelectAllToolStripMenuItem})
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.Text = "&Edition"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.Text = "&Annuler"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.Text = "&Rétablir"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Text = "Co&uper"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Text = "&Copier"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Text = "Co&ller"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Text = "Sélectionner &tout"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBarToolStripMenuItem, Me.StatusBarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Text = "&Affichage"
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Text = "&Barre d'outils"
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Checked = True
        Me.StatusBarToolStripMenuItem.CheckOnClick = True
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Text = "Barre d'é&tat"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.AssistantToolStripMenuItem, Me.ToolStripSeparator18, Me.VelteMexToolStripMenuItem, Me.VelreTraToolStripMenuItem, Me.ToolStripSeparator19, Me.CalculDeQuantiteDeauOsmoseeToolStripMenuItem, Me.DiagnosticsDeMaladiesPoissonsToolStripMenuItem, Me.BudgetToolStripMenuItem, Me.ParametresDeLeauToolStripMenuItem, Me.ParametresDeLeauDeConduiteToolStripMenuItem, Me.HybridationCrevettesToolStripMenuItem, Me.DiaporamaToolStripMenuItem, Me.ToolStripSeparator20, Me.RapportsToolStripMenuItem, Me.ToolStripSeparator21, Me.RéférentielToolStripMenuItem, Me.ProfessionnelToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Text = "&Outils"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.options
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'AssistantToolStripMenuItem
        '
        Me.AssistantToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.aqua2
        Me.AssistantToolStripMenuItem.Name = "AssistantToolStripMenuItem"
        Me.AssistantToolStripMenuItem.Text = "Assistant"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        '
        'VelteMexToolStripMenuItem
        '
        Me.VelteMexToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.calculator16x16
        Me.VelteMexToolStripMenuItem.Name = "VelteMexToolStripMenuItem"
        Me.VelteMexToolStripMenuItem.Text = "VelteMex (calculatrice)"
        '
        'VelreTraToolStripMenuItem
        '
        Me.VelreTraToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.VelreTra
        Me.VelreTraToolStripMenuItem.Name = "VelreTraToolStripMenuItem"
        Me.VelreTraToolStripMenuItem.Text = "VelreTra (référentiel des espèces)"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        '
        'CalculDeQuantiteDeauOsmoseeToolStripMenuItem
        '
        Me.CalculDeQuantiteDeauOsmoseeToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.eauOsmosee
        Me.CalculDeQuantiteDeauOsmoseeToolStripMenuItem.Name = "CalculDeQuantiteDeauOsmoseeToolStripMenuItem"
        Me.CalculDeQuantiteDeauOsmoseeToolStripMenuItem.Text = "Calcul de quantité d'eau osmosée"
        '
        'DiagnosticsDeMaladiesPoissonsToolStripMenuItem
        '
        Me.DiagnosticsDeMaladiesPoissonsToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.Medic
        Me.DiagnosticsDeMaladiesPoissonsToolStripMenuItem.Name = "DiagnosticsDeMaladiesPoissonsToolStripMenuItem"
        Me.DiagnosticsDeMaladiesPoissonsToolStripMenuItem.Text = "Diagnostic des maladies des poissons"
        '
        'BudgetToolStripMenuItem
        '
        Me.BudgetToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.Money
        Me.BudgetToolStripMenuItem.Name = "BudgetToolStripMenuItem"
        Me.BudgetToolStripMenuItem.Text = "Budget"
        '
        'ParametresDeLeauToolStripMenuItem
        '
        Me.ParametresDeLeauToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.analyseEau
        Me.ParametresDeLeauToolStripMenuItem.Name = "ParametresDeLeauToolStripMenuItem"
        Me.ParametresDeLeauToolStripMenuItem.Text = "Paramètres de l'eau"
        '
        'ParametresDeLeauDeConduiteToolStripMenuItem
        '
        Me.ParametresDeLeauDeConduiteToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.analyseEauRobinet
        Me.ParametresDeLeauDeConduiteToolStripMenuItem.Name = "ParametresDeLeauDeConduiteToolStripMenuItem"
        Me.ParametresDeLeauDeConduiteToolStripMenuItem.Text = "Paramètres de l'eau de conduite"
        '
        'HybridationCrevettesToolStripMenuItem
        '
        Me.HybridationCrevettesToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.crevettes
        Me.HybridationCrevettesToolStripMenuItem.Name = "HybridationCrevettesToolStripMenuItem"
        Me.HybridationCrevettesToolStripMenuItem.Text = "Hybridation des crevettes"
        '
        'DiaporamaToolStripMenuItem
        '
        Me.DiaporamaToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.film16
        Me.DiaporamaToolStripMenuItem.Name = "DiaporamaToolStripMenuItem"
        Me.DiaporamaToolStripMenuItem.Text = "Diaporama"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        '
        'RapportsToolStripMenuItem
        '
        Me.RapportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InventairePoissonsToolStripMenuItem, Me.InventairePlantesToolStripMenuItem, Me.InventaireEscargotsToolStripMenuItem, Me.InventaireCrustacesToolStripMenuItem, Me.InventaireCorauxToolStripMenuItem, Me.InventaireInvertebresToolStripMenuItem, Me.InventaireMatérielToolStripMenuItem, Me.InventaireProduitsToolStripMenuItem, Me.InventaireDecorationsToolStripMenuItem, Me.ToolStripSeparator22, Me.EntretienToolStripMenuItem, Me.ReleveAnalyseDeLeauToolStripMenuItem})
        Me.RapportsToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.rapport_icone
        Me.RapportsToolStripMenuItem.Name = "RapportsToolStripMenuItem"
        Me.RapportsToolStripMenuItem.Text = "Rapports"
        '
        'InventairePoissonsToolStripMenuItem
        '
        Me.InventairePoissonsToolStripMenuItem.Name = "InventairePoissonsToolStripMenuItem"
        Me.InventairePoissonsToolStripMenuItem.Text = "Inventaire des poissons"
        '
        'InventairePlantesToolStripMenuItem
        '
        Me.InventairePlantesToolStripMenuItem.Name = "InventairePlantesToolStripMenuItem"
        Me.InventairePlantesToolStripMenuItem.Text = "Inventaire des plantes"
        '
        'InventaireEscargotsToolStripMenuItem
        '
        Me.InventaireEscargotsToolStripMenuItem.Name = "InventaireEscargotsToolStripMenuItem"
        Me.InventaireEscargotsToolStripMenuItem.Text = "Inventaire des escargots"
        '
        'InventaireCrustacesToolStripMenuItem
        '
        Me.InventaireCrustacesToolStripMenuItem.Name = "InventaireCrustacesToolStripMenuItem"
        Me.InventaireCrustacesToolStripMenuItem.Text = "Inventaire des crustacés"
        '
        'InventaireCorauxToolStripMenuItem
        '
        Me.InventaireCorauxToolStripMenuItem.Name = "InventaireCorauxToolStripMenuItem"
        Me.InventaireCorauxToolStripMenuItem.Text = "Inventaire des coraux"
        '
        'InventaireInvertebresToolStripMenuItem
        '
        Me.InventaireInvertebresToolStripMenuItem.Name = "InventaireInvertebresToolStripMenuItem"
        Me.InventaireInvertebresToolStripMenuItem.Text = "Inventaire des invertébrés marins"
        '
        'InventaireMatérielToolStripMenuItem
        '
        Me.InventaireMatérielToolStripMenuItem.Name = "InventaireMatérielToolStripMenuItem"
        Me.InventaireMatérielToolStripMenuItem.Text = "Inventaire du matériel"
        '
        'InventaireProduitsToolStripMenuItem
        '
        Me.InventaireProduitsToolStripMenuItem.Name = "InventaireProduitsToolStripMenuItem"
        Me.InventaireProduitsToolStripMenuItem.Text = "Inventaire des produits"
        '
        'InventaireDecorationsToolStripMenuItem
        '
        Me.InventaireDecorationsToolStripMenuItem.Name = "InventaireDecorationsToolStripMenuItem"
        Me.InventaireDecorationsToolStripMenuItem.Text = "Inventaire des décorations"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        '
        'EntretienToolStripMenuItem
        '
        Me.EntretienToolStripMenuItem.Name = "EntretienToolStripMenuItem"
        Me.EntretienToolStripMenuItem.Text = "Entretiens"
        '
        'ReleveAnalyseDeLeauToolStripMenuItem
        '
        Me.ReleveAnalyseDeLeauToolStripMenuItem.Name = "ReleveAnalyseDeLeauToolStripMenuItem"
        Me.ReleveAnalyseDeLeauToolStripMenuItem.Text = "Relevé des analyses de l'eau"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        '
        'RéférentielToolStripMenuItem
        '
        Me.RéférentielToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListeMarquesToolStripMenuItem, Me.ListeMagasinsToolStripMenuItem, Me.ListeDesAlimentationsToolStripMenuItem})
        Me.RéférentielToolStripMenuItem.Name = "RéférentielToolStripMenuItem"
        Me.RéférentielToolStripMenuItem.Text = "Référentiel"
        '
        'ListeMarquesToolStripMenuItem
        '
        Me.ListeMarquesToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.marques
        Me.ListeMarquesToolStripMenuItem.Name = "ListeMarquesToolStripMenuItem"
        Me.ListeMarquesToolStripMenuItem.Text = "Liste des marques"
        '
        'ListeMagasinsToolStripMenuItem
        '
        Me.ListeMagasinsToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.magasins16x16
        Me.ListeMagasinsToolStripMenuItem.Name = "ListeMagasinsToolStripMenuItem"
        Me.ListeMagasinsToolStripMenuItem.Text = "Liste des magasins"
        '
        'ListeDesAlimentationsToolStripMenuItem
        '
        Me.ListeDesAlimentationsToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.alimentations128
        Me.ListeDesAlimentationsToolStripMenuItem.Name = "ListeDesAlimentationsToolStripMenuItem"
        Me.ListeDesAlimentationsToolStripMenuItem.Text = "Liste des alimentations"
        '
        'ProfessionnelToolStripMenuItem
        '
        Me.ProfessionnelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListeDesClientsToolStripMenuItem, Me.AttributionDesAquariumsToolStripMenuItem})
        Me.ProfessionnelToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.kuser128
        Me.ProfessionnelToolStripMenuItem.Name = "ProfessionnelToolStripMenuItem"
        Me.ProfessionnelToolStripMenuItem.Text = "Professionnel"
        '
        'ListeDesClientsToolStripMenuItem
        '
        Me.ListeDesClientsToolStripMenuItem.Name = "ListeDesClientsToolStripMenuItem"
        Me.ListeDesClientsToolStripMenuItem.Text = "Liste des clients"
        '
        'AttributionDesAquariumsToolStripMenuItem
        '
        Me.AttributionDesAquariumsToolStripMenuItem.Name = "AttributionDesAquariumsToolStripMenuItem"
        Me.AttributionDesAquariumsToolStripMenuItem.Text = "Attribution des aquariums"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.CloseAllToolStripMenuItem, Me.ArrangeIconsToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Text = "&Fenêtres"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Text = "&Cascade"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.vertical
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Text = "Mosaïque &verticale"
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.horizontal
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Text = "Mosaïque &horizontale"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.fermerTout
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Text = "&Fermer tout"
        '
        'ArrangeIconsToolStripMenuItem
        '
        Me.ArrangeIconsToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.reorganiser
        Me.ArrangeIconsToolStripMenuItem.Name = "ArrangeIconsToolStripMenuItem"
        Me.ArrangeIconsToolStripMenuItem.Text = "&Réorganiser les icônes"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.AideToolStripMenuItem, Me.ToolStripSeparator8, Me.NouveautesToolStripMenuItem, Me.VersionDonateurToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Text = "&Aide"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "Aide en ligne"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Text = "&Index"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Text = "&Rechercher"
        Me.SearchToolStripMenuItem.Visible = False
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Text = "&Sommaire"
        Me.AideToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'NouveautesToolStripMenuItem
        '
        Me.NouveautesToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.news
        Me.NouveautesToolStripMenuItem.Name = "NouveautesToolStripMenuItem"
        Me.NouveautesToolStripMenuItem.Text = "Nouveautés"
        '
        'VersionDonateurToolStripMenuItem
        '
        Me.VersionDonateurToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.Keys16
        Me.VersionDonateurToolStripMenuItem.Name = "VersionDonateurToolStripMenuItem"
        Me.VersionDonateurToolStripMenuItem.Text = "Version donateur"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "&A propos"
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsListeAqua, Me.ToolStripSeparator1, Me.tsListeMateriel, Me.tsListeProduits, Me.tsListePoissons, Me.tsListePlantes, Me.tsListeDecorations, Me.tsListeAxolotls, Me.tsListeCoraux, Me.tsListeInvertebresMarins, Me.tsListeEscargots, Me.tsListeCrustaces, Me.ToolStripSeparator2, Me.tsListeAlevin, Me.tsListeReproduction, Me.ToolStripSeparator4, Me.tsParametresEau, Me.tsListePhotos, Me.tsListeEntretien, Me.ToolStripSeparator9, Me.tsListeMarque, Me.tsListeMagasin, Me.ToolStripSeparator10, Me.tsBtnSauvegarder, Me.tsBtnRestaurer, Me.ToolStripSeparator11, Me.tsCentreMiseAJourInternet, Me.ToolStripSeparator16, Me.tsAPropos, Me.ToolStripSeparator17})
        Me.ToolStrip.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(110, 683)
        Me.ToolStrip.TabIndex = 1
        '
        'tsListeAqua
        '
        Me.tsListeAqua.Image = Global.PrideLio.My.Resources.Resources.aquariums
        Me.tsListeAqua.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeAqua.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeAqua.Name = "tsListeAqua"
        Me.tsListeAqua.Text = "Aquariums"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsListeMateriel
        '
        Me.tsListeMateriel.Image = Global.PrideLio.My.Resources.Resources.materiels
        Me.tsListeMateriel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeMateriel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeMateriel.Name = "tsListeMateriel"
        Me.tsListeMateriel.Text = "Matériels"
        '
        'tsListeProduits
        '
        Me.tsListeProduits.Image = Global.PrideLio.My.Resources.Resources.Produits
        Me.tsListeProduits.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeProduits.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeProduits.Name = "tsListeProduits"
        Me.tsListeProduits.Text = "Produits"
        '
        'tsListePoissons
        '
        Me.tsListePoissons.Image = Global.PrideLio.My.Resources.Resources.poissons
        Me.tsListePoissons.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListePoissons.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListePoissons.Name = "tsListePoissons"
        Me.tsListePoissons.Text = "Poissons"
        '
        'tsListePlantes
        '
        Me.tsListePlantes.Image = Global.PrideLio.My.Resources.Resources.plantes
        Me.tsListePlantes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListePlantes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListePlantes.Name = "tsListePlantes"
        Me.tsListePlantes.Text = "Plantes"
        '
        'tsListeDecorations
        '
        Me.tsListeDecorations.Image = Global.PrideLio.My.Resources.Resources.decoration
        Me.tsListeDecorations.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeDecorations.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeDecorations.Name = "tsListeDecorations"
        Me.tsListeDecorations.Text = "Décorations"
        '
        'tsListeAxolotls
        '
        Me.tsListeAxolotls.Image = Global.PrideLio.My.Resources.Resources.axolotls
        Me.tsListeAxolotls.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeAxolotls.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeAxolotls.Name = "tsListeAxolotls"
        Me.tsListeAxolotls.Text = "Axolotls"
        '
        'tsListeCoraux
        '
        Me.tsListeCoraux.Image = Global.PrideLio.My.Resources.Resources.coraux
        Me.tsListeCoraux.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeCoraux.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeCoraux.Name = "tsListeCoraux"
        Me.tsListeCoraux.Text = "Coraux"
        '
        'tsListeInvertebresMarins
        '
        Me.tsListeInvertebresMarins.Image = Global.PrideLio.My.Resources.Resources.invertebresMarins
        Me.tsListeInvertebresMarins.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeInvertebresMarins.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeInvertebresMarins.Name = "tsListeInvertebresMarins"
        Me.tsListeInvertebresMarins.Text = "Invertébrés marins"
        '
        'tsListeEscargots
        '
        Me.tsListeEscargots.Image = Global.PrideLio.My.Resources.Resources.escargots
        Me.tsListeEscargots.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeEscargots.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeEscargots.Name = "tsListeEscargots"
        Me.tsListeEscargots.Text = "Escargots"
        '
        'tsListeCrustaces
        '
        Me.tsListeCrustaces.Image = Global.PrideLio.My.Resources.Resources.crevettes
        Me.tsListeCrustaces.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeCrustaces.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeCrustaces.Name = "tsListeCrustaces"
        Me.tsListeCrustaces.Text = "Crustacés"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'tsListeAlevin
        '
        Me.tsListeAlevin.Image = Global.PrideLio.My.Resources.Resources.alevins
        Me.tsListeAlevin.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeAlevin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeAlevin.Name = "tsListeAlevin"
        Me.tsListeAlevin.Text = "Alevins"
        '
        'tsListeReproduction
        '
        Me.tsListeReproduction.Image = Global.PrideLio.My.Resources.Resources.reproductions
        Me.tsListeReproduction.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeReproduction.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeReproduction.Name = "tsListeReproduction"
        Me.tsListeReproduction.Text = "Reproductions"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'tsParametresEau
        '
        Me.tsParametresEau.Image = Global.PrideLio.My.Resources.Resources.analyseEau
        Me.tsParametresEau.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsParametresEau.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsParametresEau.Name = "tsParametresEau"
        Me.tsParametresEau.Text = "Analyses de l'eau"
        '
        'tsListePhotos
        '
        Me.tsListePhotos.Image = Global.PrideLio.My.Resources.Resources.film128
        Me.tsListePhotos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListePhotos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListePhotos.Name = "tsListePhotos"
        Me.tsListePhotos.Text = "Photos"
        '
        'tsListeEntretien
        '
        Me.tsListeEntretien.Image = Global.PrideLio.My.Resources.Resources.entretiens
        Me.tsListeEntretien.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeEntretien.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeEntretien.Name = "tsListeEntretien"
        Me.tsListeEntretien.Text = "Entretiens"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        '
        'tsListeMarque
        '
        Me.tsListeMarque.Image = Global.PrideLio.My.Resources.Resources.marques
        Me.tsListeMarque.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeMarque.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeMarque.Name = "tsListeMarque"
        Me.tsListeMarque.Text = "Marques"
        '
        'tsListeMagasin
        '
        Me.tsListeMagasin.Image = Global.PrideLio.My.Resources.Resources.magasins
        Me.tsListeMagasin.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsListeMagasin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsListeMagasin.Name = "tsListeMagasin"
        Me.tsListeMagasin.Text = "Magasins"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        '
        'tsBtnSauvegarder
        '
        Me.tsBtnSauvegarder.Image = Global.PrideLio.My.Resources.Resources.sauvegarder
        Me.tsBtnSauvegarder.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsBtnSauvegarder.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsBtnSauvegarder.Name = "tsBtnSauvegarder"
        Me.tsBtnSauvegarder.Text = "Sauvegarder"
        '
        'tsBtnRestaurer
        '
        Me.tsBtnRestaurer.Image = Global.PrideLio.My.Resources.Resources.restaurer
        Me.tsBtnRestaurer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsBtnRestaurer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsBtnRestaurer.Name = "tsBtnRestaurer"
        Me.tsBtnRestaurer.Text = "Restaurer"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        '
        'tsCentreMiseAJourInternet
        '
        Me.tsCentreMiseAJourInternet.Image = Global.PrideLio.My.Resources.Resources.miseAJour
        Me.tsCentreMiseAJourInternet.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsCentreMiseAJourInternet.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsCentreMiseAJourInternet.Name = "tsCentreMiseAJourInternet"
        Me.tsCentreMiseAJourInternet.Text = "Mises à jour"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        '
        'tsAPropos
        '
        Me.tsAPropos.Image = Global.PrideLio.My.Resources.Resources.logo
        Me.tsAPropos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsAPropos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsAPropos.Name = "tsAPropos"
        Me.tsAPropos.Text = "A propos"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel, Me.lblTitre})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 707)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip.TabIndex = 2
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Text = "Prêt"
        '
        'lblTitre
        '
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.Spring = True
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ContextMenuSystemTray
        '
        Me.ContextMenuSystemTray.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AfficherToolStripMenuItem, Me.CacherToolStripMenuItem, Me.ToolStripMenuItem1, Me.OptionsToolStripMenuItem1, Me.QuitterToolStripMenuItem})
        Me.ContextMenuSystemTray.Name = "ContextMenuSystemTray"
        '
        'AfficherToolStripMenuItem
        '
        Me.AfficherToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.montrer16
        Me.AfficherToolStripMenuItem.Name = "AfficherToolStripMenuItem"
        Me.AfficherToolStripMenuItem.Text = "Afficher"
        '
        'CacherToolStripMenuItem
        '
        Me.CacherToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.cacher16
        Me.CacherToolStripMenuItem.Name = "CacherToolStripMenuItem"
        Me.CacherToolStripMenuItem.Text = "Cacher"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.Image = Global.PrideLio.My.Resources.Resources.options
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Text = "Options"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Image = Global.PrideLio.My.Resources.Resources.quitter
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'MdiTabControl
        '
        Me.MdiTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MdiTabControl.Name = "MdiTabControl"
        Me.MdiTabControl.TabIndex = 3
        '
        'mainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.MdiTabControl)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = New System.Drawing.Icon(Global.PrideLio.My.Resources.Resources.PrideLio_all256, New System.Drawing.Size(32, 32))
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "mainForm"
        Me.Text = "PrideLio"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ContextMenuSystemTray.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
