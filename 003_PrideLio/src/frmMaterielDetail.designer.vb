<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMaterielDetail
    Inherits PrideLio.Presentation.FormBase

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMaterielDetail))
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblCommentaires = New System.Windows.Forms.Label()
        Me.lblNom = New System.Windows.Forms.Label()
        Me.txtNom = New System.Windows.Forms.TextBox()
        Me.cbxMag = New System.Windows.Forms.ComboBox()
        Me.lblMag = New System.Windows.Forms.Label()
        Me.cbxMarque = New System.Windows.Forms.ComboBox()
        Me.lblMarque = New System.Windows.Forms.Label()
        Me.lblPrix = New System.Windows.Forms.Label()
        Me.txtPrix = New System.Windows.Forms.NumericUpDown()
        Me.cbxNotePerso = New System.Windows.Forms.ComboBox()
        Me.lblNotePerso = New System.Windows.Forms.Label()
        Me.lblEuro = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.cbxType = New System.Windows.Forms.ComboBox()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cbxAquarium = New System.Windows.Forms.ComboBox()
        Me.gbxPhoto = New System.Windows.Forms.GroupBox()
        Me.linkGoogleImage = New System.Windows.Forms.LinkLabel()
        Me.btnPhoto = New System.Windows.Forms.Button()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.lblAqua = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblDureeDeVie = New System.Windows.Forms.Label()
        Me.txtDureeDeVie = New System.Windows.Forms.NumericUpDown()
        Me.dtpDateUtilisation = New System.Windows.Forms.DateTimePicker()
        Me.lblDateUtilisation = New System.Windows.Forms.Label()
        Me.lblDureeUtilisation = New System.Windows.Forms.Label()
        Me.txtDureeUtilisationJour = New System.Windows.Forms.NumericUpDown()
        Me.lblDureeUtilisationJour = New System.Windows.Forms.Label()
        Me.lblTexteDureeDeVie = New System.Windows.Forms.Label()
        Me.btnAjouterEntretien = New System.Windows.Forms.Button()
        Me.cbxUniteDeVie = New System.Windows.Forms.ComboBox()
        Me.ofdPhoto = New System.Windows.Forms.OpenFileDialog()
        Me.lblDebit = New System.Windows.Forms.Label()
        Me.txtDebit = New System.Windows.Forms.NumericUpDown()
        Me.lblUniteDebit = New System.Windows.Forms.Label()
        Me.lblUniteConsommation = New System.Windows.Forms.Label()
        Me.txtConsommation = New System.Windows.Forms.NumericUpDown()
        Me.lblConsommation = New System.Windows.Forms.Label()
        Me.lblTempCouleur = New System.Windows.Forms.Label()
        Me.txtTempCouleur = New System.Windows.Forms.NumericUpDown()
        Me.lblUniteTempCouleur = New System.Windows.Forms.Label()
        Me.cbxEtat = New System.Windows.Forms.ComboBox()
        Me.lblEtat = New System.Windows.Forms.Label()
        Me.btnMagasin = New System.Windows.Forms.Button()
        Me.UcCommentaires = New Obmetor.Common.UcRichTextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnDetailVoies = New System.Windows.Forms.Button()
        CType(Me.txtPrix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxPhoto.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDureeDeVie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDureeUtilisationJour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDebit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConsommation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempCouleur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpDate
        '
        Me.dtpDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpDate.Location = New System.Drawing.Point(247, 280)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(186, 20)
        Me.dtpDate.TabIndex = 28
        '
        'lblDate
        '
        Me.lblDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(165, 284)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(74, 13)
        Me.lblDate.TabIndex = 27
        Me.lblDate.Text = "Date d'achat :"
        '
        'lblCommentaires
        '
        Me.lblCommentaires.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCommentaires.AutoSize = True
        Me.lblCommentaires.Location = New System.Drawing.Point(165, 403)
        Me.lblCommentaires.Name = "lblCommentaires"
        Me.lblCommentaires.Size = New System.Drawing.Size(79, 13)
        Me.lblCommentaires.TabIndex = 39
        Me.lblCommentaires.Text = "Commentaires :"
        '
        'lblNom
        '
        Me.lblNom.AutoSize = True
        Me.lblNom.Location = New System.Drawing.Point(165, 15)
        Me.lblNom.Name = "lblNom"
        Me.lblNom.Size = New System.Drawing.Size(35, 13)
        Me.lblNom.TabIndex = 0
        Me.lblNom.Text = "Nom :"
        '
        'txtNom
        '
        Me.txtNom.Location = New System.Drawing.Point(233, 12)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(268, 20)
        Me.txtNom.TabIndex = 1
        '
        'cbxMag
        '
        Me.cbxMag.DisplayMember = "numIdMag"
        Me.cbxMag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMag.FormattingEnabled = True
        Me.cbxMag.Location = New System.Drawing.Point(233, 92)
        Me.cbxMag.Name = "cbxMag"
        Me.cbxMag.Size = New System.Drawing.Size(239, 21)
        Me.cbxMag.TabIndex = 9
        Me.cbxMag.ValueMember = "numIdMag"
        '
        'lblMag
        '
        Me.lblMag.AutoSize = True
        Me.lblMag.Location = New System.Drawing.Point(165, 95)
        Me.lblMag.Name = "lblMag"
        Me.lblMag.Size = New System.Drawing.Size(53, 13)
        Me.lblMag.TabIndex = 8
        Me.lblMag.Text = "Magasin :"
        '
        'cbxMarque
        '
        Me.cbxMarque.DisplayMember = "numIdMarque"
        Me.cbxMarque.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMarque.FormattingEnabled = True
        Me.cbxMarque.Location = New System.Drawing.Point(233, 65)
        Me.cbxMarque.Name = "cbxMarque"
        Me.cbxMarque.Size = New System.Drawing.Size(268, 21)
        Me.cbxMarque.TabIndex = 7
        Me.cbxMarque.ValueMember = "numIdMarque"
        '
        'lblMarque
        '
        Me.lblMarque.AutoSize = True
        Me.lblMarque.Location = New System.Drawing.Point(165, 68)
        Me.lblMarque.Name = "lblMarque"
        Me.lblMarque.Size = New System.Drawing.Size(49, 13)
        Me.lblMarque.TabIndex = 6
        Me.lblMarque.Text = "Marque :"
        '
        'lblPrix
        '
        Me.lblPrix.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPrix.AutoSize = True
        Me.lblPrix.Location = New System.Drawing.Point(165, 256)
        Me.lblPrix.Name = "lblPrix"
        Me.lblPrix.Size = New System.Drawing.Size(30, 13)
        Me.lblPrix.TabIndex = 24
        Me.lblPrix.Text = "Prix :"
        '
        'txtPrix
        '
        Me.txtPrix.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPrix.DecimalPlaces = 2
        Me.txtPrix.Location = New System.Drawing.Point(247, 254)
        Me.txtPrix.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtPrix.Name = "txtPrix"
        Me.txtPrix.Size = New System.Drawing.Size(69, 20)
        Me.txtPrix.TabIndex = 25
        '
        'cbxNotePerso
        '
        Me.cbxNotePerso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxNotePerso.FormattingEnabled = True
        Me.cbxNotePerso.Items.AddRange(New Object() {"0/10", "1/10", "2/10", "3/10", "4/10", "5/10", "6/10", "7/10", "8/10", "9/10", "10/10"})
        Me.cbxNotePerso.Location = New System.Drawing.Point(664, 11)
        Me.cbxNotePerso.Name = "cbxNotePerso"
        Me.cbxNotePerso.Size = New System.Drawing.Size(63, 21)
        Me.cbxNotePerso.TabIndex = 3
        '
        'lblNotePerso
        '
        Me.lblNotePerso.AutoSize = True
        Me.lblNotePerso.Location = New System.Drawing.Point(558, 14)
        Me.lblNotePerso.Name = "lblNotePerso"
        Me.lblNotePerso.Size = New System.Drawing.Size(93, 13)
        Me.lblNotePerso.TabIndex = 2
        Me.lblNotePerso.Text = "Note personnelle :"
        '
        'lblEuro
        '
        Me.lblEuro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblEuro.AutoSize = True
        Me.lblEuro.Location = New System.Drawing.Point(324, 256)
        Me.lblEuro.Name = "lblEuro"
        Me.lblEuro.Size = New System.Drawing.Size(13, 13)
        Me.lblEuro.TabIndex = 26
        Me.lblEuro.Text = "€"
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Location = New System.Drawing.Point(165, 122)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(37, 13)
        Me.lblType.TabIndex = 11
        Me.lblType.Text = "Type :"
        '
        'cbxType
        '
        Me.cbxType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxType.FormattingEnabled = True
        Me.cbxType.Location = New System.Drawing.Point(233, 119)
        Me.cbxType.Name = "cbxType"
        Me.cbxType.Size = New System.Drawing.Size(160, 21)
        Me.cbxType.TabIndex = 12
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'cbxAquarium
        '
        Me.cbxAquarium.DisplayMember = "numIdAqua"
        Me.cbxAquarium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAquarium.FormattingEnabled = True
        Me.ErrorProvider.SetIconAlignment(Me.cbxAquarium, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.cbxAquarium.Location = New System.Drawing.Point(233, 38)
        Me.cbxAquarium.Name = "cbxAquarium"
        Me.cbxAquarium.Size = New System.Drawing.Size(268, 21)
        Me.cbxAquarium.TabIndex = 5
        Me.cbxAquarium.ValueMember = "numIdAqua"
        '
        'gbxPhoto
        '
        Me.gbxPhoto.Controls.Add(Me.linkGoogleImage)
        Me.gbxPhoto.Controls.Add(Me.btnPhoto)
        Me.gbxPhoto.Location = New System.Drawing.Point(507, 41)
        Me.gbxPhoto.Name = "gbxPhoto"
        Me.gbxPhoto.Size = New System.Drawing.Size(220, 185)
        Me.gbxPhoto.TabIndex = 41
        Me.gbxPhoto.TabStop = False
        Me.gbxPhoto.Text = "Photo"
        '
        'linkGoogleImage
        '
        Me.linkGoogleImage.AutoSize = True
        Me.linkGoogleImage.Location = New System.Drawing.Point(42, 0)
        Me.linkGoogleImage.Name = "linkGoogleImage"
        Me.linkGoogleImage.Size = New System.Drawing.Size(78, 13)
        Me.linkGoogleImage.TabIndex = 0
        Me.linkGoogleImage.TabStop = True
        Me.linkGoogleImage.Text = "Google Images"
        '
        'btnPhoto
        '
        Me.btnPhoto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPhoto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPhoto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPhoto.Location = New System.Drawing.Point(3, 16)
        Me.btnPhoto.Name = "btnPhoto"
        Me.btnPhoto.Size = New System.Drawing.Size(214, 166)
        Me.btnPhoto.TabIndex = 1
        Me.btnPhoto.Text = "Cliquez pour ajouter ou modifier une photo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Si vous " &
    "n'avez pas de photo, cliquez sur Google Images et vous pourrez sélectionner une " &
    "photo sur Internet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnPhoto.UseVisualStyleBackColor = True
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEnregistrer.Image = My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.Location = New System.Drawing.Point(569, 489)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(85, 30)
        Me.btnEnregistrer.TabIndex = 42
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(660, 489)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 43
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'lblAqua
        '
        Me.lblAqua.AutoSize = True
        Me.lblAqua.Location = New System.Drawing.Point(165, 41)
        Me.lblAqua.Name = "lblAqua"
        Me.lblAqua.Size = New System.Drawing.Size(57, 13)
        Me.lblAqua.TabIndex = 4
        Me.lblAqua.Text = "Aquarium :"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 526)
        Me.Panel1.TabIndex = 32
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.materiels
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'lblDureeDeVie
        '
        Me.lblDureeDeVie.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDureeDeVie.AutoSize = True
        Me.lblDureeDeVie.Location = New System.Drawing.Point(165, 308)
        Me.lblDureeDeVie.Name = "lblDureeDeVie"
        Me.lblDureeDeVie.Size = New System.Drawing.Size(74, 13)
        Me.lblDureeDeVie.TabIndex = 29
        Me.lblDureeDeVie.Text = "Durée de vie :"
        '
        'txtDureeDeVie
        '
        Me.txtDureeDeVie.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDureeDeVie.DecimalPlaces = 2
        Me.txtDureeDeVie.Location = New System.Drawing.Point(258, 306)
        Me.txtDureeDeVie.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtDureeDeVie.Name = "txtDureeDeVie"
        Me.txtDureeDeVie.Size = New System.Drawing.Size(74, 20)
        Me.txtDureeDeVie.TabIndex = 30
        '
        'dtpDateUtilisation
        '
        Me.dtpDateUtilisation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpDateUtilisation.Location = New System.Drawing.Point(258, 332)
        Me.dtpDateUtilisation.Name = "dtpDateUtilisation"
        Me.dtpDateUtilisation.Size = New System.Drawing.Size(205, 20)
        Me.dtpDateUtilisation.TabIndex = 33
        '
        'lblDateUtilisation
        '
        Me.lblDateUtilisation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDateUtilisation.AutoSize = True
        Me.lblDateUtilisation.Location = New System.Drawing.Point(165, 336)
        Me.lblDateUtilisation.Name = "lblDateUtilisation"
        Me.lblDateUtilisation.Size = New System.Drawing.Size(90, 13)
        Me.lblDateUtilisation.TabIndex = 32
        Me.lblDateUtilisation.Text = "Date d'utilisation :"
        '
        'lblDureeUtilisation
        '
        Me.lblDureeUtilisation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDureeUtilisation.AutoSize = True
        Me.lblDureeUtilisation.Location = New System.Drawing.Point(165, 360)
        Me.lblDureeUtilisation.Name = "lblDureeUtilisation"
        Me.lblDureeUtilisation.Size = New System.Drawing.Size(96, 26)
        Me.lblDureeUtilisation.TabIndex = 34
        Me.lblDureeUtilisation.Text = "Durée d'utilisation :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(par jour)"
        '
        'txtDureeUtilisationJour
        '
        Me.txtDureeUtilisationJour.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDureeUtilisationJour.DecimalPlaces = 2
        Me.txtDureeUtilisationJour.Location = New System.Drawing.Point(258, 358)
        Me.txtDureeUtilisationJour.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtDureeUtilisationJour.Name = "txtDureeUtilisationJour"
        Me.txtDureeUtilisationJour.Size = New System.Drawing.Size(55, 20)
        Me.txtDureeUtilisationJour.TabIndex = 35
        '
        'lblDureeUtilisationJour
        '
        Me.lblDureeUtilisationJour.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDureeUtilisationJour.AutoSize = True
        Me.lblDureeUtilisationJour.Location = New System.Drawing.Point(318, 361)
        Me.lblDureeUtilisationJour.Name = "lblDureeUtilisationJour"
        Me.lblDureeUtilisationJour.Size = New System.Drawing.Size(0, 13)
        Me.lblDureeUtilisationJour.TabIndex = 36
        '
        'lblTexteDureeDeVie
        '
        Me.lblTexteDureeDeVie.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTexteDureeDeVie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTexteDureeDeVie.Location = New System.Drawing.Point(469, 339)
        Me.lblTexteDureeDeVie.Name = "lblTexteDureeDeVie"
        Me.lblTexteDureeDeVie.Size = New System.Drawing.Size(173, 48)
        Me.lblTexteDureeDeVie.TabIndex = 37
        '
        'btnAjouterEntretien
        '
        Me.btnAjouterEntretien.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAjouterEntretien.Image = My.Resources.Resources.ajouter
        Me.btnAjouterEntretien.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAjouterEntretien.Location = New System.Drawing.Point(648, 340)
        Me.btnAjouterEntretien.Name = "btnAjouterEntretien"
        Me.btnAjouterEntretien.Size = New System.Drawing.Size(76, 39)
        Me.btnAjouterEntretien.TabIndex = 38
        Me.btnAjouterEntretien.Text = "&Ajouter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entretien"
        Me.btnAjouterEntretien.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAjouterEntretien.UseVisualStyleBackColor = True
        '
        'cbxUniteDeVie
        '
        Me.cbxUniteDeVie.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbxUniteDeVie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUniteDeVie.FormattingEnabled = True
        Me.cbxUniteDeVie.Items.AddRange(New Object() {"Heures", "Jours", "Semaines", "Mois", "Litres", "MilliLitres"})
        Me.cbxUniteDeVie.Location = New System.Drawing.Point(338, 305)
        Me.cbxUniteDeVie.Name = "cbxUniteDeVie"
        Me.cbxUniteDeVie.Size = New System.Drawing.Size(125, 21)
        Me.cbxUniteDeVie.TabIndex = 31
        '
        'ofdPhoto
        '
        Me.ofdPhoto.FileName = "OpenFileDialog1"
        '
        'lblDebit
        '
        Me.lblDebit.AutoSize = True
        Me.lblDebit.Location = New System.Drawing.Point(165, 203)
        Me.lblDebit.Name = "lblDebit"
        Me.lblDebit.Size = New System.Drawing.Size(38, 13)
        Me.lblDebit.TabIndex = 18
        Me.lblDebit.Text = "Débit :"
        '
        'txtDebit
        '
        Me.txtDebit.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtDebit.Location = New System.Drawing.Point(247, 200)
        Me.txtDebit.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtDebit.Name = "txtDebit"
        Me.txtDebit.Size = New System.Drawing.Size(69, 20)
        Me.txtDebit.TabIndex = 19
        '
        'lblUniteDebit
        '
        Me.lblUniteDebit.AutoSize = True
        Me.lblUniteDebit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteDebit.Location = New System.Drawing.Point(322, 203)
        Me.lblUniteDebit.Name = "lblUniteDebit"
        Me.lblUniteDebit.Size = New System.Drawing.Size(24, 13)
        Me.lblUniteDebit.TabIndex = 20
        Me.lblUniteDebit.Text = "L/h"
        '
        'lblUniteConsommation
        '
        Me.lblUniteConsommation.AutoSize = True
        Me.lblUniteConsommation.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteConsommation.Location = New System.Drawing.Point(322, 178)
        Me.lblUniteConsommation.Name = "lblUniteConsommation"
        Me.lblUniteConsommation.Size = New System.Drawing.Size(35, 13)
        Me.lblUniteConsommation.TabIndex = 17
        Me.lblUniteConsommation.Text = "Watts"
        '
        'txtConsommation
        '
        Me.txtConsommation.DecimalPlaces = 2
        Me.txtConsommation.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtConsommation.Location = New System.Drawing.Point(247, 174)
        Me.txtConsommation.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtConsommation.Name = "txtConsommation"
        Me.txtConsommation.Size = New System.Drawing.Size(69, 20)
        Me.txtConsommation.TabIndex = 16
        '
        'lblConsommation
        '
        Me.lblConsommation.AutoSize = True
        Me.lblConsommation.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblConsommation.Location = New System.Drawing.Point(165, 178)
        Me.lblConsommation.Name = "lblConsommation"
        Me.lblConsommation.Size = New System.Drawing.Size(82, 13)
        Me.lblConsommation.TabIndex = 15
        Me.lblConsommation.Text = "Consommation :"
        '
        'lblTempCouleur
        '
        Me.lblTempCouleur.AutoSize = True
        Me.lblTempCouleur.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTempCouleur.Location = New System.Drawing.Point(165, 230)
        Me.lblTempCouleur.Name = "lblTempCouleur"
        Me.lblTempCouleur.Size = New System.Drawing.Size(126, 13)
        Me.lblTempCouleur.TabIndex = 21
        Me.lblTempCouleur.Text = "Température de couleur :"
        '
        'txtTempCouleur
        '
        Me.txtTempCouleur.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtTempCouleur.Location = New System.Drawing.Point(297, 226)
        Me.txtTempCouleur.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.txtTempCouleur.Name = "txtTempCouleur"
        Me.txtTempCouleur.Size = New System.Drawing.Size(69, 20)
        Me.txtTempCouleur.TabIndex = 22
        '
        'lblUniteTempCouleur
        '
        Me.lblUniteTempCouleur.AutoSize = True
        Me.lblUniteTempCouleur.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteTempCouleur.Location = New System.Drawing.Point(372, 230)
        Me.lblUniteTempCouleur.Name = "lblUniteTempCouleur"
        Me.lblUniteTempCouleur.Size = New System.Drawing.Size(43, 13)
        Me.lblUniteTempCouleur.TabIndex = 23
        Me.lblUniteTempCouleur.Text = "° Kelvin"
        '
        'cbxEtat
        '
        Me.cbxEtat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxEtat.FormattingEnabled = True
        Me.cbxEtat.Location = New System.Drawing.Point(233, 146)
        Me.cbxEtat.Name = "cbxEtat"
        Me.cbxEtat.Size = New System.Drawing.Size(160, 21)
        Me.cbxEtat.TabIndex = 14
        '
        'lblEtat
        '
        Me.lblEtat.AutoSize = True
        Me.lblEtat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblEtat.Location = New System.Drawing.Point(165, 149)
        Me.lblEtat.Name = "lblEtat"
        Me.lblEtat.Size = New System.Drawing.Size(32, 13)
        Me.lblEtat.TabIndex = 13
        Me.lblEtat.Text = "Etat :"
        '
        'btnMagasin
        '
        Me.btnMagasin.Image = My.Resources.Resources.magasins16x16
        Me.btnMagasin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMagasin.Location = New System.Drawing.Point(478, 91)
        Me.btnMagasin.Name = "btnMagasin"
        Me.btnMagasin.Size = New System.Drawing.Size(23, 23)
        Me.btnMagasin.TabIndex = 10
        Me.btnMagasin.UseVisualStyleBackColor = True
        '
        'UcCommentaires
        '
        Me.UcCommentaires.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UcCommentaires.Location = New System.Drawing.Point(250, 400)
        Me.UcCommentaires.Name = "UcCommentaires"
        Me.UcCommentaires.Size = New System.Drawing.Size(477, 83)
        Me.UcCommentaires.TabIndex = 40
        '
        'ToolTip
        '
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'btnDetailVoies
        '
        Me.btnDetailVoies.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDetailVoies.Image = My.Resources.Resources.pompeDoseuse16
        Me.btnDetailVoies.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDetailVoies.Location = New System.Drawing.Point(159, 489)
        Me.btnDetailVoies.Name = "btnDetailVoies"
        Me.btnDetailVoies.Size = New System.Drawing.Size(108, 30)
        Me.btnDetailVoies.TabIndex = 44
        Me.btnDetailVoies.Text = "Détail des voies"
        Me.btnDetailVoies.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDetailVoies.UseVisualStyleBackColor = True
        '
        'frmMaterielDetail
        '
        Me.AcceptButton = Me.btnEnregistrer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(736, 550)
        Me.Controls.Add(Me.btnDetailVoies)
        Me.Controls.Add(Me.UcCommentaires)
        Me.Controls.Add(Me.btnMagasin)
        Me.Controls.Add(Me.lblEtat)
        Me.Controls.Add(Me.cbxEtat)
        Me.Controls.Add(Me.txtTempCouleur)
        Me.Controls.Add(Me.lblUniteTempCouleur)
        Me.Controls.Add(Me.lblTempCouleur)
        Me.Controls.Add(Me.txtConsommation)
        Me.Controls.Add(Me.lblUniteConsommation)
        Me.Controls.Add(Me.lblConsommation)
        Me.Controls.Add(Me.lblUniteDebit)
        Me.Controls.Add(Me.txtDebit)
        Me.Controls.Add(Me.lblDebit)
        Me.Controls.Add(Me.cbxUniteDeVie)
        Me.Controls.Add(Me.btnAjouterEntretien)
        Me.Controls.Add(Me.lblTexteDureeDeVie)
        Me.Controls.Add(Me.lblDureeUtilisationJour)
        Me.Controls.Add(Me.txtDureeUtilisationJour)
        Me.Controls.Add(Me.lblDureeUtilisation)
        Me.Controls.Add(Me.dtpDateUtilisation)
        Me.Controls.Add(Me.lblDateUtilisation)
        Me.Controls.Add(Me.txtDureeDeVie)
        Me.Controls.Add(Me.lblDureeDeVie)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblAqua)
        Me.Controls.Add(Me.cbxAquarium)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.gbxPhoto)
        Me.Controls.Add(Me.cbxType)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.lblEuro)
        Me.Controls.Add(Me.lblNotePerso)
        Me.Controls.Add(Me.cbxNotePerso)
        Me.Controls.Add(Me.txtPrix)
        Me.Controls.Add(Me.lblPrix)
        Me.Controls.Add(Me.lblMarque)
        Me.Controls.Add(Me.cbxMarque)
        Me.Controls.Add(Me.lblMag)
        Me.Controls.Add(Me.cbxMag)
        Me.Controls.Add(Me.txtNom)
        Me.Controls.Add(Me.lblNom)
        Me.Controls.Add(Me.lblCommentaires)
        Me.Controls.Add(Me.lblDate)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMaterielDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Matériel"
        Me.Controls.SetChildIndex(Me.lblDate, 0)
        Me.Controls.SetChildIndex(Me.lblCommentaires, 0)
        Me.Controls.SetChildIndex(Me.lblNom, 0)
        Me.Controls.SetChildIndex(Me.txtNom, 0)
        Me.Controls.SetChildIndex(Me.cbxMag, 0)
        Me.Controls.SetChildIndex(Me.lblMag, 0)
        Me.Controls.SetChildIndex(Me.cbxMarque, 0)
        Me.Controls.SetChildIndex(Me.lblMarque, 0)
        Me.Controls.SetChildIndex(Me.lblPrix, 0)
        Me.Controls.SetChildIndex(Me.txtPrix, 0)
        Me.Controls.SetChildIndex(Me.cbxNotePerso, 0)
        Me.Controls.SetChildIndex(Me.lblNotePerso, 0)
        Me.Controls.SetChildIndex(Me.lblEuro, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.btnEnregistrer, 0)
        Me.Controls.SetChildIndex(Me.lblType, 0)
        Me.Controls.SetChildIndex(Me.cbxType, 0)
        Me.Controls.SetChildIndex(Me.gbxPhoto, 0)
        Me.Controls.SetChildIndex(Me.dtpDate, 0)
        Me.Controls.SetChildIndex(Me.cbxAquarium, 0)
        Me.Controls.SetChildIndex(Me.lblAqua, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.lblDureeDeVie, 0)
        Me.Controls.SetChildIndex(Me.txtDureeDeVie, 0)
        Me.Controls.SetChildIndex(Me.lblDateUtilisation, 0)
        Me.Controls.SetChildIndex(Me.dtpDateUtilisation, 0)
        Me.Controls.SetChildIndex(Me.lblDureeUtilisation, 0)
        Me.Controls.SetChildIndex(Me.txtDureeUtilisationJour, 0)
        Me.Controls.SetChildIndex(Me.lblDureeUtilisationJour, 0)
        Me.Controls.SetChildIndex(Me.lblTexteDureeDeVie, 0)
        Me.Controls.SetChildIndex(Me.btnAjouterEntretien, 0)
        Me.Controls.SetChildIndex(Me.cbxUniteDeVie, 0)
        Me.Controls.SetChildIndex(Me.lblDebit, 0)
        Me.Controls.SetChildIndex(Me.txtDebit, 0)
        Me.Controls.SetChildIndex(Me.lblUniteDebit, 0)
        Me.Controls.SetChildIndex(Me.lblConsommation, 0)
        Me.Controls.SetChildIndex(Me.lblUniteConsommation, 0)
        Me.Controls.SetChildIndex(Me.txtConsommation, 0)
        Me.Controls.SetChildIndex(Me.lblTempCouleur, 0)
        Me.Controls.SetChildIndex(Me.lblUniteTempCouleur, 0)
        Me.Controls.SetChildIndex(Me.txtTempCouleur, 0)
        Me.Controls.SetChildIndex(Me.cbxEtat, 0)
        Me.Controls.SetChildIndex(Me.lblEtat, 0)
        Me.Controls.SetChildIndex(Me.btnMagasin, 0)
        Me.Controls.SetChildIndex(Me.UcCommentaires, 0)
        Me.Controls.SetChildIndex(Me.btnDetailVoies, 0)
        CType(Me.txtPrix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxPhoto.ResumeLayout(False)
        Me.gbxPhoto.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDureeDeVie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDureeUtilisationJour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDebit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConsommation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempCouleur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblCommentaires As System.Windows.Forms.Label
    Friend WithEvents lblNom As System.Windows.Forms.Label
    Friend WithEvents txtNom As System.Windows.Forms.TextBox
    Friend WithEvents cbxMag As System.Windows.Forms.ComboBox
    Friend WithEvents lblMag As System.Windows.Forms.Label
    Friend WithEvents cbxMarque As System.Windows.Forms.ComboBox
    Friend WithEvents lblMarque As System.Windows.Forms.Label
    Friend WithEvents lblPrix As System.Windows.Forms.Label
    Friend WithEvents txtPrix As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbxNotePerso As System.Windows.Forms.ComboBox
    Friend WithEvents lblNotePerso As System.Windows.Forms.Label
    Friend WithEvents lblEuro As System.Windows.Forms.Label
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents btnEnregistrer As System.Windows.Forms.Button
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cbxType As System.Windows.Forms.ComboBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents gbxPhoto As System.Windows.Forms.GroupBox
    Friend WithEvents btnPhoto As System.Windows.Forms.Button
    Friend WithEvents ofdPhoto As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblAqua As System.Windows.Forms.Label
    Friend WithEvents cbxAquarium As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents linkGoogleImage As System.Windows.Forms.LinkLabel
    Friend WithEvents txtDureeDeVie As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDureeDeVie As System.Windows.Forms.Label
    Friend WithEvents lblDureeUtilisationJour As System.Windows.Forms.Label
    Friend WithEvents txtDureeUtilisationJour As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDureeUtilisation As System.Windows.Forms.Label
    Friend WithEvents dtpDateUtilisation As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDateUtilisation As System.Windows.Forms.Label
    Friend WithEvents lblTexteDureeDeVie As System.Windows.Forms.Label
    Friend WithEvents btnAjouterEntretien As System.Windows.Forms.Button
    Friend WithEvents cbxUniteDeVie As System.Windows.Forms.ComboBox
    Friend WithEvents lblUniteDebit As Label
    Friend WithEvents txtDebit As NumericUpDown
    Friend WithEvents lblDebit As Label
    Friend WithEvents txtConsommation As NumericUpDown
    Friend WithEvents lblUniteConsommation As Label
    Friend WithEvents lblConsommation As Label
    Friend WithEvents txtTempCouleur As NumericUpDown
    Friend WithEvents lblUniteTempCouleur As Label
    Friend WithEvents lblTempCouleur As Label
    Friend WithEvents lblEtat As Label
    Friend WithEvents cbxEtat As ComboBox
    Friend WithEvents btnMagasin As Button
    Friend WithEvents UcCommentaires As Obmetor.Common.UcRichTextBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents btnDetailVoies As Button
End Class
