Imports PrideLio.Presentation

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAquaListe
    Inherits FormBase

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAquaListe))
        Me.dgvAqua = New System.Windows.Forms.DataGridView
        Me.NumIdAquaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nomAqua = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumIdMagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nomMag = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumIdMarque = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nomMarque = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colForme = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LongueurDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LargeurDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HauteurDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VolumeCalcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VolumeCalcBrutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VolumeCalcReelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateMiseEnEauDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NotePersoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentaireDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAjouter = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiModifier = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiDupliquer = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmiFavoris = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmiSelectionner = New System.Windows.Forms.ToolStripMenuItem
        Me.gbxListeAquarium = New System.Windows.Forms.GroupBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsBtnAjouter = New System.Windows.Forms.ToolStripButton
        Me.tsBtnModifier = New System.Windows.Forms.ToolStripButton
        Me.tsBtnDupliquer = New System.Windows.Forms.ToolStripButton
        Me.tsBtnSupprimer = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsBtnFavoris = New System.Windows.Forms.ToolStripButton
        Me.tsBtnQuitter = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsBtnSelectionner = New System.Windows.Forms.ToolStripButton
        CType(Me.dgvAqua, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.gbxListeAquarium.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvAqua
        '
        Me.dgvAqua.AllowUserToAddRows = False
        Me.dgvAqua.AllowUserToDeleteRows = False
        Me.dgvAqua.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.dgvAqua.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvAqua.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAqua.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumIdAquaDataGridViewTextBoxColumn, Me.nomAqua, Me.NumIdMagDataGridViewTextBoxColumn, Me.nomMag, Me.NumIdMarque, Me.nomMarque, Me.TypeDataGridViewTextBoxColumn, Me.colForme, Me.LongueurDataGridViewTextBoxColumn, Me.LargeurDataGridViewTextBoxColumn, Me.HauteurDataGridViewTextBoxColumn, Me.VolumeCalcDataGridViewTextBoxColumn, Me.VolumeCalcBrutDataGridViewTextBoxColumn, Me.VolumeCalcReelDataGridViewTextBoxColumn, Me.DateMiseEnEauDataGridViewTextBoxColumn, Me.PrixDataGridViewTextBoxColumn, Me.NotePersoDataGridViewTextBoxColumn, Me.CommentaireDataGridViewTextBoxColumn})
        Me.dgvAqua.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvAqua.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvAqua.Location = New System.Drawing.Point(3, 16)
        Me.dgvAqua.MultiSelect = False
        Me.dgvAqua.Name = "dgvAqua"
        Me.dgvAqua.ReadOnly = True
        Me.dgvAqua.RowHeadersVisible = False
        Me.dgvAqua.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvAqua.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAqua.Size = New System.Drawing.Size(953, 436)
        Me.dgvAqua.TabIndex = 0
        '
        'NumIdAquaDataGridViewTextBoxColumn
        '
        Me.NumIdAquaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.NumIdAquaDataGridViewTextBoxColumn.HeaderText = "numIdAqua"
        Me.NumIdAquaDataGridViewTextBoxColumn.Name = "NumIdAquaDataGridViewTextBoxColumn"
        Me.NumIdAquaDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumIdAquaDataGridViewTextBoxColumn.Visible = False
        '
        'nomAqua
        '
        Me.nomAqua.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.nomAqua.HeaderText = "Aquarium"
        Me.nomAqua.Name = "nomAqua"
        Me.nomAqua.ReadOnly = True
        Me.nomAqua.Width = 76
        '
        'NumIdMagDataGridViewTextBoxColumn
        '
        Me.NumIdMagDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.NumIdMagDataGridViewTextBoxColumn.HeaderText = "numIdMag"
        Me.NumIdMagDataGridViewTextBoxColumn.Name = "NumIdMagDataGridViewTextBoxColumn"
        Me.NumIdMagDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumIdMagDataGridViewTextBoxColumn.Visible = False
        '
        'nomMag
        '
        Me.nomMag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.nomMag.HeaderText = "Magasin"
        Me.nomMag.Name = "nomMag"
        Me.nomMag.ReadOnly = True
        Me.nomMag.Width = 72
        '
        'NumIdMarque
        '
        Me.NumIdMarque.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.NumIdMarque.HeaderText = "numIdMarque"
        Me.NumIdMarque.Name = "NumIdMarque"
        Me.NumIdMarque.ReadOnly = True
        Me.NumIdMarque.Visible = False
        '
        'nomMarque
        '
        Me.nomMarque.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.nomMarque.HeaderText = "Marque"
        Me.nomMarque.Name = "nomMarque"
        Me.nomMarque.ReadOnly = True
        Me.nomMarque.Width = 68
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TypeDataGridViewTextBoxColumn.Width = 56
        '
        'colForme
        '
        Me.colForme.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colForme.HeaderText = "Forme"
        Me.colForme.Name = "colForme"
        Me.colForme.ReadOnly = True
        Me.colForme.Width = 61
        '
        'LongueurDataGridViewTextBoxColumn
        '
        Me.LongueurDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.LongueurDataGridViewTextBoxColumn.HeaderText = "Longueur"
        Me.LongueurDataGridViewTextBoxColumn.Name = "LongueurDataGridViewTextBoxColumn"
        Me.LongueurDataGridViewTextBoxColumn.ReadOnly = True
        Me.LongueurDataGridViewTextBoxColumn.Width = 77
        '
        'LargeurDataGridViewTextBoxColumn
        '
        Me.LargeurDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.LargeurDataGridViewTextBoxColumn.HeaderText = "Largeur"
        Me.LargeurDataGridViewTextBoxColumn.Name = "LargeurDataGridViewTextBoxColumn"
        Me.LargeurDataGridViewTextBoxColumn.ReadOnly = True
        Me.LargeurDataGridViewTextBoxColumn.Width = 68
        '
        'HauteurDataGridViewTextBoxColumn
        '
        Me.HauteurDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.HauteurDataGridViewTextBoxColumn.HeaderText = "Hauteur"
        Me.HauteurDataGridViewTextBoxColumn.Name = "HauteurDataGridViewTextBoxColumn"
        Me.HauteurDataGridViewTextBoxColumn.ReadOnly = True
        Me.HauteurDataGridViewTextBoxColumn.Width = 70
        '
        'VolumeCalcDataGridViewTextBoxColumn
        '
        Me.VolumeCalcDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.VolumeCalcDataGridViewTextBoxColumn.HeaderText = "Volume Calculé"
        Me.VolumeCalcDataGridViewTextBoxColumn.Name = "VolumeCalcDataGridViewTextBoxColumn"
        Me.VolumeCalcDataGridViewTextBoxColumn.ReadOnly = True
        Me.VolumeCalcDataGridViewTextBoxColumn.Width = 96
        '
        'VolumeCalcBrutDataGridViewTextBoxColumn
        '
        Me.VolumeCalcBrutDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.VolumeCalcBrutDataGridViewTextBoxColumn.HeaderText = "Volume Brut"
        Me.VolumeCalcBrutDataGridViewTextBoxColumn.Name = "VolumeCalcBrutDataGridViewTextBoxColumn"
        Me.VolumeCalcBrutDataGridViewTextBoxColumn.ReadOnly = True
        Me.VolumeCalcBrutDataGridViewTextBoxColumn.Width = 82
        '
        'VolumeCalcReelDataGridViewTextBoxColumn
        '
        Me.VolumeCalcReelDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.VolumeCalcReelDataGridViewTextBoxColumn.HeaderText = "Volume Réel"
        Me.VolumeCalcReelDataGridViewTextBoxColumn.Name = "VolumeCalcReelDataGridViewTextBoxColumn"
        Me.VolumeCalcReelDataGridViewTextBoxColumn.ReadOnly = True
        Me.VolumeCalcReelDataGridViewTextBoxColumn.Width = 85
        '
        'DateMiseEnEauDataGridViewTextBoxColumn
        '
        Me.DateMiseEnEauDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DateMiseEnEauDataGridViewTextBoxColumn.HeaderText = "Date de mise en eau"
        Me.DateMiseEnEauDataGridViewTextBoxColumn.Name = "DateMiseEnEauDataGridViewTextBoxColumn"
        Me.DateMiseEnEauDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateMiseEnEauDataGridViewTextBoxColumn.Width = 89
        '
        'PrixDataGridViewTextBoxColumn
        '
        Me.PrixDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.PrixDataGridViewTextBoxColumn.HeaderText = "Prix"
        Me.PrixDataGridViewTextBoxColumn.Name = "PrixDataGridViewTextBoxColumn"
        Me.PrixDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrixDataGridViewTextBoxColumn.Width = 49
        '
        'NotePersoDataGridViewTextBoxColumn
        '
        Me.NotePersoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.NotePersoDataGridViewTextBoxColumn.HeaderText = "Note personnelle"
        Me.NotePersoDataGridViewTextBoxColumn.Name = "NotePersoDataGridViewTextBoxColumn"
        Me.NotePersoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NotePersoDataGridViewTextBoxColumn.Width = 103
        '
        'CommentaireDataGridViewTextBoxColumn
        '
        Me.CommentaireDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CommentaireDataGridViewTextBoxColumn.HeaderText = "Commentaires"
        Me.CommentaireDataGridViewTextBoxColumn.MinimumWidth = 30
        Me.CommentaireDataGridViewTextBoxColumn.Name = "CommentaireDataGridViewTextBoxColumn"
        Me.CommentaireDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAjouter, Me.tsmiModifier, Me.tsmiDupliquer, Me.tsmiSupprimer, Me.ToolStripSeparator4, Me.tsmiFavoris, Me.ToolStripSeparator3, Me.tsmiSelectionner})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(140, 148)
        '
        'tsmiAjouter
        '
        Me.tsmiAjouter.Image = Global.PrideLio.My.Resources.Resources.ajouter
        Me.tsmiAjouter.Name = "tsmiAjouter"
        Me.tsmiAjouter.Size = New System.Drawing.Size(139, 22)
        Me.tsmiAjouter.Text = "&Ajouter"
        '
        'tsmiModifier
        '
        Me.tsmiModifier.Image = Global.PrideLio.My.Resources.Resources.modifier
        Me.tsmiModifier.Name = "tsmiModifier"
        Me.tsmiModifier.Size = New System.Drawing.Size(139, 22)
        Me.tsmiModifier.Text = "&Modifier"
        '
        'tsmiDupliquer
        '
        Me.tsmiDupliquer.Image = Global.PrideLio.My.Resources.Resources.dupliquer16x16
        Me.tsmiDupliquer.Name = "tsmiDupliquer"
        Me.tsmiDupliquer.Size = New System.Drawing.Size(139, 22)
        Me.tsmiDupliquer.Text = "&Dupliquer"
        '
        'tsmiSupprimer
        '
        Me.tsmiSupprimer.Image = Global.PrideLio.My.Resources.Resources.supprimer
        Me.tsmiSupprimer.Name = "tsmiSupprimer"
        Me.tsmiSupprimer.Size = New System.Drawing.Size(139, 22)
        Me.tsmiSupprimer.Text = "&Supprimer"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(136, 6)
        '
        'tsmiFavoris
        '
        Me.tsmiFavoris.Image = Global.PrideLio.My.Resources.Resources.favoris
        Me.tsmiFavoris.Name = "tsmiFavoris"
        Me.tsmiFavoris.Size = New System.Drawing.Size(139, 22)
        Me.tsmiFavoris.Text = "&Favoris"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(136, 6)
        '
        'tsmiSelectionner
        '
        Me.tsmiSelectionner.Image = Global.PrideLio.My.Resources.Resources.kuser128
        Me.tsmiSelectionner.Name = "tsmiSelectionner"
        Me.tsmiSelectionner.Size = New System.Drawing.Size(139, 22)
        Me.tsmiSelectionner.Text = "&Sélectionner"
        '
        'gbxListeAquarium
        '
        Me.gbxListeAquarium.Controls.Add(Me.dgvAqua)
        Me.gbxListeAquarium.Controls.Add(Me.ToolStrip1)
        Me.gbxListeAquarium.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxListeAquarium.Location = New System.Drawing.Point(0, 0)
        Me.gbxListeAquarium.Name = "gbxListeAquarium"
        Me.gbxListeAquarium.Size = New System.Drawing.Size(959, 488)
        Me.gbxListeAquarium.TabIndex = 0
        Me.gbxListeAquarium.TabStop = False
        Me.gbxListeAquarium.Text = "Listes des aquariums"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightBlue
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnAjouter, Me.tsBtnModifier, Me.tsBtnDupliquer, Me.tsBtnSupprimer, Me.ToolStripSeparator1, Me.tsBtnFavoris, Me.tsBtnQuitter, Me.ToolStripSeparator2, Me.tsBtnSelectionner})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 452)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(953, 33)
        Me.ToolStrip1.TabIndex = 2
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 33)
        Me.ToolStripSeparator1.Visible = False
        '
        'tsBtnFavoris
        '
        Me.tsBtnFavoris.Image = Global.PrideLio.My.Resources.Resources.favoris
        Me.tsBtnFavoris.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnFavoris.Name = "tsBtnFavoris"
        Me.tsBtnFavoris.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnFavoris.Size = New System.Drawing.Size(74, 30)
        Me.tsBtnFavoris.Text = "&Favoris"
        Me.tsBtnFavoris.Visible = False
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 33)
        Me.ToolStripSeparator2.Visible = False
        '
        'tsBtnSelectionner
        '
        Me.tsBtnSelectionner.Image = Global.PrideLio.My.Resources.Resources.kuser128
        Me.tsBtnSelectionner.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnSelectionner.Name = "tsBtnSelectionner"
        Me.tsBtnSelectionner.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnSelectionner.Size = New System.Drawing.Size(102, 30)
        Me.tsBtnSelectionner.Text = "&Sélectionner"
        Me.tsBtnSelectionner.Visible = False
        '
        'frmAquaListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(959, 512)
        Me.Controls.Add(Me.gbxListeAquarium)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAquaListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste des aquariums"
        Me.Controls.SetChildIndex(Me.gbxListeAquarium, 0)
        CType(Me.dgvAqua, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.gbxListeAquarium.ResumeLayout(False)
        Me.gbxListeAquarium.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvAqua As System.Windows.Forms.DataGridView
    Friend WithEvents gbxListeAquarium As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsBtnAjouter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnModifier As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnDupliquer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnSupprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsBtnFavoris As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnQuitter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsBtnSelectionner As System.Windows.Forms.ToolStripButton
    Friend WithEvents NumIdAquaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomAqua As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumIdMagDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomMag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumIdMarque As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomMarque As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colForme As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LongueurDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LargeurDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HauteurDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolumeCalcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolumeCalcBrutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolumeCalcReelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateMiseEnEauDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrixDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotePersoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentaireDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiAjouter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiModifier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDupliquer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiFavoris As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiSelectionner As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
End Class
