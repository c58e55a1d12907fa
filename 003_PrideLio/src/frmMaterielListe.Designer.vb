<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaterielListe
    Inherits Presentation.FormBase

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
    'Peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaterielListe))
        Me.gbxListeMateriel = New System.Windows.Forms.GroupBox()
        Me.dgvMateriel = New Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup()
        Me.numIdMat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEtat = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colEtatString = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumIdAquaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumIdMagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomMag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumIdMarqueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomMarque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateAcquisition = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotePersoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentaireDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAjouter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiModifier = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiDupliquer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsBtnAjouter = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnModifier = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDupliquer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnSupprimer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnQuitter = New System.Windows.Forms.ToolStripButton()
        Me.gbxListeMateriel.SuspendLayout()
        CType(Me.dgvMateriel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxListeMateriel
        '
        Me.gbxListeMateriel.Controls.Add(Me.dgvMateriel)
        Me.gbxListeMateriel.Controls.Add(Me.ToolStrip1)
        Me.gbxListeMateriel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxListeMateriel.Location = New System.Drawing.Point(0, 0)
        Me.gbxListeMateriel.Name = "gbxListeMateriel"
        Me.gbxListeMateriel.Size = New System.Drawing.Size(959, 488)
        Me.gbxListeMateriel.TabIndex = 0
        Me.gbxListeMateriel.TabStop = False
        Me.gbxListeMateriel.Text = "Listes du matériel"
        '
        'dgvMateriel
        '
        Me.dgvMateriel.AllowUserToAddRows = False
        Me.dgvMateriel.AllowUserToDeleteRows = False
        Me.dgvMateriel.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.dgvMateriel.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMateriel.CollapseIcon = Global.PrideLio.My.Resources.Resources.CollapseIcon
        Me.dgvMateriel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMateriel.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numIdMat, Me.colEtat, Me.colEtatString, Me.nom, Me.NumIdAquaDataGridViewTextBoxColumn, Me.NomDataGridViewTextBoxColumn, Me.NumIdMagDataGridViewTextBoxColumn, Me.nomMag, Me.NumIdMarqueDataGridViewTextBoxColumn, Me.nomMarque, Me.TypeDataGridViewTextBoxColumn, Me.DateAcquisition, Me.Prix, Me.NotePersoDataGridViewTextBoxColumn, Me.CommentaireDataGridViewTextBoxColumn})
        Me.dgvMateriel.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvMateriel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMateriel.ExpandIcon = Global.PrideLio.My.Resources.Resources.ExpandIcon
        Me.dgvMateriel.Location = New System.Drawing.Point(3, 16)
        Me.dgvMateriel.Name = "dgvMateriel"
        Me.dgvMateriel.ReadOnly = True
        Me.dgvMateriel.RowHeadersVisible = False
        Me.dgvMateriel.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvMateriel.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMateriel.Size = New System.Drawing.Size(953, 436)
        Me.dgvMateriel.TabIndex = 0
        '
        'numIdMat
        '
        Me.numIdMat.HeaderText = "numIdMat"
        Me.numIdMat.Name = "numIdMat"
        Me.numIdMat.ReadOnly = True
        Me.numIdMat.Visible = False
        '
        'colEtat
        '
        Me.colEtat.HeaderText = ""
        Me.colEtat.Name = "colEtat"
        Me.colEtat.ReadOnly = True
        Me.colEtat.Width = 22
        '
        'colEtatString
        '
        Me.colEtatString.HeaderText = "Etat"
        Me.colEtatString.Name = "colEtatString"
        Me.colEtatString.ReadOnly = True
        Me.colEtatString.Visible = False
        '
        'nom
        '
        Me.nom.HeaderText = "Nom"
        Me.nom.Name = "nom"
        Me.nom.ReadOnly = True
        '
        'NumIdAquaDataGridViewTextBoxColumn
        '
        Me.NumIdAquaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.NumIdAquaDataGridViewTextBoxColumn.HeaderText = "numIdAqua"
        Me.NumIdAquaDataGridViewTextBoxColumn.Name = "NumIdAquaDataGridViewTextBoxColumn"
        Me.NumIdAquaDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumIdAquaDataGridViewTextBoxColumn.Visible = False
        '
        'NomDataGridViewTextBoxColumn
        '
        Me.NomDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.NomDataGridViewTextBoxColumn.HeaderText = "Aquarium"
        Me.NomDataGridViewTextBoxColumn.Name = "NomDataGridViewTextBoxColumn"
        Me.NomDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomDataGridViewTextBoxColumn.Width = 76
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
        'NumIdMarqueDataGridViewTextBoxColumn
        '
        Me.NumIdMarqueDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.NumIdMarqueDataGridViewTextBoxColumn.HeaderText = "numIdMarque"
        Me.NumIdMarqueDataGridViewTextBoxColumn.Name = "NumIdMarqueDataGridViewTextBoxColumn"
        Me.NumIdMarqueDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumIdMarqueDataGridViewTextBoxColumn.Visible = False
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
        'DateAcquisition
        '
        Me.DateAcquisition.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DateAcquisition.HeaderText = "Date d'acquisition"
        Me.DateAcquisition.Name = "DateAcquisition"
        Me.DateAcquisition.ReadOnly = True
        Me.DateAcquisition.Width = 106
        '
        'Prix
        '
        Me.Prix.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Prix.HeaderText = "Prix"
        Me.Prix.Name = "Prix"
        Me.Prix.ReadOnly = True
        Me.Prix.Width = 49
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
        Me.CommentaireDataGridViewTextBoxColumn.Name = "CommentaireDataGridViewTextBoxColumn"
        Me.CommentaireDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAjouter, Me.tsmiModifier, Me.tsmiDupliquer, Me.tsmiSupprimer})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(130, 92)
        '
        'tsmiAjouter
        '
        Me.tsmiAjouter.Image = Global.PrideLio.My.Resources.Resources.ajouter
        Me.tsmiAjouter.Name = "tsmiAjouter"
        Me.tsmiAjouter.Size = New System.Drawing.Size(129, 22)
        Me.tsmiAjouter.Text = "&Ajouter"
        '
        'tsmiModifier
        '
        Me.tsmiModifier.Image = Global.PrideLio.My.Resources.Resources.modifier
        Me.tsmiModifier.Name = "tsmiModifier"
        Me.tsmiModifier.Size = New System.Drawing.Size(129, 22)
        Me.tsmiModifier.Text = "&Modifier"
        '
        'tsmiDupliquer
        '
        Me.tsmiDupliquer.Image = Global.PrideLio.My.Resources.Resources.dupliquer16x16
        Me.tsmiDupliquer.Name = "tsmiDupliquer"
        Me.tsmiDupliquer.Size = New System.Drawing.Size(129, 22)
        Me.tsmiDupliquer.Text = "&Dupliquer"
        '
        'tsmiSupprimer
        '
        Me.tsmiSupprimer.Image = Global.PrideLio.My.Resources.Resources.supprimer
        Me.tsmiSupprimer.Name = "tsmiSupprimer"
        Me.tsmiSupprimer.Size = New System.Drawing.Size(129, 22)
        Me.tsmiSupprimer.Text = "&Supprimer"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightBlue
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnAjouter, Me.tsBtnModifier, Me.tsBtnDupliquer, Me.tsBtnSupprimer, Me.tsBtnQuitter})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 452)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(953, 33)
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
        'frmMaterielListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(959, 512)
        Me.Controls.Add(Me.gbxListeMateriel)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMaterielListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste du matériel"
        Me.Controls.SetChildIndex(Me.gbxListeMateriel, 0)
        Me.gbxListeMateriel.ResumeLayout(False)
        Me.gbxListeMateriel.PerformLayout()
        CType(Me.dgvMateriel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gbxListeMateriel As GroupBox
    Friend WithEvents dgvMateriel As Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsBtnAjouter As ToolStripButton
    Friend WithEvents tsBtnModifier As ToolStripButton
    Friend WithEvents tsBtnDupliquer As ToolStripButton
    Friend WithEvents tsBtnSupprimer As ToolStripButton
    Friend WithEvents tsBtnQuitter As ToolStripButton
    Friend WithEvents numIdMat As DataGridViewTextBoxColumn
    Friend WithEvents colEtat As DataGridViewImageColumn
    Friend WithEvents colEtatString As DataGridViewTextBoxColumn
    Friend WithEvents nom As DataGridViewTextBoxColumn
    Friend WithEvents NumIdAquaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NomDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NumIdMagDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents nomMag As DataGridViewTextBoxColumn
    Friend WithEvents NumIdMarqueDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents nomMarque As DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DateAcquisition As DataGridViewTextBoxColumn
    Friend WithEvents Prix As DataGridViewTextBoxColumn
    Friend WithEvents NotePersoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CommentaireDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents tsmiAjouter As ToolStripMenuItem
    Friend WithEvents tsmiModifier As ToolStripMenuItem
    Friend WithEvents tsmiDupliquer As ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As ToolStripMenuItem
End Class
