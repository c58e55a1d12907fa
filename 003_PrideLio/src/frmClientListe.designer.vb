<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientListe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientListe))
        Me.dgvClient = New System.Windows.Forms.DataGridView()
        Me.numIdClient = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCivilite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPrenom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAdresse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAdresseSuite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCodePostal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVille = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPays = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTelFixe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTelMobile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEmail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.commentaire = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNumIdAqua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNomAqua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAjouter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiModifier = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiDupliquer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiAttribution = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiAjouterAttribution = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimerAttribution = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbxListeClients = New System.Windows.Forms.GroupBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsBtnAjouter = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnModifier = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDupliquer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnSupprimer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnQuitter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsBtnAttribution = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsBtnAjouterAttribution = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsBtnSupprimerAttribution = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnReinitialiser = New System.Windows.Forms.Button()
        Me.lblRch = New System.Windows.Forms.Label()
        Me.txtRch = New System.Windows.Forms.TextBox()
        CType(Me.dgvClient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.gbxListeClients.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvClient
        '
        Me.dgvClient.AllowUserToAddRows = False
        Me.dgvClient.AllowUserToDeleteRows = False
        Me.dgvClient.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.dgvClient.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvClient.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvClient.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numIdClient, Me.colCivilite, Me.colnom, Me.colPrenom, Me.colAdresse, Me.colAdresseSuite, Me.colCodePostal, Me.colVille, Me.colPays, Me.colTelFixe, Me.colTelMobile, Me.fax, Me.colEmail, Me.commentaire, Me.statut, Me.colNumIdAqua, Me.colNomAqua})
        Me.dgvClient.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvClient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvClient.Location = New System.Drawing.Point(3, 16)
        Me.dgvClient.Name = "dgvClient"
        Me.dgvClient.ReadOnly = True
        Me.dgvClient.RowHeadersVisible = False
        Me.dgvClient.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvClient.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvClient.Size = New System.Drawing.Size(953, 394)
        Me.dgvClient.TabIndex = 0
        '
        'numIdClient
        '
        Me.numIdClient.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.numIdClient.Frozen = True
        Me.numIdClient.HeaderText = "numIdClient"
        Me.numIdClient.Name = "numIdClient"
        Me.numIdClient.ReadOnly = True
        Me.numIdClient.Visible = False
        '
        'colCivilite
        '
        Me.colCivilite.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colCivilite.Frozen = True
        Me.colCivilite.HeaderText = "Civilité"
        Me.colCivilite.Name = "colCivilite"
        Me.colCivilite.ReadOnly = True
        Me.colCivilite.Width = 62
        '
        'colnom
        '
        Me.colnom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colnom.Frozen = True
        Me.colnom.HeaderText = "Nom"
        Me.colnom.Name = "colnom"
        Me.colnom.ReadOnly = True
        Me.colnom.Width = 54
        '
        'colPrenom
        '
        Me.colPrenom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colPrenom.Frozen = True
        Me.colPrenom.HeaderText = "Prénom"
        Me.colPrenom.Name = "colPrenom"
        Me.colPrenom.ReadOnly = True
        Me.colPrenom.Width = 68
        '
        'colAdresse
        '
        Me.colAdresse.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colAdresse.HeaderText = "Adresse"
        Me.colAdresse.Name = "colAdresse"
        Me.colAdresse.ReadOnly = True
        Me.colAdresse.Width = 70
        '
        'colAdresseSuite
        '
        Me.colAdresseSuite.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colAdresseSuite.HeaderText = "Adresse Suite"
        Me.colAdresseSuite.Name = "colAdresseSuite"
        Me.colAdresseSuite.ReadOnly = True
        Me.colAdresseSuite.Width = 97
        '
        'colCodePostal
        '
        Me.colCodePostal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colCodePostal.HeaderText = "Code Postal"
        Me.colCodePostal.Name = "colCodePostal"
        Me.colCodePostal.ReadOnly = True
        Me.colCodePostal.Width = 89
        '
        'colVille
        '
        Me.colVille.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colVille.HeaderText = "Ville"
        Me.colVille.Name = "colVille"
        Me.colVille.ReadOnly = True
        Me.colVille.Width = 51
        '
        'colPays
        '
        Me.colPays.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colPays.HeaderText = "Pays"
        Me.colPays.Name = "colPays"
        Me.colPays.ReadOnly = True
        Me.colPays.Width = 55
        '
        'colTelFixe
        '
        Me.colTelFixe.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colTelFixe.HeaderText = "Tél. fixe"
        Me.colTelFixe.Name = "colTelFixe"
        Me.colTelFixe.ReadOnly = True
        Me.colTelFixe.Width = 69
        '
        'colTelMobile
        '
        Me.colTelMobile.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colTelMobile.HeaderText = "Tél. mobile"
        Me.colTelMobile.Name = "colTelMobile"
        Me.colTelMobile.ReadOnly = True
        Me.colTelMobile.Width = 83
        '
        'fax
        '
        Me.fax.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.fax.HeaderText = "Fax"
        Me.fax.Name = "fax"
        Me.fax.ReadOnly = True
        Me.fax.Width = 49
        '
        'colEmail
        '
        Me.colEmail.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colEmail.HeaderText = "Adresse Email"
        Me.colEmail.Name = "colEmail"
        Me.colEmail.ReadOnly = True
        Me.colEmail.Width = 98
        '
        'commentaire
        '
        Me.commentaire.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.commentaire.HeaderText = "Commentaires"
        Me.commentaire.Name = "commentaire"
        Me.commentaire.ReadOnly = True
        Me.commentaire.Width = 98
        '
        'statut
        '
        Me.statut.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.statut.HeaderText = "statut"
        Me.statut.Name = "statut"
        Me.statut.ReadOnly = True
        Me.statut.Visible = False
        '
        'colNumIdAqua
        '
        Me.colNumIdAqua.HeaderText = "numIdAqua"
        Me.colNumIdAqua.Name = "colNumIdAqua"
        Me.colNumIdAqua.ReadOnly = True
        Me.colNumIdAqua.Visible = False
        '
        'colNomAqua
        '
        Me.colNomAqua.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colNomAqua.HeaderText = "Aquarium"
        Me.colNomAqua.MinimumWidth = 100
        Me.colNomAqua.Name = "colNomAqua"
        Me.colNomAqua.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAjouter, Me.tsmiModifier, Me.tsmiDupliquer, Me.tsmiSupprimer, Me.ToolStripSeparator4, Me.tsmiAttribution})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(218, 120)
        '
        'tsmiAjouter
        '
        Me.tsmiAjouter.Image = My.Resources.Resources.ajouter
        Me.tsmiAjouter.Name = "tsmiAjouter"
        Me.tsmiAjouter.Size = New System.Drawing.Size(217, 22)
        Me.tsmiAjouter.Text = "&Ajouter"
        '
        'tsmiModifier
        '
        Me.tsmiModifier.Image = My.Resources.Resources.modifier
        Me.tsmiModifier.Name = "tsmiModifier"
        Me.tsmiModifier.Size = New System.Drawing.Size(217, 22)
        Me.tsmiModifier.Text = "&Modifier"
        '
        'tsmiDupliquer
        '
        Me.tsmiDupliquer.Image = My.Resources.Resources.dupliquer16x16
        Me.tsmiDupliquer.Name = "tsmiDupliquer"
        Me.tsmiDupliquer.Size = New System.Drawing.Size(217, 22)
        Me.tsmiDupliquer.Text = "&Dupliquer"
        '
        'tsmiSupprimer
        '
        Me.tsmiSupprimer.Image = My.Resources.Resources.supprimer
        Me.tsmiSupprimer.Name = "tsmiSupprimer"
        Me.tsmiSupprimer.Size = New System.Drawing.Size(217, 22)
        Me.tsmiSupprimer.Text = "&Supprimer"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(214, 6)
        '
        'tsmiAttribution
        '
        Me.tsmiAttribution.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAjouterAttribution, Me.tsmiSupprimerAttribution})
        Me.tsmiAttribution.Image = My.Resources.Resources.aquariums
        Me.tsmiAttribution.Name = "tsmiAttribution"
        Me.tsmiAttribution.Size = New System.Drawing.Size(217, 22)
        Me.tsmiAttribution.Text = "A&ttributions des aquariums"
        '
        'tsmiAjouterAttribution
        '
        Me.tsmiAjouterAttribution.Name = "tsmiAjouterAttribution"
        Me.tsmiAjouterAttribution.Size = New System.Drawing.Size(129, 22)
        Me.tsmiAjouterAttribution.Text = "Ajouter"
        '
        'tsmiSupprimerAttribution
        '
        Me.tsmiSupprimerAttribution.Name = "tsmiSupprimerAttribution"
        Me.tsmiSupprimerAttribution.Size = New System.Drawing.Size(129, 22)
        Me.tsmiSupprimerAttribution.Text = "Supprimer"
        '
        'gbxListeClients
        '
        Me.gbxListeClients.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxListeClients.Controls.Add(Me.dgvClient)
        Me.gbxListeClients.Controls.Add(Me.ToolStrip1)
        Me.gbxListeClients.Location = New System.Drawing.Point(0, 42)
        Me.gbxListeClients.Name = "gbxListeClients"
        Me.gbxListeClients.Size = New System.Drawing.Size(959, 446)
        Me.gbxListeClients.TabIndex = 3
        Me.gbxListeClients.TabStop = False
        Me.gbxListeClients.Text = "Listes de clients"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightBlue
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnAjouter, Me.tsBtnModifier, Me.tsBtnDupliquer, Me.tsBtnSupprimer, Me.tsBtnQuitter, Me.ToolStripSeparator1, Me.tsBtnAttribution})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 410)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(953, 33)
        Me.ToolStrip1.TabIndex = 1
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 33)
        '
        'tsBtnAttribution
        '
        Me.tsBtnAttribution.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnAjouterAttribution, Me.tsBtnSupprimerAttribution})
        Me.tsBtnAttribution.Image = My.Resources.Resources.aquariums16
        Me.tsBtnAttribution.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnAttribution.Name = "tsBtnAttribution"
        Me.tsBtnAttribution.Size = New System.Drawing.Size(179, 30)
        Me.tsBtnAttribution.Text = "A&ttributions des aquariums"
        '
        'tsBtnAjouterAttribution
        '
        Me.tsBtnAjouterAttribution.Image = My.Resources.Resources.aquariums16
        Me.tsBtnAjouterAttribution.Name = "tsBtnAjouterAttribution"
        Me.tsBtnAjouterAttribution.Size = New System.Drawing.Size(129, 22)
        Me.tsBtnAjouterAttribution.Text = "Ajouter"
        '
        'tsBtnSupprimerAttribution
        '
        Me.tsBtnSupprimerAttribution.Image = My.Resources.Resources.aquariums16
        Me.tsBtnSupprimerAttribution.Name = "tsBtnSupprimerAttribution"
        Me.tsBtnSupprimerAttribution.Size = New System.Drawing.Size(129, 22)
        Me.tsBtnSupprimerAttribution.Text = "Supprimer"
        '
        'btnReinitialiser
        '
        Me.btnReinitialiser.Image = My.Resources.Resources.Refresh
        Me.btnReinitialiser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReinitialiser.Location = New System.Drawing.Point(254, 6)
        Me.btnReinitialiser.Name = "btnReinitialiser"
        Me.btnReinitialiser.Size = New System.Drawing.Size(88, 30)
        Me.btnReinitialiser.TabIndex = 2
        Me.btnReinitialiser.Text = "&Ré&initialiser"
        Me.btnReinitialiser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReinitialiser.UseVisualStyleBackColor = True
        '
        'lblRch
        '
        Me.lblRch.AutoSize = True
        Me.lblRch.Location = New System.Drawing.Point(12, 15)
        Me.lblRch.Name = "lblRch"
        Me.lblRch.Size = New System.Drawing.Size(69, 13)
        Me.lblRch.TabIndex = 0
        Me.lblRch.Text = "Recherche : "
        '
        'txtRch
        '
        Me.txtRch.Location = New System.Drawing.Point(87, 12)
        Me.txtRch.Name = "txtRch"
        Me.txtRch.Size = New System.Drawing.Size(161, 20)
        Me.txtRch.TabIndex = 1
        '
        'frmClientListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(959, 512)
        Me.Controls.Add(Me.btnReinitialiser)
        Me.Controls.Add(Me.lblRch)
        Me.Controls.Add(Me.txtRch)
        Me.Controls.Add(Me.gbxListeClients)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmClientListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste des Clients"
        Me.Controls.SetChildIndex(Me.gbxListeClients, 0)
        Me.Controls.SetChildIndex(Me.txtRch, 0)
        Me.Controls.SetChildIndex(Me.lblRch, 0)
        Me.Controls.SetChildIndex(Me.btnReinitialiser, 0)
        CType(Me.dgvClient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.gbxListeClients.ResumeLayout(False)
        Me.gbxListeClients.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvClient As System.Windows.Forms.DataGridView
    Friend WithEvents gbxListeClients As System.Windows.Forms.GroupBox
    Friend WithEvents NumIdMagasinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomMagasinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProduitsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotePersoMagasinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentaireMagasinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblRch As System.Windows.Forms.Label
    Friend WithEvents txtRch As System.Windows.Forms.TextBox
    Friend WithEvents btnReinitialiser As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsBtnAjouter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnModifier As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnDupliquer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnSupprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnQuitter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsBtnAttribution As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsBtnAjouterAttribution As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBtnSupprimerAttribution As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents numIdClient As DataGridViewTextBoxColumn
    Friend WithEvents colCivilite As DataGridViewTextBoxColumn
    Friend WithEvents colnom As DataGridViewTextBoxColumn
    Friend WithEvents colPrenom As DataGridViewTextBoxColumn
    Friend WithEvents colAdresse As DataGridViewTextBoxColumn
    Friend WithEvents colAdresseSuite As DataGridViewTextBoxColumn
    Friend WithEvents colCodePostal As DataGridViewTextBoxColumn
    Friend WithEvents colVille As DataGridViewTextBoxColumn
    Friend WithEvents colPays As DataGridViewTextBoxColumn
    Friend WithEvents colTelFixe As DataGridViewTextBoxColumn
    Friend WithEvents colTelMobile As DataGridViewTextBoxColumn
    Friend WithEvents fax As DataGridViewTextBoxColumn
    Friend WithEvents colEmail As DataGridViewTextBoxColumn
    Friend WithEvents commentaire As DataGridViewTextBoxColumn
    Friend WithEvents statut As DataGridViewTextBoxColumn
    Friend WithEvents colNumIdAqua As DataGridViewTextBoxColumn
    Friend WithEvents colNomAqua As DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents tsmiAjouter As ToolStripMenuItem
    Friend WithEvents tsmiModifier As ToolStripMenuItem
    Friend WithEvents tsmiDupliquer As ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents tsmiAttribution As ToolStripMenuItem
    Friend WithEvents tsmiAjouterAttribution As ToolStripMenuItem
    Friend WithEvents tsmiSupprimerAttribution As ToolStripMenuItem
End Class
