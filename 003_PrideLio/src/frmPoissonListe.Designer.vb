<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPoissonListe
    Inherits Presentation.FormBase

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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPoissonListe))
        Me.dgvPoisson = New Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup()
        Me.numIdPoisson = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEtat = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colEtatString = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdMag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.magasin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdAqua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.aquarium = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomSci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sexe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.taille = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dateAchat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCauseDeces = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDatDeces = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.commentaire = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAjouter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiModifier = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiDupliquer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiTransferer = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbxListePoisson = New System.Windows.Forms.GroupBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsBtnAjouter = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnModifier = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDupliquer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnSupprimer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnQuitter = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnTransfert = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.radMorts = New System.Windows.Forms.RadioButton()
        Me.radVivant = New System.Windows.Forms.RadioButton()
        Me.radTous = New System.Windows.Forms.RadioButton()
        CType(Me.dgvPoisson, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.gbxListePoisson.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvPoisson
        '
        Me.dgvPoisson.AllowUserToAddRows = False
        Me.dgvPoisson.AllowUserToDeleteRows = False
        Me.dgvPoisson.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.dgvPoisson.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvPoisson.CollapseIcon = My.Resources.CollapseIcon
        Me.dgvPoisson.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPoisson.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numIdPoisson, Me.colEtat, Me.colEtatString, Me.numIdMag, Me.magasin, Me.numIdAqua, Me.aquarium, Me.nom, Me.nomSci, Me.sexe, Me.taille, Me.prix, Me.age, Me.dateAchat, Me.colCauseDeces, Me.colDatDeces, Me.commentaire, Me.statut})
        Me.dgvPoisson.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvPoisson.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPoisson.ExpandIcon = My.Resources.ExpandIcon
        Me.dgvPoisson.Location = New System.Drawing.Point(3, 16)
        Me.dgvPoisson.Name = "dgvPoisson"
        Me.dgvPoisson.ReadOnly = True
        Me.dgvPoisson.RowHeadersVisible = False
        Me.dgvPoisson.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvPoisson.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPoisson.Size = New System.Drawing.Size(953, 435)
        Me.dgvPoisson.TabIndex = 0
        '
        'numIdPoisson
        '
        Me.numIdPoisson.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.numIdPoisson.HeaderText = "numIdPoisson"
        Me.numIdPoisson.Name = "numIdPoisson"
        Me.numIdPoisson.ReadOnly = True
        Me.numIdPoisson.Visible = False
        '
        'colEtat
        '
        Me.colEtat.HeaderText = ""
        Me.colEtat.Name = "colEtat"
        Me.colEtat.ReadOnly = True
        Me.colEtat.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colEtat.Width = 22
        '
        'colEtatString
        '
        Me.colEtatString.HeaderText = "Etat"
        Me.colEtatString.Name = "colEtatString"
        Me.colEtatString.ReadOnly = True
        Me.colEtatString.Visible = False
        '
        'numIdMag
        '
        Me.numIdMag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.numIdMag.HeaderText = "numIdMag"
        Me.numIdMag.Name = "numIdMag"
        Me.numIdMag.ReadOnly = True
        Me.numIdMag.Visible = False
        '
        'magasin
        '
        Me.magasin.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.magasin.HeaderText = "Magasin"
        Me.magasin.Name = "magasin"
        Me.magasin.ReadOnly = True
        Me.magasin.Width = 72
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
        Me.aquarium.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.aquarium.HeaderText = "Aquarium"
        Me.aquarium.Name = "aquarium"
        Me.aquarium.ReadOnly = True
        Me.aquarium.Width = 76
        '
        'nom
        '
        Me.nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.nom.HeaderText = "Nom"
        Me.nom.Name = "nom"
        Me.nom.ReadOnly = True
        Me.nom.Width = 54
        '
        'nomSci
        '
        Me.nomSci.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.nomSci.HeaderText = "Nom Scientifique"
        Me.nomSci.Name = "nomSci"
        Me.nomSci.ReadOnly = True
        Me.nomSci.Width = 103
        '
        'sexe
        '
        Me.sexe.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.sexe.HeaderText = "Sexe"
        Me.sexe.Name = "sexe"
        Me.sexe.ReadOnly = True
        Me.sexe.Width = 56
        '
        'taille
        '
        Me.taille.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.taille.HeaderText = "Taille"
        Me.taille.Name = "taille"
        Me.taille.ReadOnly = True
        Me.taille.Width = 57
        '
        'prix
        '
        Me.prix.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.prix.HeaderText = "Prix"
        Me.prix.Name = "prix"
        Me.prix.ReadOnly = True
        Me.prix.Width = 49
        '
        'age
        '
        Me.age.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.age.HeaderText = "Age"
        Me.age.Name = "age"
        Me.age.ReadOnly = True
        Me.age.Width = 51
        '
        'dateAchat
        '
        Me.dateAchat.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.dateAchat.HeaderText = "Date d'achat"
        Me.dateAchat.MinimumWidth = 75
        Me.dateAchat.Name = "dateAchat"
        Me.dateAchat.ReadOnly = True
        Me.dateAchat.Width = 75
        '
        'colCauseDeces
        '
        Me.colCauseDeces.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colCauseDeces.DefaultCellStyle = DataGridViewCellStyle2
        Me.colCauseDeces.HeaderText = "Décès/retrait"
        Me.colCauseDeces.MinimumWidth = 94
        Me.colCauseDeces.Name = "colCauseDeces"
        Me.colCauseDeces.ReadOnly = True
        Me.colCauseDeces.Width = 94
        '
        'colDatDeces
        '
        Me.colDatDeces.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colDatDeces.DefaultCellStyle = DataGridViewCellStyle3
        Me.colDatDeces.HeaderText = "Date décès/retrait"
        Me.colDatDeces.MinimumWidth = 95
        Me.colDatDeces.Name = "colDatDeces"
        Me.colDatDeces.ReadOnly = True
        Me.colDatDeces.Width = 95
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
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAjouter, Me.tsmiModifier, Me.tsmiDupliquer, Me.tsmiSupprimer, Me.tsmiTransferer})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(130, 114)
        '
        'tsmiAjouter
        '
        Me.tsmiAjouter.Image = My.Resources.ajouter
        Me.tsmiAjouter.Name = "tsmiAjouter"
        Me.tsmiAjouter.Size = New System.Drawing.Size(129, 22)
        Me.tsmiAjouter.Text = "&Ajouter"
        '
        'tsmiModifier
        '
        Me.tsmiModifier.Image = My.Resources.modifier
        Me.tsmiModifier.Name = "tsmiModifier"
        Me.tsmiModifier.Size = New System.Drawing.Size(129, 22)
        Me.tsmiModifier.Text = "&Modifier"
        '
        'tsmiDupliquer
        '
        Me.tsmiDupliquer.Image = My.Resources.dupliquer16x16
        Me.tsmiDupliquer.Name = "tsmiDupliquer"
        Me.tsmiDupliquer.Size = New System.Drawing.Size(129, 22)
        Me.tsmiDupliquer.Text = "&Dupliquer"
        '
        'tsmiSupprimer
        '
        Me.tsmiSupprimer.Image = My.Resources.supprimer
        Me.tsmiSupprimer.Name = "tsmiSupprimer"
        Me.tsmiSupprimer.Size = New System.Drawing.Size(129, 22)
        Me.tsmiSupprimer.Text = "&Supprimer"
        '
        'tsmiTransferer
        '
        Me.tsmiTransferer.Image = My.Resources.transfert
        Me.tsmiTransferer.Name = "tsmiTransferer"
        Me.tsmiTransferer.Size = New System.Drawing.Size(129, 22)
        Me.tsmiTransferer.Text = "&Transférer"
        '
        'gbxListePoisson
        '
        Me.gbxListePoisson.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gbxListePoisson.Controls.Add(Me.dgvPoisson)
        Me.gbxListePoisson.Controls.Add(Me.ToolStrip1)
        Me.gbxListePoisson.Location = New System.Drawing.Point(0, 57)
        Me.gbxListePoisson.Name = "gbxListePoisson"
        Me.gbxListePoisson.Size = New System.Drawing.Size(959, 487)
        Me.gbxListePoisson.TabIndex = 0
        Me.gbxListePoisson.TabStop = False
        Me.gbxListePoisson.Text = "Listes des poissons"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightBlue
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnAjouter, Me.tsBtnModifier, Me.tsBtnDupliquer, Me.tsBtnSupprimer, Me.tsBtnQuitter, Me.tsBtnTransfert})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 451)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(953, 33)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsBtnAjouter
        '
        Me.tsBtnAjouter.Image = My.Resources.ajouter
        Me.tsBtnAjouter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnAjouter.Name = "tsBtnAjouter"
        Me.tsBtnAjouter.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnAjouter.Size = New System.Drawing.Size(76, 30)
        Me.tsBtnAjouter.Text = "&Ajouter"
        '
        'tsBtnModifier
        '
        Me.tsBtnModifier.Image = My.Resources.modifier
        Me.tsBtnModifier.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnModifier.Name = "tsBtnModifier"
        Me.tsBtnModifier.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnModifier.Size = New System.Drawing.Size(82, 30)
        Me.tsBtnModifier.Text = "&Modifier"
        '
        'tsBtnDupliquer
        '
        Me.tsBtnDupliquer.Image = My.Resources.dupliquer16x16
        Me.tsBtnDupliquer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnDupliquer.Name = "tsBtnDupliquer"
        Me.tsBtnDupliquer.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnDupliquer.Size = New System.Drawing.Size(89, 30)
        Me.tsBtnDupliquer.Text = "&Dupliquer"
        '
        'tsBtnSupprimer
        '
        Me.tsBtnSupprimer.Image = My.Resources.supprimer
        Me.tsBtnSupprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnSupprimer.Name = "tsBtnSupprimer"
        Me.tsBtnSupprimer.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnSupprimer.Size = New System.Drawing.Size(92, 30)
        Me.tsBtnSupprimer.Text = "&Supprimer"
        '
        'tsBtnQuitter
        '
        Me.tsBtnQuitter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsBtnQuitter.Image = My.Resources.quitter
        Me.tsBtnQuitter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnQuitter.Name = "tsBtnQuitter"
        Me.tsBtnQuitter.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnQuitter.Size = New System.Drawing.Size(74, 30)
        Me.tsBtnQuitter.Text = "&Quitter"
        '
        'tsBtnTransfert
        '
        Me.tsBtnTransfert.Image = My.Resources.transfert
        Me.tsBtnTransfert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnTransfert.Name = "tsBtnTransfert"
        Me.tsBtnTransfert.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnTransfert.Size = New System.Drawing.Size(89, 30)
        Me.tsBtnTransfert.Text = "&Transférer"
        Me.tsBtnTransfert.ToolTipText = "Transférer un ou plusieurs élément(s) d'un aquarium vers un autre"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radMorts)
        Me.GroupBox1.Controls.Add(Me.radVivant)
        Me.GroupBox1.Controls.Add(Me.radTous)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(959, 51)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Etat"
        '
        'radMorts
        '
        Me.radMorts.AutoSize = True
        Me.radMorts.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radMorts.Location = New System.Drawing.Point(133, 19)
        Me.radMorts.Name = "radMorts"
        Me.radMorts.Size = New System.Drawing.Size(84, 17)
        Me.radMorts.TabIndex = 2
        Me.radMorts.Text = "Morts/retirés"
        Me.radMorts.UseVisualStyleBackColor = True
        '
        'radVivant
        '
        Me.radVivant.AutoSize = True
        Me.radVivant.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radVivant.Location = New System.Drawing.Point(67, 19)
        Me.radVivant.Name = "radVivant"
        Me.radVivant.Size = New System.Drawing.Size(60, 17)
        Me.radVivant.TabIndex = 1
        Me.radVivant.Text = "Vivants"
        Me.radVivant.UseVisualStyleBackColor = True
        '
        'radTous
        '
        Me.radTous.AutoSize = True
        Me.radTous.Location = New System.Drawing.Point(12, 19)
        Me.radTous.Name = "radTous"
        Me.radTous.Size = New System.Drawing.Size(49, 17)
        Me.radTous.TabIndex = 0
        Me.radTous.Text = "Tous"
        Me.radTous.UseVisualStyleBackColor = True
        '
        'frmPoissonListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(959, 568)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbxListePoisson)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPoissonListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste des poissons"
        Me.Controls.SetChildIndex(Me.gbxListePoisson, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        CType(Me.dgvPoisson, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.gbxListePoisson.ResumeLayout(False)
        Me.gbxListePoisson.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dgvPoisson As Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup
    Friend WithEvents gbxListePoisson As GroupBox
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsBtnAjouter As ToolStripButton
    Friend WithEvents tsBtnModifier As ToolStripButton
    Friend WithEvents tsBtnDupliquer As ToolStripButton
    Friend WithEvents tsBtnSupprimer As ToolStripButton
    Friend WithEvents tsBtnQuitter As ToolStripButton
    Friend WithEvents tsBtnTransfert As ToolStripButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents tsmiAjouter As ToolStripMenuItem
    Friend WithEvents tsmiModifier As ToolStripMenuItem
    Friend WithEvents tsmiDupliquer As ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As ToolStripMenuItem
    Friend WithEvents tsmiTransferer As ToolStripMenuItem
#Region "Colonnes data gridview"
    Friend WithEvents numIdPoisson As DataGridViewTextBoxColumn
    Friend WithEvents colEtat As DataGridViewImageColumn
    Friend WithEvents colEtatString As DataGridViewTextBoxColumn
    Friend WithEvents numIdMag As DataGridViewTextBoxColumn
    Friend WithEvents magasin As DataGridViewTextBoxColumn
    Friend WithEvents numIdAqua As DataGridViewTextBoxColumn
    Friend WithEvents aquarium As DataGridViewTextBoxColumn
    Friend WithEvents nom As DataGridViewTextBoxColumn
    Friend WithEvents nomSci As DataGridViewTextBoxColumn
    Friend WithEvents sexe As DataGridViewTextBoxColumn
    Friend WithEvents taille As DataGridViewTextBoxColumn
    Friend WithEvents prix As DataGridViewTextBoxColumn
    Friend WithEvents age As DataGridViewTextBoxColumn
    Friend WithEvents dateAchat As DataGridViewTextBoxColumn
    Friend WithEvents colCauseDeces As DataGridViewTextBoxColumn
    Friend WithEvents colDatDeces As DataGridViewTextBoxColumn
    Friend WithEvents commentaire As DataGridViewTextBoxColumn
    Friend WithEvents statut As DataGridViewTextBoxColumn
#End Region
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents radMorts As RadioButton
    Friend WithEvents radVivant As RadioButton
    Friend WithEvents radTous As RadioButton
End Class
