<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAttributionListe
    Inherits PrideLio.Presentation.FormBase
    Implements PrideLio.Presentation.IFormBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAttributionListe))
        Me.dgvAttribution = New System.Windows.Forms.DataGridView()
        Me.colNumIdAttribution = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNumIdAqua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNomAqua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNumIdClient = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCivilite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNomClient = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPrenomClient = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDateAtribution = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAqua = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiClient = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbxListeAquarium = New System.Windows.Forms.GroupBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsBtnAqua = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnClient = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnSupprimer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnQuitter = New System.Windows.Forms.ToolStripButton()
        CType(Me.dgvAttribution, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.gbxListeAquarium.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvAttribution
        '
        Me.dgvAttribution.AllowUserToAddRows = False
        Me.dgvAttribution.AllowUserToDeleteRows = False
        Me.dgvAttribution.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.dgvAttribution.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvAttribution.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAttribution.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colNumIdAttribution, Me.colNumIdAqua, Me.colNomAqua, Me.colNumIdClient, Me.colCivilite, Me.colNomClient, Me.colPrenomClient, Me.colDateAtribution})
        Me.dgvAttribution.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvAttribution.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvAttribution.Location = New System.Drawing.Point(3, 16)
        Me.dgvAttribution.MultiSelect = False
        Me.dgvAttribution.Name = "dgvAttribution"
        Me.dgvAttribution.ReadOnly = True
        Me.dgvAttribution.RowHeadersVisible = False
        Me.dgvAttribution.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvAttribution.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAttribution.Size = New System.Drawing.Size(778, 436)
        Me.dgvAttribution.TabIndex = 0
        '
        'colNumIdAttribution
        '
        Me.colNumIdAttribution.HeaderText = "NumIdAttribution"
        Me.colNumIdAttribution.Name = "colNumIdAttribution"
        Me.colNumIdAttribution.ReadOnly = True
        Me.colNumIdAttribution.Visible = False
        '
        'colNumIdAqua
        '
        Me.colNumIdAqua.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colNumIdAqua.HeaderText = "numIdAqua"
        Me.colNumIdAqua.Name = "colNumIdAqua"
        Me.colNumIdAqua.ReadOnly = True
        Me.colNumIdAqua.Visible = False
        '
        'colNomAqua
        '
        Me.colNomAqua.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colNomAqua.HeaderText = "Aquarium"
        Me.colNomAqua.Name = "colNomAqua"
        Me.colNomAqua.ReadOnly = True
        '
        'colNumIdClient
        '
        Me.colNumIdClient.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colNumIdClient.HeaderText = "numIdClient"
        Me.colNumIdClient.Name = "colNumIdClient"
        Me.colNumIdClient.ReadOnly = True
        Me.colNumIdClient.Visible = False
        '
        'colCivilite
        '
        Me.colCivilite.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colCivilite.HeaderText = "Civilité"
        Me.colCivilite.Name = "colCivilite"
        Me.colCivilite.ReadOnly = True
        Me.colCivilite.Width = 62
        '
        'colNomClient
        '
        Me.colNomClient.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colNomClient.HeaderText = "Nom Client"
        Me.colNomClient.Name = "colNomClient"
        Me.colNomClient.ReadOnly = True
        Me.colNomClient.Width = 83
        '
        'colPrenomClient
        '
        Me.colPrenomClient.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colPrenomClient.HeaderText = "Prénom Client"
        Me.colPrenomClient.Name = "colPrenomClient"
        Me.colPrenomClient.ReadOnly = True
        Me.colPrenomClient.Width = 97
        '
        'colDateAtribution
        '
        Me.colDateAtribution.HeaderText = "Date"
        Me.colDateAtribution.Name = "colDateAtribution"
        Me.colDateAtribution.ReadOnly = True
        Me.colDateAtribution.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAqua, Me.tsmiClient, Me.tsmiSupprimer})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(159, 70)
        '
        'tsmiAqua
        '
        Me.tsmiAqua.Image = My.Resources.Resources.aquariums
        Me.tsmiAqua.Name = "tsmiAqua"
        Me.tsmiAqua.Size = New System.Drawing.Size(158, 22)
        Me.tsmiAqua.Text = "Détail &aquarium"
        '
        'tsmiClient
        '
        Me.tsmiClient.Image = My.Resources.Resources.kuser128
        Me.tsmiClient.Name = "tsmiClient"
        Me.tsmiClient.Size = New System.Drawing.Size(158, 22)
        Me.tsmiClient.Text = "Détail &client"
        '
        'tsmiSupprimer
        '
        Me.tsmiSupprimer.Image = My.Resources.Resources.supprimer
        Me.tsmiSupprimer.Name = "tsmiSupprimer"
        Me.tsmiSupprimer.Size = New System.Drawing.Size(158, 22)
        Me.tsmiSupprimer.Text = "&Supprimer"
        '
        'gbxListeAquarium
        '
        Me.gbxListeAquarium.Controls.Add(Me.dgvAttribution)
        Me.gbxListeAquarium.Controls.Add(Me.ToolStrip1)
        Me.gbxListeAquarium.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxListeAquarium.Location = New System.Drawing.Point(0, 0)
        Me.gbxListeAquarium.Name = "gbxListeAquarium"
        Me.gbxListeAquarium.Size = New System.Drawing.Size(784, 488)
        Me.gbxListeAquarium.TabIndex = 0
        Me.gbxListeAquarium.TabStop = False
        Me.gbxListeAquarium.Text = "Liste des attributions des aquariums"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightBlue
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnAqua, Me.tsBtnClient, Me.tsBtnSupprimer, Me.tsBtnQuitter})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 452)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(778, 33)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsBtnAqua
        '
        Me.tsBtnAqua.Image = My.Resources.Resources.aquariums
        Me.tsBtnAqua.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnAqua.Name = "tsBtnAqua"
        Me.tsBtnAqua.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnAqua.Size = New System.Drawing.Size(121, 30)
        Me.tsBtnAqua.Text = "Détail &aquarium"
        '
        'tsBtnClient
        '
        Me.tsBtnClient.Image = My.Resources.Resources.kuser128
        Me.tsBtnClient.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnClient.Name = "tsBtnClient"
        Me.tsBtnClient.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnClient.Size = New System.Drawing.Size(99, 30)
        Me.tsBtnClient.Text = "Détail &client"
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
        'frmAttributionListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(784, 512)
        Me.Controls.Add(Me.gbxListeAquarium)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAttributionListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste des attributions des aquariums"
        Me.Controls.SetChildIndex(Me.gbxListeAquarium, 0)
        CType(Me.dgvAttribution, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.gbxListeAquarium.ResumeLayout(False)
        Me.gbxListeAquarium.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvAttribution As System.Windows.Forms.DataGridView
    Friend WithEvents gbxListeAquarium As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsBtnSupprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnQuitter As System.Windows.Forms.ToolStripButton
    Friend WithEvents colNumIdAttribution As DataGridViewTextBoxColumn
    Friend WithEvents colNumIdAqua As DataGridViewTextBoxColumn
    Friend WithEvents colNomAqua As DataGridViewTextBoxColumn
    Friend WithEvents colNumIdClient As DataGridViewTextBoxColumn
    Friend WithEvents colCivilite As DataGridViewTextBoxColumn
    Friend WithEvents colNomClient As DataGridViewTextBoxColumn
    Friend WithEvents colPrenomClient As DataGridViewTextBoxColumn
    Friend WithEvents colDateAtribution As DataGridViewTextBoxColumn
    Friend WithEvents tsBtnAqua As ToolStripButton
    Friend WithEvents tsBtnClient As ToolStripButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents tsmiAqua As ToolStripMenuItem
    Friend WithEvents tsmiClient As ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As ToolStripMenuItem
End Class
