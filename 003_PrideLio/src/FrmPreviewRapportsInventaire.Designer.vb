Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPreviewRapportsInventaire
    Inherits PrideLio.Presentation.FormBase

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim ReportDataSource1 As ReportDataSource = New ReportDataSource()
        Dim ReportDataSource2 As ReportDataSource = New ReportDataSource()
        Dim ReportDataSource3 As ReportDataSource = New ReportDataSource()
        Dim ReportDataSource4 As ReportDataSource = New ReportDataSource()
        Dim ReportDataSource5 As ReportDataSource = New ReportDataSource()
        Dim ReportDataSource6 As ReportDataSource = New ReportDataSource()
        Dim ReportDataSource7 As ReportDataSource = New ReportDataSource()
        Dim ReportDataSource8 As ReportDataSource = New ReportDataSource()
        Dim ReportDataSource9 As ReportDataSource = New ReportDataSource()
        Dim ReportDataSource10 As ReportDataSource = New ReportDataSource()
        Dim ReportDataSource11 As ReportDataSource = New ReportDataSource()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FrmPreviewRapportsInventaire))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.panelEnHorsService = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.radEnStock = New System.Windows.Forms.RadioButton()
        Me.radEnService = New System.Windows.Forms.RadioButton()
        Me.radHorsService = New System.Windows.Forms.RadioButton()
        Me.radTous = New System.Windows.Forms.RadioButton()
        Me.dtpFin = New System.Windows.Forms.DateTimePicker()
        Me.dtpDebut = New System.Windows.Forms.DateTimePicker()
        Me.cbxAquarium = New System.Windows.Forms.ComboBox()
        Me.lblAquarium = New System.Windows.Forms.Label()
        Me.chkDateFin = New System.Windows.Forms.CheckBox()
        Me.chkDateDebut = New System.Windows.Forms.CheckBox()
        Me.ReportViewerPoissons = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewerEntretien = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewerDecorations = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewerParametreEau = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewerInvertebresMarins = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewerCoraux = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewerProduits = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewerMateriel = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewerCrustaces = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewerEscargots = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewerPlantes = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.AquariumPoissonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventairePoissonsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bddTemp = New PrideLio.bddTemp()
        Me.InventaireEntretiensBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventaireDecorationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParametreEauBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventaireInvertebresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventaireCorauxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventaireProduitsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventaireMaterielBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventaireCrustacesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventaireEscargotsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventairePlantesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bdd = New PrideLio.bdd()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.panelEnHorsService.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AquariumPoissonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventairePoissonsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bddTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventaireEntretiensBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventaireDecorationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParametreEauBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventaireInvertebresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventaireCorauxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventaireProduitsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventaireMaterielBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventaireCrustacesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventaireEscargotsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventairePlantesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.panelEnHorsService)
        Me.SplitContainer1.Panel1.Controls.Add(Me.dtpFin)
        Me.SplitContainer1.Panel1.Controls.Add(Me.dtpDebut)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cbxAquarium)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblAquarium)
        Me.SplitContainer1.Panel1.Controls.Add(Me.chkDateFin)
        Me.SplitContainer1.Panel1.Controls.Add(Me.chkDateDebut)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewerPoissons)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewerEntretien)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewerDecorations)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewerParametreEau)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewerInvertebresMarins)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewerCoraux)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewerProduits)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewerMateriel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewerCrustaces)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewerEscargots)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewerPlantes)
        Me.SplitContainer1.Size = New System.Drawing.Size(784, 488)
        Me.SplitContainer1.SplitterDistance = 70
        Me.SplitContainer1.TabIndex = 0
        '
        'panelEnHorsService
        '
        Me.panelEnHorsService.Controls.Add(Me.GroupBox1)
        Me.panelEnHorsService.Location = New System.Drawing.Point(322, 3)
        Me.panelEnHorsService.Name = "panelEnHorsService"
        Me.panelEnHorsService.Size = New System.Drawing.Size(319, 55)
        Me.panelEnHorsService.TabIndex = 11
        Me.panelEnHorsService.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radEnStock)
        Me.GroupBox1.Controls.Add(Me.radEnService)
        Me.GroupBox1.Controls.Add(Me.radHorsService)
        Me.GroupBox1.Controls.Add(Me.radTous)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(311, 43)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Etat"
        '
        'radEnStock
        '
        Me.radEnStock.AutoSize = True
        Me.radEnStock.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radEnStock.Location = New System.Drawing.Point(181, 17)
        Me.radEnStock.Name = "radEnStock"
        Me.radEnStock.Size = New System.Drawing.Size(67, 17)
        Me.radEnStock.TabIndex = 11
        Me.radEnStock.Text = "En stock"
        Me.radEnStock.UseVisualStyleBackColor = True
        '
        'radEnService
        '
        Me.radEnService.AutoSize = True
        Me.radEnService.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radEnService.Location = New System.Drawing.Point(6, 17)
        Me.radEnService.Name = "radEnService"
        Me.radEnService.Size = New System.Drawing.Size(77, 17)
        Me.radEnService.TabIndex = 8
        Me.radEnService.Text = "En Service"
        Me.radEnService.UseVisualStyleBackColor = True
        '
        'radHorsService
        '
        Me.radHorsService.AutoSize = True
        Me.radHorsService.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radHorsService.Location = New System.Drawing.Point(89, 17)
        Me.radHorsService.Name = "radHorsService"
        Me.radHorsService.Size = New System.Drawing.Size(86, 17)
        Me.radHorsService.TabIndex = 9
        Me.radHorsService.Text = "Hors Service"
        Me.radHorsService.UseVisualStyleBackColor = True
        '
        'radTous
        '
        Me.radTous.AutoSize = True
        Me.radTous.Checked = True
        Me.radTous.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radTous.Location = New System.Drawing.Point(254, 17)
        Me.radTous.Name = "radTous"
        Me.radTous.Size = New System.Drawing.Size(49, 17)
        Me.radTous.TabIndex = 10
        Me.radTous.TabStop = True
        Me.radTous.Text = "Tous"
        Me.radTous.UseVisualStyleBackColor = True
        '
        'dtpFin
        '
        Me.dtpFin.Location = New System.Drawing.Point(534, 38)
        Me.dtpFin.Name = "dtpFin"
        Me.dtpFin.Size = New System.Drawing.Size(200, 20)
        Me.dtpFin.TabIndex = 3
        Me.dtpFin.Visible = False
        '
        'dtpDebut
        '
        Me.dtpDebut.Location = New System.Drawing.Point(534, 12)
        Me.dtpDebut.Name = "dtpDebut"
        Me.dtpDebut.Size = New System.Drawing.Size(200, 20)
        Me.dtpDebut.TabIndex = 2
        Me.dtpDebut.Visible = False
        '
        'cbxAquarium
        '
        Me.cbxAquarium.DisplayMember = "numIdAqua"
        Me.cbxAquarium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAquarium.FormattingEnabled = True
        Me.cbxAquarium.Location = New System.Drawing.Point(87, 23)
        Me.cbxAquarium.Name = "cbxAquarium"
        Me.cbxAquarium.Size = New System.Drawing.Size(229, 21)
        Me.cbxAquarium.TabIndex = 1
        Me.cbxAquarium.ValueMember = "numIdAqua"
        '
        'lblAquarium
        '
        Me.lblAquarium.AutoSize = True
        Me.lblAquarium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAquarium.Location = New System.Drawing.Point(19, 26)
        Me.lblAquarium.Name = "lblAquarium"
        Me.lblAquarium.Size = New System.Drawing.Size(57, 13)
        Me.lblAquarium.TabIndex = 0
        Me.lblAquarium.Text = "Aquarium :"
        '
        'chkDateFin
        '
        Me.chkDateFin.AutoSize = True
        Me.chkDateFin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkDateFin.Location = New System.Drawing.Point(437, 41)
        Me.chkDateFin.Name = "chkDateFin"
        Me.chkDateFin.Size = New System.Drawing.Size(84, 17)
        Me.chkDateFin.TabIndex = 7
        Me.chkDateFin.Text = "Date de fin :"
        Me.chkDateFin.UseVisualStyleBackColor = True
        Me.chkDateFin.Visible = False
        '
        'chkDateDebut
        '
        Me.chkDateDebut.AutoSize = True
        Me.chkDateDebut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkDateDebut.Location = New System.Drawing.Point(437, 15)
        Me.chkDateDebut.Name = "chkDateDebut"
        Me.chkDateDebut.Size = New System.Drawing.Size(100, 17)
        Me.chkDateDebut.TabIndex = 6
        Me.chkDateDebut.Text = "Date de début :"
        Me.chkDateDebut.UseVisualStyleBackColor = True
        Me.chkDateDebut.Visible = False
        '
        'ReportViewerPoissons
        '
        Me.ReportViewerPoissons.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "bddTemp_InventairePoissons"
        ReportDataSource1.Value = Me.InventairePoissonsBindingSource
        Me.ReportViewerPoissons.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewerPoissons.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerPoissons.Name = "ReportViewerPoissons"
        Me.ReportViewerPoissons.ShowBackButton = False
        Me.ReportViewerPoissons.ShowDocumentMapButton = False
        Me.ReportViewerPoissons.ShowFindControls = False
        Me.ReportViewerPoissons.ShowRefreshButton = False
        Me.ReportViewerPoissons.ShowStopButton = False
        Me.ReportViewerPoissons.Size = New System.Drawing.Size(784, 414)
        Me.ReportViewerPoissons.TabIndex = 1
        '
        'ReportViewerEntretien
        '
        Me.ReportViewerEntretien.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "bddTemp_InventaireEntretiens"
        ReportDataSource2.Value = Me.InventaireEntretiensBindingSource
        Me.ReportViewerEntretien.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewerEntretien.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerEntretien.Name = "ReportViewerEntretien"
        Me.ReportViewerEntretien.ShowBackButton = False
        Me.ReportViewerEntretien.ShowDocumentMapButton = False
        Me.ReportViewerEntretien.ShowFindControls = False
        Me.ReportViewerEntretien.ShowRefreshButton = False
        Me.ReportViewerEntretien.ShowStopButton = False
        Me.ReportViewerEntretien.Size = New System.Drawing.Size(784, 414)
        Me.ReportViewerEntretien.TabIndex = 9
        '
        'ReportViewerDecorations
        '
        Me.ReportViewerDecorations.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "bddTemp_InventaireDecorations"
        ReportDataSource3.Value = Me.InventaireDecorationsBindingSource
        Me.ReportViewerDecorations.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewerDecorations.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerDecorations.Name = "ReportViewerDecorations"
        Me.ReportViewerDecorations.ShowBackButton = False
        Me.ReportViewerDecorations.ShowDocumentMapButton = False
        Me.ReportViewerDecorations.ShowFindControls = False
        Me.ReportViewerDecorations.ShowRefreshButton = False
        Me.ReportViewerDecorations.ShowStopButton = False
        Me.ReportViewerDecorations.Size = New System.Drawing.Size(784, 414)
        Me.ReportViewerDecorations.TabIndex = 8
        '
        'ReportViewerParametreEau
        '
        Me.ReportViewerParametreEau.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "bddTemp_InventaireParametreEau"
        ReportDataSource4.Value = Me.ParametreEauBindingSource
        Me.ReportViewerParametreEau.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewerParametreEau.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerParametreEau.Name = "ReportViewerParametreEau"
        Me.ReportViewerParametreEau.ShowBackButton = False
        Me.ReportViewerParametreEau.ShowDocumentMapButton = False
        Me.ReportViewerParametreEau.ShowFindControls = False
        Me.ReportViewerParametreEau.ShowRefreshButton = False
        Me.ReportViewerParametreEau.ShowStopButton = False
        Me.ReportViewerParametreEau.Size = New System.Drawing.Size(784, 414)
        Me.ReportViewerParametreEau.TabIndex = 6
        '
        'ReportViewerInvertebresMarins
        '
        Me.ReportViewerInvertebresMarins.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource5.Name = "bddTemp_InventaireInvertebres"
        ReportDataSource5.Value = Me.InventaireInvertebresBindingSource
        Me.ReportViewerInvertebresMarins.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewerInvertebresMarins.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerInvertebresMarins.Name = "ReportViewerInvertebresMarins"
        Me.ReportViewerInvertebresMarins.ShowBackButton = False
        Me.ReportViewerInvertebresMarins.ShowDocumentMapButton = False
        Me.ReportViewerInvertebresMarins.ShowFindControls = False
        Me.ReportViewerInvertebresMarins.ShowRefreshButton = False
        Me.ReportViewerInvertebresMarins.ShowStopButton = False
        Me.ReportViewerInvertebresMarins.Size = New System.Drawing.Size(784, 414)
        Me.ReportViewerInvertebresMarins.TabIndex = 7
        '
        'ReportViewerCoraux
        '
        Me.ReportViewerCoraux.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource6.Name = "bddTemp_InventaireCoraux"
        ReportDataSource6.Value = Me.InventaireCorauxBindingSource
        Me.ReportViewerCoraux.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewerCoraux.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerCoraux.Name = "ReportViewerCoraux"
        Me.ReportViewerCoraux.ShowBackButton = False
        Me.ReportViewerCoraux.ShowDocumentMapButton = False
        Me.ReportViewerCoraux.ShowFindControls = False
        Me.ReportViewerCoraux.ShowRefreshButton = False
        Me.ReportViewerCoraux.ShowStopButton = False
        Me.ReportViewerCoraux.Size = New System.Drawing.Size(784, 414)
        Me.ReportViewerCoraux.TabIndex = 5
        '
        'ReportViewerProduits
        '
        Me.ReportViewerProduits.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource7.Name = "bddTemp_InventaireProduits"
        ReportDataSource7.Value = Me.InventaireProduitsBindingSource
        Me.ReportViewerProduits.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewerProduits.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerProduits.Name = "ReportViewerProduits"
        Me.ReportViewerProduits.ShowBackButton = False
        Me.ReportViewerProduits.ShowDocumentMapButton = False
        Me.ReportViewerProduits.ShowFindControls = False
        Me.ReportViewerProduits.ShowRefreshButton = False
        Me.ReportViewerProduits.ShowStopButton = False
        Me.ReportViewerProduits.Size = New System.Drawing.Size(784, 414)
        Me.ReportViewerProduits.TabIndex = 4
        '
        'ReportViewerMateriel
        '
        Me.ReportViewerMateriel.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource8.Name = "bddTemp_InventaireMateriel"
        ReportDataSource8.Value = Me.InventaireMaterielBindingSource
        Me.ReportViewerMateriel.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewerMateriel.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMateriel.Name = "ReportViewerMateriel"
        Me.ReportViewerMateriel.ShowBackButton = False
        Me.ReportViewerMateriel.ShowDocumentMapButton = False
        Me.ReportViewerMateriel.ShowFindControls = False
        Me.ReportViewerMateriel.ShowRefreshButton = False
        Me.ReportViewerMateriel.ShowStopButton = False
        Me.ReportViewerMateriel.Size = New System.Drawing.Size(784, 414)
        Me.ReportViewerMateriel.TabIndex = 3
        '
        'ReportViewerCrustaces
        '
        Me.ReportViewerCrustaces.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource9.Name = "bddTemp_InventaireCrustaces"
        ReportDataSource9.Value = Me.InventaireCrustacesBindingSource
        Me.ReportViewerCrustaces.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewerCrustaces.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerCrustaces.Name = "ReportViewerCrustaces"
        Me.ReportViewerCrustaces.ShowBackButton = False
        Me.ReportViewerCrustaces.ShowDocumentMapButton = False
        Me.ReportViewerCrustaces.ShowFindControls = False
        Me.ReportViewerCrustaces.ShowRefreshButton = False
        Me.ReportViewerCrustaces.ShowStopButton = False
        Me.ReportViewerCrustaces.Size = New System.Drawing.Size(784, 414)
        Me.ReportViewerCrustaces.TabIndex = 0
        '
        'ReportViewerEscargots
        '
        Me.ReportViewerEscargots.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource10.Name = "bddTemp_InventaireEscargots"
        ReportDataSource10.Value = Me.InventaireEscargotsBindingSource
        Me.ReportViewerEscargots.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewerEscargots.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerEscargots.Name = "ReportViewerEscargots"
        Me.ReportViewerEscargots.ShowBackButton = False
        Me.ReportViewerEscargots.ShowDocumentMapButton = False
        Me.ReportViewerEscargots.ShowFindControls = False
        Me.ReportViewerEscargots.ShowRefreshButton = False
        Me.ReportViewerEscargots.ShowStopButton = False
        Me.ReportViewerEscargots.Size = New System.Drawing.Size(784, 414)
        Me.ReportViewerEscargots.TabIndex = 2
        '
        'ReportViewerPlantes
        '
        Me.ReportViewerPlantes.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource11.Name = "bddTemp_InventairePlantes"
        ReportDataSource11.Value = Me.InventairePlantesBindingSource
        Me.ReportViewerPlantes.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewerPlantes.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerPlantes.Name = "ReportViewerPlantes"
        Me.ReportViewerPlantes.ShowBackButton = False
        Me.ReportViewerPlantes.ShowDocumentMapButton = False
        Me.ReportViewerPlantes.ShowFindControls = False
        Me.ReportViewerPlantes.ShowRefreshButton = False
        Me.ReportViewerPlantes.ShowStopButton = False
        Me.ReportViewerPlantes.Size = New System.Drawing.Size(784, 414)
        Me.ReportViewerPlantes.TabIndex = 0
        '
        'InventairePoissonsBindingSource
        '
        Me.InventairePoissonsBindingSource.DataMember = "InventairePoissons"
        Me.InventairePoissonsBindingSource.DataSource = Me.bddTemp
        '
        'bddTemp
        '
        Me.bddTemp.DataSetName = "bddTemp"
        Me.bddTemp.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InventaireEntretiensBindingSource
        '
        Me.InventaireEntretiensBindingSource.DataMember = "InventaireEntretien"
        Me.InventaireEntretiensBindingSource.DataSource = Me.bddTemp
        '
        'InventaireDecorationsBindingSource
        '
        Me.InventaireDecorationsBindingSource.DataMember = "InventaireDecorations"
        Me.InventaireDecorationsBindingSource.DataSource = Me.bddTemp
        '
        'ParametreEauBindingSource
        '
        Me.ParametreEauBindingSource.DataMember = "ParametreEau"
        Me.ParametreEauBindingSource.DataSource = Me.bddTemp
        '
        'InventaireInvertebresBindingSource
        '
        Me.InventaireInvertebresBindingSource.DataMember = "InventaireInvertebres"
        Me.InventaireInvertebresBindingSource.DataSource = Me.bddTemp
        '
        'InventaireCorauxBindingSource
        '
        Me.InventaireCorauxBindingSource.DataMember = "InventaireCoraux"
        Me.InventaireCorauxBindingSource.DataSource = Me.bddTemp
        '
        'InventaireProduitsBindingSource
        '
        Me.InventaireProduitsBindingSource.DataMember = "InventaireProduits"
        Me.InventaireProduitsBindingSource.DataSource = Me.bddTemp
        '
        'InventaireMaterielBindingSource
        '
        Me.InventaireMaterielBindingSource.DataMember = "InventaireMateriel"
        Me.InventaireMaterielBindingSource.DataSource = Me.bddTemp
        '
        'InventaireCrustacesBindingSource
        '
        Me.InventaireCrustacesBindingSource.DataMember = "InventaireCrustaces"
        Me.InventaireCrustacesBindingSource.DataSource = Me.bddTemp
        '
        'InventaireEscargotsBindingSource
        '
        Me.InventaireEscargotsBindingSource.DataMember = "InventaireEscargots"
        Me.InventaireEscargotsBindingSource.DataSource = Me.bddTemp
        '
        'InventairePlantesBindingSource
        '
        Me.InventairePlantesBindingSource.DataMember = "InventairePlantes"
        Me.InventairePlantesBindingSource.DataSource = Me.bddTemp
        '
        'Bdd
        '
        Me.Bdd.DataSetName = "bdd"
        Me.Bdd.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FrmPreviewRapportsInventaire
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(784, 512)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name = "FrmPreviewRapportsInventaire"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Aperçu avant impression"
        Me.Controls.SetChildIndex(Me.SplitContainer1, 0)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.panelEnHorsService.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AquariumPoissonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventairePoissonsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bddTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventaireEntretiensBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventaireDecorationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParametreEauBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventaireInvertebresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventaireCorauxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventaireProduitsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventaireMaterielBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventaireCrustacesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventaireEscargotsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventairePlantesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAquarium As System.Windows.Forms.Label
    Friend WithEvents cbxAquarium As System.Windows.Forms.ComboBox
    Friend WithEvents Bdd As PrideLio.bdd
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents InventairePlantesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents bddTemp As PrideLio.bddTemp
    Friend WithEvents InventairePoissonsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventaireCrustacesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventaireEscargotsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventaireMaterielBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventaireProduitsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventaireCorauxBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AquariumPoissonBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ParametreEauBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtpFin As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDebut As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkDateFin As System.Windows.Forms.CheckBox
    Friend WithEvents chkDateDebut As System.Windows.Forms.CheckBox
    Friend WithEvents InventaireInvertebresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents panelEnHorsService As System.Windows.Forms.Panel
    Friend WithEvents radEnService As System.Windows.Forms.RadioButton
    Friend WithEvents radTous As System.Windows.Forms.RadioButton
    Friend WithEvents radHorsService As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radEnStock As System.Windows.Forms.RadioButton
    Private WithEvents ReportViewerPlantes As ReportViewer
    Private WithEvents ReportViewerPoissons As ReportViewer
    Private WithEvents ReportViewerCrustaces As ReportViewer
    Private WithEvents ReportViewerEscargots As ReportViewer
    Private WithEvents ReportViewerMateriel As ReportViewer
    Private WithEvents ReportViewerProduits As ReportViewer
    Private WithEvents ReportViewerCoraux As ReportViewer
    Private WithEvents ReportViewerParametreEau As ReportViewer
    Private WithEvents ReportViewerInvertebresMarins As ReportViewer
    Friend WithEvents InventaireDecorationsBindingSource As BindingSource
    Friend WithEvents InventaireEntretiensBindingSource As BindingSource
    Private WithEvents ReportViewerDecorations As ReportViewer
    Private WithEvents ReportViewerEntretien As ReportViewer
End Class
