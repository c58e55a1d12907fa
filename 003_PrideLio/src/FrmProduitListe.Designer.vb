Imports PrideLio.Presentation

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProduitListe
    Inherits FormBase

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProduitListe))
        Me.gbxListeProduit = New System.Windows.Forms.GroupBox()
        Me.dgvProduit = New Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup()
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
        Me.numIdProduit = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DateUtilisation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotePersoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentaireDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbxListeProduit.SuspendLayout()
        CType(Me.dgvProduit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxListeProduit
        '
        Me.gbxListeProduit.Controls.Add(Me.dgvProduit)
        Me.gbxListeProduit.Controls.Add(Me.ToolStrip1)
        Me.gbxListeProduit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxListeProduit.Location = New System.Drawing.Point(0, 0)
        Me.gbxListeProduit.Name = "gbxListeProduit"
        Me.gbxListeProduit.Size = New System.Drawing.Size(959, 488)
        Me.gbxListeProduit.TabIndex = 0
        Me.gbxListeProduit.TabStop = False
        Me.gbxListeProduit.Text = "Listes des produits"
        '
        'dgvProduit
        '
        Me.dgvProduit.AllowUserToAddRows = False
        Me.dgvProduit.AllowUserToDeleteRows = False
        Me.dgvProduit.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.dgvProduit.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvProduit.CollapseIcon = My.Resources.Resources.CollapseIcon
        Me.dgvProduit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvProduit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numIdProduit, Me.colEtat, Me.colEtatString, Me.nom, Me.NumIdAquaDataGridViewTextBoxColumn, Me.NomDataGridViewTextBoxColumn, Me.NumIdMagDataGridViewTextBoxColumn, Me.nomMag, Me.NumIdMarqueDataGridViewTextBoxColumn, Me.nomMarque, Me.TypeDataGridViewTextBoxColumn, Me.DateUtilisation, Me.Prix, Me.NotePersoDataGridViewTextBoxColumn, Me.CommentaireDataGridViewTextBoxColumn})
        Me.dgvProduit.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvProduit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvProduit.ExpandIcon = My.Resources.Resources.ExpandIcon
        Me.dgvProduit.Location = New System.Drawing.Point(3, 16)
        Me.dgvProduit.Name = "dgvProduit"
        Me.dgvProduit.ReadOnly = True
        Me.dgvProduit.RowHeadersVisible = False
        Me.dgvProduit.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvProduit.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvProduit.Size = New System.Drawing.Size(953, 436)
        Me.dgvProduit.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAjouter, Me.tsmiModifier, Me.tsmiDupliquer, Me.tsmiSupprimer})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(130, 92)
        '
        'tsmiAjouter
        '
        Me.tsmiAjouter.Image = My.Resources.Resources.ajouter
        Me.tsmiAjouter.Name = "tsmiAjouter"
        Me.tsmiAjouter.Size = New System.Drawing.Size(129, 22)
        Me.tsmiAjouter.Text = "&Ajouter"
        '
        'tsmiModifier
        '
        Me.tsmiModifier.Image = My.Resources.Resources.modifier
        Me.tsmiModifier.Name = "tsmiModifier"
        Me.tsmiModifier.Size = New System.Drawing.Size(129, 22)
        Me.tsmiModifier.Text = "&Modifier"
        '
        'tsmiDupliquer
        '
        Me.tsmiDupliquer.Image = My.Resources.Resources.dupliquer16x16
        Me.tsmiDupliquer.Name = "tsmiDupliquer"
        Me.tsmiDupliquer.Size = New System.Drawing.Size(129, 22)
        Me.tsmiDupliquer.Text = "&Dupliquer"
        '
        'tsmiSupprimer
        '
        Me.tsmiSupprimer.Image = My.Resources.Resources.supprimer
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
        'numIdProduit
        '
        Me.numIdProduit.HeaderText = "numIdProduit"
        Me.numIdProduit.Name = "numIdProduit"
        Me.numIdProduit.ReadOnly = True
        Me.numIdProduit.Visible = False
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
        Me.NumIdAquaDataGridViewTextBoxColumn.Width = 86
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
        Me.NumIdMagDataGridViewTextBoxColumn.Width = 82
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
        Me.NumIdMarqueDataGridViewTextBoxColumn.Width = 97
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
        'DateUtilisation
        '
        Me.DateUtilisation.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DateUtilisation.HeaderText = "Date d'utilisation"
        Me.DateUtilisation.Name = "DateUtilisation"
        Me.DateUtilisation.ReadOnly = True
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
        'FrmProduitListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(959, 512)
        Me.Controls.Add(Me.gbxListeProduit)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmProduitListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste des produits"
        Me.Controls.SetChildIndex(Me.gbxListeProduit, 0)
        Me.gbxListeProduit.ResumeLayout(False)
        Me.gbxListeProduit.PerformLayout()
        CType(Me.dgvProduit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbxListeProduit As Windows.Forms.GroupBox
    Friend WithEvents dgvProduit As Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup
    Friend WithEvents ToolStrip1 As Windows.Forms.ToolStrip
    Friend WithEvents tsBtnAjouter As Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnModifier As Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnDupliquer As Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnSupprimer As Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnQuitter As Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip1 As Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiAjouter As Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiModifier As Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDupliquer As Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As Windows.Forms.ToolStripMenuItem
    Friend WithEvents numIdProduit As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEtat As Windows.Forms.DataGridViewImageColumn
    Friend WithEvents colEtatString As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nom As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumIdAquaDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumIdMagDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomMag As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumIdMarqueDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomMarque As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateUtilisation As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prix As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotePersoDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentaireDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
End Class
