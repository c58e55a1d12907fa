Partial Class FrmParametresEauListe
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmParametresEauListe))
        Me.cbxAquarium = New System.Windows.Forms.ComboBox()
        Me.lblAquarium = New System.Windows.Forms.Label()
        Me.btnGraphique = New System.Windows.Forms.Button()
        Me.gbxListeMesures = New System.Windows.Forms.GroupBox()
        Me.dgvMesures = New System.Windows.Forms.DataGridView()
        Me.numIdParametreEau = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumIdAquaDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tempDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colUniteGH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colUniteKH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NH3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NO2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NO3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PO4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CO2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCuivre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colConductivite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSilicate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChlore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentaireDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAlcalin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDensite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSalinite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCalcium = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPotassium = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colMagnesium = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colStrontium = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colIode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colBore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRedox = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAjouter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiModifier = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiDupliquer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiGraphiqueCompatibilite = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiPoissonsCompatibilite = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiPlantesCompatibilite = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsBtnAjouter = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnModifier = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDupliquer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnSupprimer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsBtnQuitter = New System.Windows.Forms.ToolStripButton()
        Me.btnGraphCompatibilite = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PoissonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlantesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSeuils = New System.Windows.Forms.Button()
        Me.PanelHaut = New System.Windows.Forms.Panel()
        Me.PanelBas = New System.Windows.Forms.Panel()
        Me.gbxListeMesures.SuspendLayout()
        CType(Me.dgvMesures, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.PanelHaut.SuspendLayout()
        Me.PanelBas.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbxAquarium
        '
        Me.cbxAquarium.DisplayMember = "numIdAqua"
        Me.cbxAquarium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAquarium.FormattingEnabled = True
        Me.cbxAquarium.Location = New System.Drawing.Point(84, 15)
        Me.cbxAquarium.Name = "cbxAquarium"
        Me.cbxAquarium.Size = New System.Drawing.Size(268, 21)
        Me.cbxAquarium.TabIndex = 1
        Me.cbxAquarium.ValueMember = "numIdAqua"
        '
        'lblAquarium
        '
        Me.lblAquarium.AutoSize = True
        Me.lblAquarium.Location = New System.Drawing.Point(21, 18)
        Me.lblAquarium.Name = "lblAquarium"
        Me.lblAquarium.Size = New System.Drawing.Size(57, 13)
        Me.lblAquarium.TabIndex = 0
        Me.lblAquarium.Text = "Aquarium :"
        '
        'btnGraphique
        '
        Me.btnGraphique.Image = My.Resources.Resources.Graph16x16
        Me.btnGraphique.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGraphique.Location = New System.Drawing.Point(358, 9)
        Me.btnGraphique.Name = "btnGraphique"
        Me.btnGraphique.Size = New System.Drawing.Size(82, 30)
        Me.btnGraphique.TabIndex = 2
        Me.btnGraphique.Text = "Graphique"
        Me.btnGraphique.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGraphique.UseVisualStyleBackColor = True
        '
        'gbxListeMesures
        '
        Me.gbxListeMesures.Controls.Add(Me.dgvMesures)
        Me.gbxListeMesures.Controls.Add(Me.ToolStrip1)
        Me.gbxListeMesures.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxListeMesures.Location = New System.Drawing.Point(0, 0)
        Me.gbxListeMesures.Name = "gbxListeMesures"
        Me.gbxListeMesures.Size = New System.Drawing.Size(1140, 334)
        Me.gbxListeMesures.TabIndex = 3
        Me.gbxListeMesures.TabStop = False
        Me.gbxListeMesures.Text = "Listes des mesures"
        '
        'dgvMesures
        '
        Me.dgvMesures.AllowUserToAddRows = False
        Me.dgvMesures.AllowUserToDeleteRows = False
        Me.dgvMesures.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.dgvMesures.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMesures.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMesures.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numIdParametreEau, Me.NumIdAquaDataGridViewTextBoxColumn1, Me.DateDataGridViewTextBoxColumn, Me.tempDataGridViewTextBoxColumn, Me.PHDataGridViewTextBoxColumn, Me.GHDataGridViewTextBoxColumn, Me.colUniteGH, Me.KHDataGridViewTextBoxColumn, Me.colUniteKH, Me.NH3DataGridViewTextBoxColumn, Me.NO2DataGridViewTextBoxColumn, Me.NO3DataGridViewTextBoxColumn, Me.PO4DataGridViewTextBoxColumn, Me.O2DataGridViewTextBoxColumn, Me.CO2DataGridViewTextBoxColumn, Me.FeDataGridViewTextBoxColumn, Me.colCuivre, Me.colConductivite, Me.colSilicate, Me.colChlore, Me.CommentaireDataGridViewTextBoxColumn, Me.StatutDataGridViewTextBoxColumn, Me.colAlcalin, Me.colDensite, Me.colSalinite, Me.colCalcium, Me.colPotassium, Me.colMagnesium, Me.colStrontium, Me.colIode, Me.colBore, Me.colRedox})
        Me.dgvMesures.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvMesures.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMesures.Location = New System.Drawing.Point(3, 16)
        Me.dgvMesures.Name = "dgvMesures"
        Me.dgvMesures.ReadOnly = True
        Me.dgvMesures.RowHeadersVisible = False
        Me.dgvMesures.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvMesures.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMesures.Size = New System.Drawing.Size(1134, 282)
        Me.dgvMesures.TabIndex = 0
        '
        'numIdParametreEau
        '
        Me.numIdParametreEau.HeaderText = "numIdParametreEau"
        Me.numIdParametreEau.Name = "numIdParametreEau"
        Me.numIdParametreEau.ReadOnly = True
        Me.numIdParametreEau.Visible = False
        '
        'NumIdAquaDataGridViewTextBoxColumn1
        '
        Me.NumIdAquaDataGridViewTextBoxColumn1.DataPropertyName = "numIdAqua"
        Me.NumIdAquaDataGridViewTextBoxColumn1.HeaderText = "numIdAqua"
        Me.NumIdAquaDataGridViewTextBoxColumn1.Name = "NumIdAquaDataGridViewTextBoxColumn1"
        Me.NumIdAquaDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NumIdAquaDataGridViewTextBoxColumn1.Visible = False
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.MinimumWidth = 100
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'tempDataGridViewTextBoxColumn
        '
        Me.tempDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.tempDataGridViewTextBoxColumn.HeaderText = "°C"
        Me.tempDataGridViewTextBoxColumn.Name = "tempDataGridViewTextBoxColumn"
        Me.tempDataGridViewTextBoxColumn.ReadOnly = True
        Me.tempDataGridViewTextBoxColumn.Width = 43
        '
        'PHDataGridViewTextBoxColumn
        '
        Me.PHDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.PHDataGridViewTextBoxColumn.DataPropertyName = "PH"
        Me.PHDataGridViewTextBoxColumn.HeaderText = "PH"
        Me.PHDataGridViewTextBoxColumn.Name = "PHDataGridViewTextBoxColumn"
        Me.PHDataGridViewTextBoxColumn.ReadOnly = True
        Me.PHDataGridViewTextBoxColumn.Width = 47
        '
        'GHDataGridViewTextBoxColumn
        '
        Me.GHDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.GHDataGridViewTextBoxColumn.DataPropertyName = "GH"
        Me.GHDataGridViewTextBoxColumn.HeaderText = "GH"
        Me.GHDataGridViewTextBoxColumn.Name = "GHDataGridViewTextBoxColumn"
        Me.GHDataGridViewTextBoxColumn.ReadOnly = True
        Me.GHDataGridViewTextBoxColumn.Width = 48
        '
        'colUniteGH
        '
        Me.colUniteGH.HeaderText = "__colUniteGH"
        Me.colUniteGH.Name = "colUniteGH"
        Me.colUniteGH.ReadOnly = True
        Me.colUniteGH.Visible = False
        '
        'KHDataGridViewTextBoxColumn
        '
        Me.KHDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.KHDataGridViewTextBoxColumn.DataPropertyName = "KH"
        Me.KHDataGridViewTextBoxColumn.HeaderText = "KH"
        Me.KHDataGridViewTextBoxColumn.Name = "KHDataGridViewTextBoxColumn"
        Me.KHDataGridViewTextBoxColumn.ReadOnly = True
        Me.KHDataGridViewTextBoxColumn.Width = 47
        '
        'colUniteKH
        '
        Me.colUniteKH.HeaderText = "__colUniteKH"
        Me.colUniteKH.Name = "colUniteKH"
        Me.colUniteKH.ReadOnly = True
        Me.colUniteKH.Visible = False
        '
        'NH3DataGridViewTextBoxColumn
        '
        Me.NH3DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.NH3DataGridViewTextBoxColumn.DataPropertyName = "NH3"
        Me.NH3DataGridViewTextBoxColumn.HeaderText = "NH3"
        Me.NH3DataGridViewTextBoxColumn.Name = "NH3DataGridViewTextBoxColumn"
        Me.NH3DataGridViewTextBoxColumn.ReadOnly = True
        Me.NH3DataGridViewTextBoxColumn.Width = 54
        '
        'NO2DataGridViewTextBoxColumn
        '
        Me.NO2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.NO2DataGridViewTextBoxColumn.DataPropertyName = "NO2"
        Me.NO2DataGridViewTextBoxColumn.HeaderText = "NO2"
        Me.NO2DataGridViewTextBoxColumn.Name = "NO2DataGridViewTextBoxColumn"
        Me.NO2DataGridViewTextBoxColumn.ReadOnly = True
        Me.NO2DataGridViewTextBoxColumn.Width = 54
        '
        'NO3DataGridViewTextBoxColumn
        '
        Me.NO3DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.NO3DataGridViewTextBoxColumn.DataPropertyName = "NO3"
        Me.NO3DataGridViewTextBoxColumn.HeaderText = "NO3"
        Me.NO3DataGridViewTextBoxColumn.Name = "NO3DataGridViewTextBoxColumn"
        Me.NO3DataGridViewTextBoxColumn.ReadOnly = True
        Me.NO3DataGridViewTextBoxColumn.Width = 54
        '
        'PO4DataGridViewTextBoxColumn
        '
        Me.PO4DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.PO4DataGridViewTextBoxColumn.DataPropertyName = "PO4"
        Me.PO4DataGridViewTextBoxColumn.HeaderText = "PO4"
        Me.PO4DataGridViewTextBoxColumn.Name = "PO4DataGridViewTextBoxColumn"
        Me.PO4DataGridViewTextBoxColumn.ReadOnly = True
        Me.PO4DataGridViewTextBoxColumn.Width = 53
        '
        'O2DataGridViewTextBoxColumn
        '
        Me.O2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.O2DataGridViewTextBoxColumn.HeaderText = "O2"
        Me.O2DataGridViewTextBoxColumn.Name = "O2DataGridViewTextBoxColumn"
        Me.O2DataGridViewTextBoxColumn.ReadOnly = True
        Me.O2DataGridViewTextBoxColumn.Width = 46
        '
        'CO2DataGridViewTextBoxColumn
        '
        Me.CO2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.CO2DataGridViewTextBoxColumn.DataPropertyName = "CO2"
        Me.CO2DataGridViewTextBoxColumn.HeaderText = "CO2"
        Me.CO2DataGridViewTextBoxColumn.Name = "CO2DataGridViewTextBoxColumn"
        Me.CO2DataGridViewTextBoxColumn.ReadOnly = True
        Me.CO2DataGridViewTextBoxColumn.Width = 53
        '
        'FeDataGridViewTextBoxColumn
        '
        Me.FeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.FeDataGridViewTextBoxColumn.DataPropertyName = "Fe"
        Me.FeDataGridViewTextBoxColumn.HeaderText = "Fe"
        Me.FeDataGridViewTextBoxColumn.Name = "FeDataGridViewTextBoxColumn"
        Me.FeDataGridViewTextBoxColumn.ReadOnly = True
        Me.FeDataGridViewTextBoxColumn.Width = 44
        '
        'colCuivre
        '
        Me.colCuivre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colCuivre.HeaderText = "Cu"
        Me.colCuivre.Name = "colCuivre"
        Me.colCuivre.ReadOnly = True
        Me.colCuivre.Width = 45
        '
        'colConductivite
        '
        Me.colConductivite.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colConductivite.HeaderText = "Conductivité"
        Me.colConductivite.Name = "colConductivite"
        Me.colConductivite.ReadOnly = True
        Me.colConductivite.Width = 91
        '
        'colSilicate
        '
        Me.colSilicate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colSilicate.HeaderText = "Silicate"
        Me.colSilicate.Name = "colSilicate"
        Me.colSilicate.ReadOnly = True
        Me.colSilicate.Width = 66
        '
        'colChlore
        '
        Me.colChlore.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colChlore.HeaderText = "Chlore"
        Me.colChlore.Name = "colChlore"
        Me.colChlore.ReadOnly = True
        Me.colChlore.Width = 62
        '
        'CommentaireDataGridViewTextBoxColumn
        '
        Me.CommentaireDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CommentaireDataGridViewTextBoxColumn.DataPropertyName = "commentaire"
        Me.CommentaireDataGridViewTextBoxColumn.HeaderText = "Commentaires"
        Me.CommentaireDataGridViewTextBoxColumn.Name = "CommentaireDataGridViewTextBoxColumn"
        Me.CommentaireDataGridViewTextBoxColumn.ReadOnly = True
        Me.CommentaireDataGridViewTextBoxColumn.Visible = False
        '
        'StatutDataGridViewTextBoxColumn
        '
        Me.StatutDataGridViewTextBoxColumn.DataPropertyName = "statut"
        Me.StatutDataGridViewTextBoxColumn.HeaderText = "statut"
        Me.StatutDataGridViewTextBoxColumn.Name = "StatutDataGridViewTextBoxColumn"
        Me.StatutDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatutDataGridViewTextBoxColumn.Visible = False
        '
        'colAlcalin
        '
        Me.colAlcalin.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colAlcalin.DataPropertyName = "Alcalin"
        Me.colAlcalin.HeaderText = "Alcalinité"
        Me.colAlcalin.Name = "colAlcalin"
        Me.colAlcalin.ReadOnly = True
        Me.colAlcalin.Width = 74
        '
        'colDensite
        '
        Me.colDensite.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colDensite.DataPropertyName = "Densite"
        Me.colDensite.HeaderText = "Densité"
        Me.colDensite.Name = "colDensite"
        Me.colDensite.ReadOnly = True
        Me.colDensite.Width = 68
        '
        'colSalinite
        '
        Me.colSalinite.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colSalinite.HeaderText = "Salinité"
        Me.colSalinite.Name = "colSalinite"
        Me.colSalinite.ReadOnly = True
        Me.colSalinite.Width = 66
        '
        'colCalcium
        '
        Me.colCalcium.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colCalcium.DataPropertyName = "Calcium"
        Me.colCalcium.HeaderText = "Calcium"
        Me.colCalcium.Name = "colCalcium"
        Me.colCalcium.ReadOnly = True
        Me.colCalcium.Width = 69
        '
        'colPotassium
        '
        Me.colPotassium.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colPotassium.HeaderText = "Potassium"
        Me.colPotassium.Name = "colPotassium"
        Me.colPotassium.ReadOnly = True
        Me.colPotassium.Width = 80
        '
        'colMagnesium
        '
        Me.colMagnesium.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colMagnesium.HeaderText = "Magnésium"
        Me.colMagnesium.Name = "colMagnesium"
        Me.colMagnesium.ReadOnly = True
        Me.colMagnesium.Width = 86
        '
        'colStrontium
        '
        Me.colStrontium.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colStrontium.HeaderText = "Strontium"
        Me.colStrontium.Name = "colStrontium"
        Me.colStrontium.ReadOnly = True
        Me.colStrontium.Width = 76
        '
        'colIode
        '
        Me.colIode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colIode.HeaderText = "Iode"
        Me.colIode.Name = "colIode"
        Me.colIode.ReadOnly = True
        Me.colIode.Width = 53
        '
        'colBore
        '
        Me.colBore.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colBore.HeaderText = "Bore"
        Me.colBore.Name = "colBore"
        Me.colBore.ReadOnly = True
        Me.colBore.Width = 54
        '
        'colRedox
        '
        Me.colRedox.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colRedox.HeaderText = "Redox"
        Me.colRedox.Name = "colRedox"
        Me.colRedox.ReadOnly = True
        Me.colRedox.Width = 63
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAjouter, Me.tsmiModifier, Me.tsmiDupliquer, Me.tsmiSupprimer, Me.ToolStripSeparator4, Me.tsmiGraphiqueCompatibilite})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(221, 120)
        '
        'tsmiAjouter
        '
        Me.tsmiAjouter.Image = My.Resources.Resources.ajouter
        Me.tsmiAjouter.Name = "tsmiAjouter"
        Me.tsmiAjouter.Size = New System.Drawing.Size(220, 22)
        Me.tsmiAjouter.Text = "&Ajouter"
        '
        'tsmiModifier
        '
        Me.tsmiModifier.Image = My.Resources.Resources.modifier
        Me.tsmiModifier.Name = "tsmiModifier"
        Me.tsmiModifier.Size = New System.Drawing.Size(220, 22)
        Me.tsmiModifier.Text = "&Modifier"
        '
        'tsmiDupliquer
        '
        Me.tsmiDupliquer.Image = My.Resources.Resources.dupliquer16x16
        Me.tsmiDupliquer.Name = "tsmiDupliquer"
        Me.tsmiDupliquer.Size = New System.Drawing.Size(220, 22)
        Me.tsmiDupliquer.Text = "&Dupliquer"
        '
        'tsmiSupprimer
        '
        Me.tsmiSupprimer.Image = My.Resources.Resources.supprimer
        Me.tsmiSupprimer.Name = "tsmiSupprimer"
        Me.tsmiSupprimer.Size = New System.Drawing.Size(220, 22)
        Me.tsmiSupprimer.Text = "&Supprimer"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(217, 6)
        '
        'tsmiGraphiqueCompatibilite
        '
        Me.tsmiGraphiqueCompatibilite.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiPoissonsCompatibilite, Me.tsmiPlantesCompatibilite})
        Me.tsmiGraphiqueCompatibilite.Image = My.Resources.Resources.aquariums
        Me.tsmiGraphiqueCompatibilite.Name = "tsmiGraphiqueCompatibilite"
        Me.tsmiGraphiqueCompatibilite.Size = New System.Drawing.Size(220, 22)
        Me.tsmiGraphiqueCompatibilite.Text = "Graphique de &Compatibilité"
        '
        'tsmiPoissonsCompatibilite
        '
        Me.tsmiPoissonsCompatibilite.Image = My.Resources.Resources.poissons
        Me.tsmiPoissonsCompatibilite.Name = "tsmiPoissonsCompatibilite"
        Me.tsmiPoissonsCompatibilite.Size = New System.Drawing.Size(120, 22)
        Me.tsmiPoissonsCompatibilite.Text = "Poissons"
        '
        'tsmiPlantesCompatibilite
        '
        Me.tsmiPlantesCompatibilite.Image = My.Resources.Resources.plantes
        Me.tsmiPlantesCompatibilite.Name = "tsmiPlantesCompatibilite"
        Me.tsmiPlantesCompatibilite.Size = New System.Drawing.Size(120, 22)
        Me.tsmiPlantesCompatibilite.Text = "Plantes"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightBlue
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnAjouter, Me.tsBtnModifier, Me.tsBtnDupliquer, Me.tsBtnSupprimer, Me.ToolStripSeparator1, Me.tsBtnQuitter, Me.btnGraphCompatibilite})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 298)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(1134, 33)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsBtnAjouter
        '
        Me.tsBtnAjouter.Image = My.Resources.Resources.ajouter
        Me.tsBtnAjouter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnAjouter.Name = "tsBtnAjouter"
        Me.tsBtnAjouter.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnAjouter.Size = New System.Drawing.Size(76, 30)
        Me.tsBtnAjouter.Text = "&Ajouter"
        '
        'tsBtnModifier
        '
        Me.tsBtnModifier.Image = My.Resources.Resources.modifier
        Me.tsBtnModifier.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnModifier.Name = "tsBtnModifier"
        Me.tsBtnModifier.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnModifier.Size = New System.Drawing.Size(82, 30)
        Me.tsBtnModifier.Text = "&Modifier"
        '
        'tsBtnDupliquer
        '
        Me.tsBtnDupliquer.Image = My.Resources.Resources.dupliquer16x16
        Me.tsBtnDupliquer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnDupliquer.Name = "tsBtnDupliquer"
        Me.tsBtnDupliquer.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnDupliquer.Size = New System.Drawing.Size(89, 30)
        Me.tsBtnDupliquer.Text = "&Dupliquer"
        '
        'tsBtnSupprimer
        '
        Me.tsBtnSupprimer.Image = My.Resources.Resources.supprimer
        Me.tsBtnSupprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnSupprimer.Name = "tsBtnSupprimer"
        Me.tsBtnSupprimer.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnSupprimer.Size = New System.Drawing.Size(92, 30)
        Me.tsBtnSupprimer.Text = "&Supprimer"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 33)
        '
        'tsBtnQuitter
        '
        Me.tsBtnQuitter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsBtnQuitter.Image = My.Resources.Resources.quitter
        Me.tsBtnQuitter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnQuitter.Name = "tsBtnQuitter"
        Me.tsBtnQuitter.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnQuitter.Size = New System.Drawing.Size(74, 30)
        Me.tsBtnQuitter.Text = "&Quitter"
        '
        'btnGraphCompatibilite
        '
        Me.btnGraphCompatibilite.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PoissonsToolStripMenuItem, Me.PlantesToolStripMenuItem})
        Me.btnGraphCompatibilite.Image = My.Resources.Resources.Graphique
        Me.btnGraphCompatibilite.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGraphCompatibilite.Name = "btnGraphCompatibilite"
        Me.btnGraphCompatibilite.Size = New System.Drawing.Size(182, 30)
        Me.btnGraphCompatibilite.Text = "Graphique de &Compatibilité"
        '
        'PoissonsToolStripMenuItem
        '
        Me.PoissonsToolStripMenuItem.Image = My.Resources.Resources.poissons
        Me.PoissonsToolStripMenuItem.Name = "PoissonsToolStripMenuItem"
        Me.PoissonsToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.PoissonsToolStripMenuItem.Text = "Poissons"
        '
        'PlantesToolStripMenuItem
        '
        Me.PlantesToolStripMenuItem.Image = My.Resources.Resources.plantes
        Me.PlantesToolStripMenuItem.Name = "PlantesToolStripMenuItem"
        Me.PlantesToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.PlantesToolStripMenuItem.Text = "Plantes"
        '
        'btnSeuils
        '
        Me.btnSeuils.Image = My.Resources.Resources.GraphSeuils16
        Me.btnSeuils.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSeuils.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSeuils.Location = New System.Drawing.Point(446, 9)
        Me.btnSeuils.Name = "btnSeuils"
        Me.btnSeuils.Size = New System.Drawing.Size(107, 30)
        Me.btnSeuils.TabIndex = 4
        Me.btnSeuils.Text = "Seuils mini/maxi"
        Me.btnSeuils.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSeuils.UseVisualStyleBackColor = True
        '
        'PanelHaut
        '
        Me.PanelHaut.Controls.Add(Me.lblAquarium)
        Me.PanelHaut.Controls.Add(Me.btnGraphique)
        Me.PanelHaut.Controls.Add(Me.cbxAquarium)
        Me.PanelHaut.Controls.Add(Me.btnSeuils)
        Me.PanelHaut.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHaut.Location = New System.Drawing.Point(0, 0)
        Me.PanelHaut.Name = "PanelHaut"
        Me.PanelHaut.Size = New System.Drawing.Size(1140, 47)
        Me.PanelHaut.TabIndex = 5
        '
        'PanelBas
        '
        Me.PanelBas.Controls.Add(Me.gbxListeMesures)
        Me.PanelBas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelBas.Location = New System.Drawing.Point(0, 47)
        Me.PanelBas.Name = "PanelBas"
        Me.PanelBas.Size = New System.Drawing.Size(1140, 334)
        Me.PanelBas.TabIndex = 6
        '
        'FrmParametresEauListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(1140, 405)
        Me.Controls.Add(Me.PanelBas)
        Me.Controls.Add(Me.PanelHaut)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(834, 441)
        Me.Name = "frmParametresEauListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Paramètres de l'eau"
        Me.Controls.SetChildIndex(Me.PanelHaut, 0)
        Me.Controls.SetChildIndex(Me.PanelBas, 0)
        Me.gbxListeMesures.ResumeLayout(False)
        Me.gbxListeMesures.PerformLayout()
        CType(Me.dgvMesures, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.PanelHaut.ResumeLayout(False)
        Me.PanelHaut.PerformLayout()
        Me.PanelBas.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
