<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEntretienListe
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEntretienListe))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnRechercher = New System.Windows.Forms.Button()
        Me.radAnnule = New System.Windows.Forms.RadioButton()
        Me.radEffectue = New System.Windows.Forms.RadioButton()
        Me.radAFaire = New System.Windows.Forms.RadioButton()
        Me.dgvEntretien = New System.Windows.Forms.DataGridView()
        Me.numIdEntretien = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.typeAquaMat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdAqua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomAqua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdMat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomMat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdProduit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomProduit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.typeEntretien = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dateEntretien = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.periodiciteEntretien = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statutEntretien = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.commentaire = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAjouter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiModifier = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiDupliquer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiEffectue = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsBtnAjouter = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnModifier = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDupliquer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnSupprimer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsBtnEffectue = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnQuitter = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvEntretien, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnRechercher)
        Me.GroupBox1.Controls.Add(Me.radAnnule)
        Me.GroupBox1.Controls.Add(Me.radEffectue)
        Me.GroupBox1.Controls.Add(Me.radAFaire)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(297, 50)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Statut des entretiens "
        '
        'btnRechercher
        '
        Me.btnRechercher.Image = My.Resources.Resources.rechercher_loupe
        Me.btnRechercher.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRechercher.Location = New System.Drawing.Point(273, 15)
        Me.btnRechercher.Name = "btnRechercher"
        Me.btnRechercher.Size = New System.Drawing.Size(88, 30)
        Me.btnRechercher.TabIndex = 3
        Me.btnRechercher.Text = "&Rechercher"
        Me.btnRechercher.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRechercher.UseVisualStyleBackColor = True
        Me.btnRechercher.Visible = False
        '
        'radAnnule
        '
        Me.radAnnule.AutoSize = True
        Me.radAnnule.Location = New System.Drawing.Point(209, 22)
        Me.radAnnule.Name = "radAnnule"
        Me.radAnnule.Size = New System.Drawing.Size(58, 17)
        Me.radAnnule.TabIndex = 2
        Me.radAnnule.Text = "Annulé"
        Me.radAnnule.UseVisualStyleBackColor = True
        '
        'radEffectue
        '
        Me.radEffectue.AutoSize = True
        Me.radEffectue.Location = New System.Drawing.Point(111, 22)
        Me.radEffectue.Name = "radEffectue"
        Me.radEffectue.Size = New System.Drawing.Size(65, 17)
        Me.radEffectue.TabIndex = 1
        Me.radEffectue.Text = "Effectué"
        Me.radEffectue.UseVisualStyleBackColor = True
        '
        'radAFaire
        '
        Me.radAFaire.AutoSize = True
        Me.radAFaire.Checked = True
        Me.radAFaire.Location = New System.Drawing.Point(18, 22)
        Me.radAFaire.Name = "radAFaire"
        Me.radAFaire.Size = New System.Drawing.Size(55, 17)
        Me.radAFaire.TabIndex = 0
        Me.radAFaire.TabStop = True
        Me.radAFaire.Text = "A faire"
        Me.radAFaire.UseVisualStyleBackColor = True
        '
        'dgvEntretien
        '
        Me.dgvEntretien.AllowUserToAddRows = False
        Me.dgvEntretien.AllowUserToDeleteRows = False
        Me.dgvEntretien.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.dgvEntretien.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvEntretien.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEntretien.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numIdEntretien, Me.typeAquaMat, Me.numIdAqua, Me.nomAqua, Me.numIdMat, Me.nomMat, Me.numIdProduit, Me.nomProduit, Me.typeEntretien, Me.dateEntretien, Me.periodiciteEntretien, Me.statutEntretien, Me.commentaire})
        Me.dgvEntretien.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvEntretien.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvEntretien.Location = New System.Drawing.Point(3, 16)
        Me.dgvEntretien.Name = "dgvEntretien"
        Me.dgvEntretien.ReadOnly = True
        Me.dgvEntretien.RowHeadersVisible = False
        Me.dgvEntretien.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvEntretien.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvEntretien.Size = New System.Drawing.Size(947, 403)
        Me.dgvEntretien.TabIndex = 1
        '
        'numIdEntretien
        '
        Me.numIdEntretien.HeaderText = "numIdEntretien"
        Me.numIdEntretien.Name = "numIdEntretien"
        Me.numIdEntretien.ReadOnly = True
        Me.numIdEntretien.Visible = False
        '
        'typeAquaMat
        '
        Me.typeAquaMat.HeaderText = "Type"
        Me.typeAquaMat.Name = "typeAquaMat"
        Me.typeAquaMat.ReadOnly = True
        Me.typeAquaMat.Visible = False
        '
        'numIdAqua
        '
        Me.numIdAqua.HeaderText = "numIdAqua"
        Me.numIdAqua.Name = "numIdAqua"
        Me.numIdAqua.ReadOnly = True
        Me.numIdAqua.Visible = False
        '
        'nomAqua
        '
        Me.nomAqua.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.nomAqua.HeaderText = "Aquarium"
        Me.nomAqua.Name = "nomAqua"
        Me.nomAqua.ReadOnly = True
        Me.nomAqua.Width = 76
        '
        'numIdMat
        '
        Me.numIdMat.HeaderText = "numIdMat"
        Me.numIdMat.Name = "numIdMat"
        Me.numIdMat.ReadOnly = True
        Me.numIdMat.Visible = False
        '
        'nomMat
        '
        Me.nomMat.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.nomMat.HeaderText = "Matériel"
        Me.nomMat.Name = "nomMat"
        Me.nomMat.ReadOnly = True
        Me.nomMat.Width = 69
        '
        'numIdProduit
        '
        Me.numIdProduit.HeaderText = "numIdProduit"
        Me.numIdProduit.Name = "numIdProduit"
        Me.numIdProduit.ReadOnly = True
        Me.numIdProduit.Visible = False
        '
        'nomProduit
        '
        Me.nomProduit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.nomProduit.HeaderText = "Produit"
        Me.nomProduit.Name = "nomProduit"
        Me.nomProduit.ReadOnly = True
        Me.nomProduit.Width = 65
        '
        'typeEntretien
        '
        Me.typeEntretien.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.typeEntretien.HeaderText = "Type"
        Me.typeEntretien.Name = "typeEntretien"
        Me.typeEntretien.ReadOnly = True
        Me.typeEntretien.Width = 56
        '
        'dateEntretien
        '
        Me.dateEntretien.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.dateEntretien.HeaderText = "Date entretien"
        Me.dateEntretien.Name = "dateEntretien"
        Me.dateEntretien.ReadOnly = True
        Me.dateEntretien.Width = 99
        '
        'periodiciteEntretien
        '
        Me.periodiciteEntretien.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.periodiciteEntretien.HeaderText = "Périodicité"
        Me.periodiciteEntretien.Name = "periodiciteEntretien"
        Me.periodiciteEntretien.ReadOnly = True
        Me.periodiciteEntretien.Width = 81
        '
        'statutEntretien
        '
        Me.statutEntretien.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.statutEntretien.HeaderText = "Statut"
        Me.statutEntretien.Name = "statutEntretien"
        Me.statutEntretien.ReadOnly = True
        Me.statutEntretien.Width = 60
        '
        'commentaire
        '
        Me.commentaire.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.commentaire.HeaderText = "Commentaire"
        Me.commentaire.Name = "commentaire"
        Me.commentaire.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAjouter, Me.tsmiModifier, Me.tsmiDupliquer, Me.tsmiSupprimer, Me.ToolStripSeparator2, Me.tsmiEffectue})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(130, 120)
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(126, 6)
        '
        'tsmiEffectue
        '
        Me.tsmiEffectue.Image = My.Resources.Resources.OK
        Me.tsmiEffectue.Name = "tsmiEffectue"
        Me.tsmiEffectue.Size = New System.Drawing.Size(129, 22)
        Me.tsmiEffectue.Text = "&Effectué"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.calendrier
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(892, -3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightBlue
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnAjouter, Me.tsBtnModifier, Me.tsBtnDupliquer, Me.tsBtnSupprimer, Me.ToolStripSeparator1, Me.tsBtnEffectue, Me.tsBtnQuitter})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 419)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(947, 33)
        Me.ToolStrip1.TabIndex = 33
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
        'tsBtnEffectue
        '
        Me.tsBtnEffectue.Image = My.Resources.Resources.OK
        Me.tsBtnEffectue.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnEffectue.Name = "tsBtnEffectue"
        Me.tsBtnEffectue.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnEffectue.Size = New System.Drawing.Size(80, 30)
        Me.tsBtnEffectue.Text = "&Effectué"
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
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.dgvEntretien)
        Me.GroupBox2.Controls.Add(Me.ToolStrip1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 68)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(953, 455)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        '
        'FrmEntretienListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(977, 548)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpButton = True
        Me.Name = "FrmEntretienListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste des entretiens"
        Me.Controls.SetChildIndex(Me.PictureBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvEntretien, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radAnnule As System.Windows.Forms.RadioButton
    Friend WithEvents radEffectue As System.Windows.Forms.RadioButton
    Friend WithEvents radAFaire As System.Windows.Forms.RadioButton
    Friend WithEvents dgvEntretien As System.Windows.Forms.DataGridView
    Friend WithEvents btnRechercher As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsBtnAjouter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnModifier As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnDupliquer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnSupprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsBtnEffectue As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnQuitter As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiAjouter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiModifier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDupliquer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiEffectue As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents numIdEntretien As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents typeAquaMat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numIdAqua As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomAqua As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numIdMat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomMat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numIdProduit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomProduit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents typeEntretien As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dateEntretien As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents periodiciteEntretien As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents statutEntretien As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents commentaire As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
