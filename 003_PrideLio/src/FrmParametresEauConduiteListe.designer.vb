<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParametresEauConduiteListe
    Inherits PrideLio.Presentation.FormBase

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmParametresEauConduiteListe))
        Me.gbxListeMesures = New System.Windows.Forms.GroupBox()
        Me.dgvMesures = New System.Windows.Forms.DataGridView()
        Me.numIdParametreEau = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.colPotassium = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colMagnesium = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.tsBtnQuitter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbtnGraphique = New System.Windows.Forms.ToolStripButton()
        Me.PanelBas = New System.Windows.Forms.Panel()
        Me.gbxListeMesures.SuspendLayout()
        CType(Me.dgvMesures, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.PanelBas.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxListeMesures
        '
        Me.gbxListeMesures.Controls.Add(Me.dgvMesures)
        Me.gbxListeMesures.Controls.Add(Me.ToolStrip1)
        Me.gbxListeMesures.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxListeMesures.Location = New System.Drawing.Point(0, 0)
        Me.gbxListeMesures.Name = "gbxListeMesures"
        Me.gbxListeMesures.Size = New System.Drawing.Size(1084, 381)
        Me.gbxListeMesures.TabIndex = 3
        Me.gbxListeMesures.TabStop = False
        Me.gbxListeMesures.Text = "Listes des mesures"
        '
        'dgvMesures
        '
        Me.dgvMesures.AllowUserToAddRows = False
        Me.dgvMesures.AllowUserToDeleteRows = False
        Me.dgvMesures.AllowUserToResizeRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Lavender
        Me.dgvMesures.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvMesures.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMesures.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numIdParametreEau, Me.DateDataGridViewTextBoxColumn, Me.PHDataGridViewTextBoxColumn, Me.GHDataGridViewTextBoxColumn, Me.colUniteGH, Me.KHDataGridViewTextBoxColumn, Me.colUniteKH, Me.NH3DataGridViewTextBoxColumn, Me.NO2DataGridViewTextBoxColumn, Me.NO3DataGridViewTextBoxColumn, Me.PO4DataGridViewTextBoxColumn, Me.O2DataGridViewTextBoxColumn, Me.CO2DataGridViewTextBoxColumn, Me.FeDataGridViewTextBoxColumn, Me.colCuivre, Me.colConductivite, Me.colSilicate, Me.colChlore, Me.CommentaireDataGridViewTextBoxColumn, Me.StatutDataGridViewTextBoxColumn, Me.colPotassium, Me.colMagnesium})
        Me.dgvMesures.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvMesures.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMesures.Location = New System.Drawing.Point(3, 16)
        Me.dgvMesures.Name = "dgvMesures"
        Me.dgvMesures.ReadOnly = True
        Me.dgvMesures.RowHeadersVisible = False
        Me.dgvMesures.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvMesures.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMesures.Size = New System.Drawing.Size(1078, 329)
        Me.dgvMesures.TabIndex = 0
        '
        'numIdParametreEau
        '
        Me.numIdParametreEau.HeaderText = "numIdParametreEau"
        Me.numIdParametreEau.Name = "numIdParametreEau"
        Me.numIdParametreEau.ReadOnly = True
        Me.numIdParametreEau.Visible = False
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.MinimumWidth = 100
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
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
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAjouter, Me.tsmiModifier, Me.tsmiDupliquer, Me.tsmiSupprimer, Me.ToolStripSeparator4, Me.tsmiGraphiqueCompatibilite})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(221, 120)
        '
        'tsmiAjouter
        '
        Me.tsmiAjouter.Image = Global.PrideLio.My.Resources.Resources.ajouter
        Me.tsmiAjouter.Name = "tsmiAjouter"
        Me.tsmiAjouter.Size = New System.Drawing.Size(220, 22)
        Me.tsmiAjouter.Text = "&Ajouter"
        '
        'tsmiModifier
        '
        Me.tsmiModifier.Image = Global.PrideLio.My.Resources.Resources.modifier
        Me.tsmiModifier.Name = "tsmiModifier"
        Me.tsmiModifier.Size = New System.Drawing.Size(220, 22)
        Me.tsmiModifier.Text = "&Modifier"
        '
        'tsmiDupliquer
        '
        Me.tsmiDupliquer.Image = Global.PrideLio.My.Resources.Resources.dupliquer16x16
        Me.tsmiDupliquer.Name = "tsmiDupliquer"
        Me.tsmiDupliquer.Size = New System.Drawing.Size(220, 22)
        Me.tsmiDupliquer.Text = "&Dupliquer"
        '
        'tsmiSupprimer
        '
        Me.tsmiSupprimer.Image = Global.PrideLio.My.Resources.Resources.supprimer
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
        Me.tsmiGraphiqueCompatibilite.Image = Global.PrideLio.My.Resources.Resources.aquariums
        Me.tsmiGraphiqueCompatibilite.Name = "tsmiGraphiqueCompatibilite"
        Me.tsmiGraphiqueCompatibilite.Size = New System.Drawing.Size(220, 22)
        Me.tsmiGraphiqueCompatibilite.Text = "Graphique de &Compatibilité"
        '
        'tsmiPoissonsCompatibilite
        '
        Me.tsmiPoissonsCompatibilite.Image = Global.PrideLio.My.Resources.Resources.poissons
        Me.tsmiPoissonsCompatibilite.Name = "tsmiPoissonsCompatibilite"
        Me.tsmiPoissonsCompatibilite.Size = New System.Drawing.Size(120, 22)
        Me.tsmiPoissonsCompatibilite.Text = "Poissons"
        '
        'tsmiPlantesCompatibilite
        '
        Me.tsmiPlantesCompatibilite.Image = Global.PrideLio.My.Resources.Resources.plantes
        Me.tsmiPlantesCompatibilite.Name = "tsmiPlantesCompatibilite"
        Me.tsmiPlantesCompatibilite.Size = New System.Drawing.Size(120, 22)
        Me.tsmiPlantesCompatibilite.Text = "Plantes"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightBlue
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnAjouter, Me.tsBtnModifier, Me.tsBtnDupliquer, Me.tsBtnSupprimer, Me.tsBtnQuitter, Me.ToolStripSeparator1, Me.tsbtnGraphique})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 345)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(1078, 33)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsBtnAjouter
        '
        Me.tsBtnAjouter.Image = Global.PrideLio.My.Resources.Resources.ajouter
        Me.tsBtnAjouter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnAjouter.Name = "tsBtnAjouter"
        Me.tsBtnAjouter.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnAjouter.Size = New System.Drawing.Size(76, 30)
        Me.tsBtnAjouter.Text = "&Ajouter"
        '
        'tsBtnModifier
        '
        Me.tsBtnModifier.Image = Global.PrideLio.My.Resources.Resources.modifier
        Me.tsBtnModifier.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnModifier.Name = "tsBtnModifier"
        Me.tsBtnModifier.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnModifier.Size = New System.Drawing.Size(82, 30)
        Me.tsBtnModifier.Text = "&Modifier"
        '
        'tsBtnDupliquer
        '
        Me.tsBtnDupliquer.Image = Global.PrideLio.My.Resources.Resources.dupliquer16x16
        Me.tsBtnDupliquer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnDupliquer.Name = "tsBtnDupliquer"
        Me.tsBtnDupliquer.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnDupliquer.Size = New System.Drawing.Size(89, 30)
        Me.tsBtnDupliquer.Text = "&Dupliquer"
        '
        'tsBtnSupprimer
        '
        Me.tsBtnSupprimer.Image = Global.PrideLio.My.Resources.Resources.supprimer
        Me.tsBtnSupprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnSupprimer.Name = "tsBtnSupprimer"
        Me.tsBtnSupprimer.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnSupprimer.Size = New System.Drawing.Size(92, 30)
        Me.tsBtnSupprimer.Text = "&Supprimer"
        '
        'tsBtnQuitter
        '
        Me.tsBtnQuitter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsBtnQuitter.Image = Global.PrideLio.My.Resources.Resources.quitter
        Me.tsBtnQuitter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnQuitter.Name = "tsBtnQuitter"
        Me.tsBtnQuitter.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnQuitter.Size = New System.Drawing.Size(74, 30)
        Me.tsBtnQuitter.Text = "&Quitter"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 33)
        '
        'tsbtnGraphique
        '
        Me.tsbtnGraphique.Image = Global.PrideLio.My.Resources.Resources.GraphiqueRobinet
        Me.tsbtnGraphique.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnGraphique.Name = "tsbtnGraphique"
        Me.tsbtnGraphique.Padding = New System.Windows.Forms.Padding(5)
        Me.tsbtnGraphique.Size = New System.Drawing.Size(92, 30)
        Me.tsbtnGraphique.Text = "&Graphique"
        '
        'PanelBas
        '
        Me.PanelBas.Controls.Add(Me.gbxListeMesures)
        Me.PanelBas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelBas.Location = New System.Drawing.Point(0, 0)
        Me.PanelBas.Name = "PanelBas"
        Me.PanelBas.Size = New System.Drawing.Size(1084, 381)
        Me.PanelBas.TabIndex = 6
        '
        'frmParametresEauConduiteListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(1084, 405)
        Me.Controls.Add(Me.PanelBas)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(834, 441)
        Me.Name = "frmParametresEauConduiteListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Paramètres de l'eau de conduite"
        Me.Controls.SetChildIndex(Me.PanelBas, 0)
        Me.gbxListeMesures.ResumeLayout(False)
        Me.gbxListeMesures.PerformLayout()
        CType(Me.dgvMesures, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.PanelBas.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbxListeMesures As System.Windows.Forms.GroupBox
    Friend WithEvents dgvMesures As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsBtnAjouter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnModifier As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnDupliquer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnSupprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnQuitter As System.Windows.Forms.ToolStripButton
    Friend WithEvents PanelBas As System.Windows.Forms.Panel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiAjouter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiModifier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDupliquer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiGraphiqueCompatibilite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPoissonsCompatibilite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPlantesCompatibilite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents numIdParametreEau As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colUniteGH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colUniteKH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NH3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NO2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NO3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PO4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents O2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CO2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCuivre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colConductivite As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSilicate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colChlore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentaireDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPotassium As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMagnesium As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsbtnGraphique As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
End Class
