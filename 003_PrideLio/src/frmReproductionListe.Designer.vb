<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReproductionListe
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
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources6 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReproductionListe))
        Me.dgvReproduction = New Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup()
        Me.numIdReproduction = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdAqua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.aquarium = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDateDebut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDateFin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdMale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colMale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdFemelle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFemelle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNbVivants = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNbMorts = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.commentaire = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAjouter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiModifier = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiDupliquer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbxListeReproduction = New System.Windows.Forms.GroupBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsBtnAjouter = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnModifier = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDupliquer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnSupprimer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnQuitter = New System.Windows.Forms.ToolStripButton()
        CType(Me.dgvReproduction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.gbxListeReproduction.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvReproduction
        '
        Me.dgvReproduction.AllowUserToAddRows = False
        Me.dgvReproduction.AllowUserToDeleteRows = False
        Me.dgvReproduction.AllowUserToResizeRows = False
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.Lavender
        Me.dgvReproduction.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle26
        Me.dgvReproduction.CollapseIcon = My.Resources.Resources.CollapseIcon
        Me.dgvReproduction.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvReproduction.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numIdReproduction, Me.numIdAqua, Me.aquarium, Me.colDateDebut, Me.colDateFin, Me.numIdMale, Me.colMale, Me.numIdFemelle, Me.colFemelle, Me.colNbVivants, Me.colNbMorts, Me.commentaire, Me.statut})
        Me.dgvReproduction.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvReproduction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvReproduction.ExpandIcon = My.Resources.Resources.ExpandIcon
        Me.dgvReproduction.Location = New System.Drawing.Point(3, 16)
        Me.dgvReproduction.Name = "dgvReproduction"
        Me.dgvReproduction.ReadOnly = True
        Me.dgvReproduction.RowHeadersVisible = False
        Me.dgvReproduction.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvReproduction.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvReproduction.Size = New System.Drawing.Size(953, 436)
        Me.dgvReproduction.TabIndex = 0
        '
        'numIdReproduction
        '
        Me.numIdReproduction.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.numIdReproduction.HeaderText = "numIdReproduction"
        Me.numIdReproduction.Name = "numIdReproduction"
        Me.numIdReproduction.ReadOnly = True
        Me.numIdReproduction.Visible = False
        '
        'numIdAqua
        '
        Me.numIdAqua.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.numIdAqua.HeaderText = "numIdAqua"
        Me.numIdAqua.Name = "numIdAqua"
        Me.numIdAqua.ReadOnly = True
        Me.numIdAqua.Visible = False
        '
        'aquarium
        '
        Me.aquarium.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.aquarium.HeaderText = "Aquarium"
        Me.aquarium.Name = "aquarium"
        Me.aquarium.ReadOnly = True
        Me.aquarium.Width = 76
        '
        'colDateDebut
        '
        Me.colDateDebut.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colDateDebut.HeaderText = "Date début"
        Me.colDateDebut.Name = "colDateDebut"
        Me.colDateDebut.ReadOnly = True
        Me.colDateDebut.Width = 85
        '
        'colDateFin
        '
        Me.colDateFin.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colDateFin.HeaderText = "Date fin"
        Me.colDateFin.Name = "colDateFin"
        Me.colDateFin.ReadOnly = True
        Me.colDateFin.Width = 69
        '
        'numIdMale
        '
        Me.numIdMale.HeaderText = "numIdMale"
        Me.numIdMale.Name = "numIdMale"
        Me.numIdMale.ReadOnly = True
        Me.numIdMale.Visible = False
        '
        'colMale
        '
        Me.colMale.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colMale.HeaderText = "Mâle"
        Me.colMale.Name = "colMale"
        Me.colMale.ReadOnly = True
        Me.colMale.Width = 55
        '
        'numIdFemelle
        '
        Me.numIdFemelle.HeaderText = "numIdFemelle"
        Me.numIdFemelle.Name = "numIdFemelle"
        Me.numIdFemelle.ReadOnly = True
        Me.numIdFemelle.Visible = False
        '
        'colFemelle
        '
        Me.colFemelle.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colFemelle.HeaderText = "Femelle"
        Me.colFemelle.Name = "colFemelle"
        Me.colFemelle.ReadOnly = True
        Me.colFemelle.Width = 68
        '
        'colNbVivants
        '
        Me.colNbVivants.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.colNbVivants.HeaderText = "Vivants"
        Me.colNbVivants.Name = "colNbVivants"
        Me.colNbVivants.ReadOnly = True
        Me.colNbVivants.Width = 67
        '
        'colNbMorts
        '
        Me.colNbMorts.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.colNbMorts.HeaderText = "Morts"
        Me.colNbMorts.Name = "colNbMorts"
        Me.colNbMorts.ReadOnly = True
        Me.colNbMorts.Width = 58
        '
        'commentaire
        '
        Me.commentaire.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.commentaire.HeaderText = "Commentaires"
        Me.commentaire.Name = "commentaire"
        Me.commentaire.ReadOnly = True
        '
        'statut
        '
        Me.statut.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.statut.HeaderText = "statut"
        Me.statut.Name = "statut"
        Me.statut.ReadOnly = True
        Me.statut.Visible = False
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
        'gbxListeReproduction
        '
        Me.gbxListeReproduction.Controls.Add(Me.dgvReproduction)
        Me.gbxListeReproduction.Controls.Add(Me.ToolStrip1)
        Me.gbxListeReproduction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxListeReproduction.Location = New System.Drawing.Point(0, 0)
        Me.gbxListeReproduction.Name = "gbxListeReproduction"
        Me.gbxListeReproduction.Size = New System.Drawing.Size(959, 488)
        Me.gbxListeReproduction.TabIndex = 0
        Me.gbxListeReproduction.TabStop = False
        Me.gbxListeReproduction.Text = "Listes des reproductions"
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
        'frmReproductionListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources6.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(959, 512)
        Me.Controls.Add(Me.gbxListeReproduction)
        Me.HelpButton = True
        Me.Icon = CType(resources6.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReproductionListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste des reproductions"
        Me.Controls.SetChildIndex(Me.gbxListeReproduction, 0)
        CType(Me.dgvReproduction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.gbxListeReproduction.ResumeLayout(False)
        Me.gbxListeReproduction.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvReproduction As Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup
    Friend WithEvents gbxListeReproduction As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsBtnAjouter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnModifier As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnDupliquer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnSupprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnQuitter As System.Windows.Forms.ToolStripButton
    Friend WithEvents numIdReproduction As DataGridViewTextBoxColumn
    Friend WithEvents numIdAqua As DataGridViewTextBoxColumn
    Friend WithEvents aquarium As DataGridViewTextBoxColumn
    Friend WithEvents colDateDebut As DataGridViewTextBoxColumn
    Friend WithEvents colDateFin As DataGridViewTextBoxColumn
    Friend WithEvents numIdMale As DataGridViewTextBoxColumn
    Friend WithEvents colMale As DataGridViewTextBoxColumn
    Friend WithEvents numIdFemelle As DataGridViewTextBoxColumn
    Friend WithEvents colFemelle As DataGridViewTextBoxColumn
    Friend WithEvents colNbVivants As DataGridViewTextBoxColumn
    Friend WithEvents colNbMorts As DataGridViewTextBoxColumn
    Friend WithEvents commentaire As DataGridViewTextBoxColumn
    Friend WithEvents statut As DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents tsmiAjouter As ToolStripMenuItem
    Friend WithEvents tsmiModifier As ToolStripMenuItem
    Friend WithEvents tsmiDupliquer As ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As ToolStripMenuItem
End Class
