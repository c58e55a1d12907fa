<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBudget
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
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBudget))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.lblAquarium = New System.Windows.Forms.Label()
        Me.cbxAquarium = New System.Windows.Forms.ComboBox()
        Me.lblAnnee = New System.Windows.Forms.Label()
        Me.lblPoissons = New System.Windows.Forms.Label()
        Me.lblPlantes = New System.Windows.Forms.Label()
        Me.lblTotalComplet = New System.Windows.Forms.Label()
        Me.lblAqua = New System.Windows.Forms.Label()
        Me.lblCoraux = New System.Windows.Forms.Label()
        Me.lblCrustaces = New System.Windows.Forms.Label()
        Me.lblEscargots = New System.Windows.Forms.Label()
        Me.lblInvertebresMarins = New System.Windows.Forms.Label()
        Me.lblMateriel = New System.Windows.Forms.Label()
        Me.lblProduits = New System.Windows.Forms.Label()
        Me.lblElecEclairage = New System.Windows.Forms.Label()
        Me.lblElecFiltre = New System.Windows.Forms.Label()
        Me.lblElecPompe = New System.Windows.Forms.Label()
        Me.lblElecResistance = New System.Windows.Forms.Label()
        Me.gbxElectricite = New System.Windows.Forms.GroupBox()
        Me.lblElecControleurPompe = New System.Windows.Forms.Label()
        Me.lblElecOsmolateur = New System.Windows.Forms.Label()
        Me.lblTraitElec = New System.Windows.Forms.Label()
        Me.lblTotalElec = New System.Windows.Forms.Label()
        Me.gbxAchat = New System.Windows.Forms.GroupBox()
        Me.lblDecorations = New System.Windows.Forms.Label()
        Me.lblTraitAchats = New System.Windows.Forms.Label()
        Me.lblTotalAchats = New System.Windows.Forms.Label()
        Me.dtpDebut = New System.Windows.Forms.DateTimePicker()
        Me.dtpFin = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblElecPompeDoseuse = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxElectricite.SuspendLayout()
        Me.gbxAchat.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 427)
        Me.Panel1.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PrideLio.My.Resources.Resources.Money
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'btnQuitter
        '
        Me.btnQuitter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = Global.PrideLio.My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQuitter.Location = New System.Drawing.Point(625, 389)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 26
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'lblAquarium
        '
        Me.lblAquarium.AutoSize = True
        Me.lblAquarium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAquarium.Location = New System.Drawing.Point(169, 12)
        Me.lblAquarium.Name = "lblAquarium"
        Me.lblAquarium.Size = New System.Drawing.Size(57, 13)
        Me.lblAquarium.TabIndex = 27
        Me.lblAquarium.Text = "Aquarium :"
        '
        'cbxAquarium
        '
        Me.cbxAquarium.DisplayMember = "numIdAqua"
        Me.cbxAquarium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAquarium.FormattingEnabled = True
        Me.cbxAquarium.Location = New System.Drawing.Point(232, 9)
        Me.cbxAquarium.Name = "cbxAquarium"
        Me.cbxAquarium.Size = New System.Drawing.Size(268, 21)
        Me.cbxAquarium.TabIndex = 28
        Me.cbxAquarium.ValueMember = "numIdAqua"
        '
        'lblAnnee
        '
        Me.lblAnnee.AutoSize = True
        Me.lblAnnee.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAnnee.Location = New System.Drawing.Point(169, 39)
        Me.lblAnnee.Name = "lblAnnee"
        Me.lblAnnee.Size = New System.Drawing.Size(58, 13)
        Me.lblAnnee.TabIndex = 30
        Me.lblAnnee.Text = "Période du"
        '
        'lblPoissons
        '
        Me.lblPoissons.AutoSize = True
        Me.lblPoissons.Location = New System.Drawing.Point(22, 52)
        Me.lblPoissons.Name = "lblPoissons"
        Me.lblPoissons.Size = New System.Drawing.Size(49, 13)
        Me.lblPoissons.TabIndex = 31
        Me.lblPoissons.Text = "Poissons"
        '
        'lblPlantes
        '
        Me.lblPlantes.AutoSize = True
        Me.lblPlantes.Location = New System.Drawing.Point(22, 77)
        Me.lblPlantes.Name = "lblPlantes"
        Me.lblPlantes.Size = New System.Drawing.Size(42, 13)
        Me.lblPlantes.TabIndex = 32
        Me.lblPlantes.Text = "Plantes"
        '
        'lblTotalComplet
        '
        Me.lblTotalComplet.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalComplet.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalComplet.Location = New System.Drawing.Point(6, 9)
        Me.lblTotalComplet.Name = "lblTotalComplet"
        Me.lblTotalComplet.Size = New System.Drawing.Size(247, 36)
        Me.lblTotalComplet.TabIndex = 33
        Me.lblTotalComplet.Text = "Total"
        Me.lblTotalComplet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAqua
        '
        Me.lblAqua.AutoSize = True
        Me.lblAqua.Location = New System.Drawing.Point(22, 27)
        Me.lblAqua.Name = "lblAqua"
        Me.lblAqua.Size = New System.Drawing.Size(32, 13)
        Me.lblAqua.TabIndex = 35
        Me.lblAqua.Text = "Aqua"
        '
        'lblCoraux
        '
        Me.lblCoraux.AutoSize = True
        Me.lblCoraux.Location = New System.Drawing.Point(22, 177)
        Me.lblCoraux.Name = "lblCoraux"
        Me.lblCoraux.Size = New System.Drawing.Size(40, 13)
        Me.lblCoraux.TabIndex = 36
        Me.lblCoraux.Text = "Coraux"
        '
        'lblCrustaces
        '
        Me.lblCrustaces.AutoSize = True
        Me.lblCrustaces.Location = New System.Drawing.Point(22, 152)
        Me.lblCrustaces.Name = "lblCrustaces"
        Me.lblCrustaces.Size = New System.Drawing.Size(54, 13)
        Me.lblCrustaces.TabIndex = 37
        Me.lblCrustaces.Text = "Crustaces"
        '
        'lblEscargots
        '
        Me.lblEscargots.AutoSize = True
        Me.lblEscargots.Location = New System.Drawing.Point(22, 127)
        Me.lblEscargots.Name = "lblEscargots"
        Me.lblEscargots.Size = New System.Drawing.Size(54, 13)
        Me.lblEscargots.TabIndex = 38
        Me.lblEscargots.Text = "Escargots"
        '
        'lblInvertebresMarins
        '
        Me.lblInvertebresMarins.AutoSize = True
        Me.lblInvertebresMarins.Location = New System.Drawing.Point(22, 202)
        Me.lblInvertebresMarins.Name = "lblInvertebresMarins"
        Me.lblInvertebresMarins.Size = New System.Drawing.Size(91, 13)
        Me.lblInvertebresMarins.TabIndex = 39
        Me.lblInvertebresMarins.Text = "InvertebresMarins"
        '
        'lblMateriel
        '
        Me.lblMateriel.AutoSize = True
        Me.lblMateriel.Location = New System.Drawing.Point(22, 227)
        Me.lblMateriel.Name = "lblMateriel"
        Me.lblMateriel.Size = New System.Drawing.Size(44, 13)
        Me.lblMateriel.TabIndex = 40
        Me.lblMateriel.Text = "Materiel"
        '
        'lblProduits
        '
        Me.lblProduits.AutoSize = True
        Me.lblProduits.Location = New System.Drawing.Point(22, 252)
        Me.lblProduits.Name = "lblProduits"
        Me.lblProduits.Size = New System.Drawing.Size(45, 13)
        Me.lblProduits.TabIndex = 41
        Me.lblProduits.Text = "Produits"
        '
        'lblElecEclairage
        '
        Me.lblElecEclairage.AutoSize = True
        Me.lblElecEclairage.Location = New System.Drawing.Point(22, 27)
        Me.lblElecEclairage.Name = "lblElecEclairage"
        Me.lblElecEclairage.Size = New System.Drawing.Size(75, 13)
        Me.lblElecEclairage.TabIndex = 42
        Me.lblElecEclairage.Text = "Elec Eclairage"
        '
        'lblElecFiltre
        '
        Me.lblElecFiltre.AutoSize = True
        Me.lblElecFiltre.Location = New System.Drawing.Point(22, 52)
        Me.lblElecFiltre.Name = "lblElecFiltre"
        Me.lblElecFiltre.Size = New System.Drawing.Size(53, 13)
        Me.lblElecFiltre.TabIndex = 43
        Me.lblElecFiltre.Text = "Elec Filtre"
        '
        'lblElecPompe
        '
        Me.lblElecPompe.AutoSize = True
        Me.lblElecPompe.Location = New System.Drawing.Point(22, 77)
        Me.lblElecPompe.Name = "lblElecPompe"
        Me.lblElecPompe.Size = New System.Drawing.Size(64, 13)
        Me.lblElecPompe.TabIndex = 44
        Me.lblElecPompe.Text = "Elec Pompe"
        '
        'lblElecResistance
        '
        Me.lblElecResistance.AutoSize = True
        Me.lblElecResistance.Location = New System.Drawing.Point(22, 102)
        Me.lblElecResistance.Name = "lblElecResistance"
        Me.lblElecResistance.Size = New System.Drawing.Size(84, 13)
        Me.lblElecResistance.TabIndex = 45
        Me.lblElecResistance.Text = "Elec Résistance"
        '
        'gbxElectricite
        '
        Me.gbxElectricite.Controls.Add(Me.lblElecPompeDoseuse)
        Me.gbxElectricite.Controls.Add(Me.lblElecControleurPompe)
        Me.gbxElectricite.Controls.Add(Me.lblElecOsmolateur)
        Me.gbxElectricite.Controls.Add(Me.lblElecResistance)
        Me.gbxElectricite.Controls.Add(Me.lblTraitElec)
        Me.gbxElectricite.Controls.Add(Me.lblTotalElec)
        Me.gbxElectricite.Controls.Add(Me.lblElecEclairage)
        Me.gbxElectricite.Controls.Add(Me.lblElecFiltre)
        Me.gbxElectricite.Controls.Add(Me.lblElecPompe)
        Me.gbxElectricite.Location = New System.Drawing.Point(430, 63)
        Me.gbxElectricite.Name = "gbxElectricite"
        Me.gbxElectricite.Size = New System.Drawing.Size(259, 266)
        Me.gbxElectricite.TabIndex = 46
        Me.gbxElectricite.TabStop = False
        Me.gbxElectricite.Text = "Electricité"
        '
        'lblElecControleurPompe
        '
        Me.lblElecControleurPompe.AutoSize = True
        Me.lblElecControleurPompe.Location = New System.Drawing.Point(22, 177)
        Me.lblElecControleurPompe.Name = "lblElecControleurPompe"
        Me.lblElecControleurPompe.Size = New System.Drawing.Size(114, 13)
        Me.lblElecControleurPompe.TabIndex = 50
        Me.lblElecControleurPompe.Text = "Elec Controleur pompe"
        '
        'lblElecOsmolateur
        '
        Me.lblElecOsmolateur.AutoSize = True
        Me.lblElecOsmolateur.Location = New System.Drawing.Point(22, 127)
        Me.lblElecOsmolateur.Name = "lblElecOsmolateur"
        Me.lblElecOsmolateur.Size = New System.Drawing.Size(84, 13)
        Me.lblElecOsmolateur.TabIndex = 49
        Me.lblElecOsmolateur.Text = "Elec Osmolateur"
        '
        'lblTraitElec
        '
        Me.lblTraitElec.AutoSize = True
        Me.lblTraitElec.Location = New System.Drawing.Point(5, 196)
        Me.lblTraitElec.Name = "lblTraitElec"
        Me.lblTraitElec.Size = New System.Drawing.Size(253, 13)
        Me.lblTraitElec.TabIndex = 48
        Me.lblTraitElec.Text = "_________________________________________"
        '
        'lblTotalElec
        '
        Me.lblTotalElec.Location = New System.Drawing.Point(8, 218)
        Me.lblTotalElec.Name = "lblTotalElec"
        Me.lblTotalElec.Size = New System.Drawing.Size(245, 26)
        Me.lblTotalElec.TabIndex = 46
        Me.lblTotalElec.Text = "Total : "
        Me.lblTotalElec.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'gbxAchat
        '
        Me.gbxAchat.Controls.Add(Me.lblDecorations)
        Me.gbxAchat.Controls.Add(Me.lblTraitAchats)
        Me.gbxAchat.Controls.Add(Me.lblTotalAchats)
        Me.gbxAchat.Controls.Add(Me.lblAqua)
        Me.gbxAchat.Controls.Add(Me.lblPoissons)
        Me.gbxAchat.Controls.Add(Me.lblProduits)
        Me.gbxAchat.Controls.Add(Me.lblPlantes)
        Me.gbxAchat.Controls.Add(Me.lblMateriel)
        Me.gbxAchat.Controls.Add(Me.lblCoraux)
        Me.gbxAchat.Controls.Add(Me.lblInvertebresMarins)
        Me.gbxAchat.Controls.Add(Me.lblCrustaces)
        Me.gbxAchat.Controls.Add(Me.lblEscargots)
        Me.gbxAchat.Location = New System.Drawing.Point(172, 63)
        Me.gbxAchat.Name = "gbxAchat"
        Me.gbxAchat.Size = New System.Drawing.Size(252, 317)
        Me.gbxAchat.TabIndex = 47
        Me.gbxAchat.TabStop = False
        Me.gbxAchat.Text = "Achats"
        '
        'lblDecorations
        '
        Me.lblDecorations.AutoSize = True
        Me.lblDecorations.Location = New System.Drawing.Point(22, 102)
        Me.lblDecorations.Name = "lblDecorations"
        Me.lblDecorations.Size = New System.Drawing.Size(64, 13)
        Me.lblDecorations.TabIndex = 51
        Me.lblDecorations.Text = "Décorations"
        '
        'lblTraitAchats
        '
        Me.lblTraitAchats.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblTraitAchats.AutoSize = True
        Me.lblTraitAchats.Location = New System.Drawing.Point(6, 269)
        Me.lblTraitAchats.Name = "lblTraitAchats"
        Me.lblTraitAchats.Size = New System.Drawing.Size(241, 13)
        Me.lblTraitAchats.TabIndex = 50
        Me.lblTraitAchats.Text = "_______________________________________"
        '
        'lblTotalAchats
        '
        Me.lblTotalAchats.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblTotalAchats.Location = New System.Drawing.Point(9, 291)
        Me.lblTotalAchats.Name = "lblTotalAchats"
        Me.lblTotalAchats.Size = New System.Drawing.Size(230, 13)
        Me.lblTotalAchats.TabIndex = 49
        Me.lblTotalAchats.Text = "Total : "
        Me.lblTotalAchats.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dtpDebut
        '
        Me.dtpDebut.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDebut.Location = New System.Drawing.Point(232, 36)
        Me.dtpDebut.Name = "dtpDebut"
        Me.dtpDebut.Size = New System.Drawing.Size(97, 20)
        Me.dtpDebut.TabIndex = 48
        '
        'dtpFin
        '
        Me.dtpFin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFin.Location = New System.Drawing.Point(363, 36)
        Me.dtpFin.Name = "dtpFin"
        Me.dtpFin.Size = New System.Drawing.Size(97, 20)
        Me.dtpFin.TabIndex = 49
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblTotalComplet)
        Me.GroupBox1.Location = New System.Drawing.Point(430, 335)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(259, 48)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(335, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 13)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "au "
        '
        'lblElecPompeDoseuse
        '
        Me.lblElecPompeDoseuse.AutoSize = True
        Me.lblElecPompeDoseuse.Location = New System.Drawing.Point(22, 152)
        Me.lblElecPompeDoseuse.Name = "lblElecPompeDoseuse"
        Me.lblElecPompeDoseuse.Size = New System.Drawing.Size(107, 13)
        Me.lblElecPompeDoseuse.TabIndex = 51
        Me.lblElecPompeDoseuse.Text = "Elec Pompe doseuse"
        '
        'frmBudget
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(701, 451)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpDebut)
        Me.Controls.Add(Me.dtpFin)
        Me.Controls.Add(Me.gbxAchat)
        Me.Controls.Add(Me.gbxElectricite)
        Me.Controls.Add(Me.lblAnnee)
        Me.Controls.Add(Me.lblAquarium)
        Me.Controls.Add(Me.cbxAquarium)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBudget"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Budget/Dépenses"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.cbxAquarium, 0)
        Me.Controls.SetChildIndex(Me.lblAquarium, 0)
        Me.Controls.SetChildIndex(Me.lblAnnee, 0)
        Me.Controls.SetChildIndex(Me.gbxElectricite, 0)
        Me.Controls.SetChildIndex(Me.gbxAchat, 0)
        Me.Controls.SetChildIndex(Me.dtpFin, 0)
        Me.Controls.SetChildIndex(Me.dtpDebut, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxElectricite.ResumeLayout(False)
        Me.gbxElectricite.PerformLayout()
        Me.gbxAchat.ResumeLayout(False)
        Me.gbxAchat.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents lblAquarium As System.Windows.Forms.Label
    Friend WithEvents cbxAquarium As System.Windows.Forms.ComboBox
    Friend WithEvents lblAnnee As System.Windows.Forms.Label
    Friend WithEvents lblPoissons As System.Windows.Forms.Label
    Friend WithEvents lblPlantes As System.Windows.Forms.Label
    Friend WithEvents lblTotalComplet As System.Windows.Forms.Label
    Friend WithEvents lblAqua As System.Windows.Forms.Label
    Friend WithEvents lblCoraux As System.Windows.Forms.Label
    Friend WithEvents lblCrustaces As System.Windows.Forms.Label
    Friend WithEvents lblEscargots As System.Windows.Forms.Label
    Friend WithEvents lblInvertebresMarins As System.Windows.Forms.Label
    Friend WithEvents lblMateriel As System.Windows.Forms.Label
    Friend WithEvents lblProduits As System.Windows.Forms.Label
    Friend WithEvents lblElecEclairage As System.Windows.Forms.Label
    Friend WithEvents lblElecFiltre As System.Windows.Forms.Label
    Friend WithEvents lblElecPompe As System.Windows.Forms.Label
    Friend WithEvents lblElecResistance As System.Windows.Forms.Label
    Friend WithEvents gbxElectricite As System.Windows.Forms.GroupBox
    Friend WithEvents gbxAchat As System.Windows.Forms.GroupBox
    Friend WithEvents lblTraitElec As System.Windows.Forms.Label
    Friend WithEvents lblTotalElec As System.Windows.Forms.Label
    Friend WithEvents lblTraitAchats As System.Windows.Forms.Label
    Friend WithEvents lblTotalAchats As System.Windows.Forms.Label
    Friend WithEvents dtpDebut As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFin As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblElecControleurPompe As System.Windows.Forms.Label
    Friend WithEvents lblElecOsmolateur As System.Windows.Forms.Label
    Friend WithEvents lblDecorations As System.Windows.Forms.Label
    Friend WithEvents lblElecPompeDoseuse As Label
End Class
