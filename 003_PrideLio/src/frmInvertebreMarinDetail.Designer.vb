<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvertebreMarinDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvertebreMarinDetail))
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblCommentaires = New System.Windows.Forms.Label()
        Me.lblNom = New System.Windows.Forms.Label()
        Me.txtNom = New System.Windows.Forms.TextBox()
        Me.cbxMag = New System.Windows.Forms.ComboBox()
        Me.lblMag = New System.Windows.Forms.Label()
        Me.cbxAquarium = New System.Windows.Forms.ComboBox()
        Me.lblAquarium = New System.Windows.Forms.Label()
        Me.lblPrixAqua = New System.Windows.Forms.Label()
        Me.txtPrix = New System.Windows.Forms.NumericUpDown()
        Me.lblEuro = New System.Windows.Forms.Label()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.gbxPhoto = New System.Windows.Forms.GroupBox()
        Me.linkGoogleImage = New System.Windows.Forms.LinkLabel()
        Me.btnPhoto = New System.Windows.Forms.Button()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.txtTaille = New System.Windows.Forms.NumericUpDown()
        Me.lblCm = New System.Windows.Forms.Label()
        Me.lblQuantite = New System.Windows.Forms.Label()
        Me.txtQuantite = New System.Windows.Forms.NumericUpDown()
        Me.lblNomSci = New System.Windows.Forms.Label()
        Me.cbxNomSci = New System.Windows.Forms.ComboBox()
        Me.btnRechercherNomSciSuivant = New System.Windows.Forms.Button()
        Me.txtNomCommun = New System.Windows.Forms.TextBox()
        Me.lblNomCommun = New System.Windows.Forms.Label()
        Me.lblTaille = New System.Windows.Forms.Label()
        Me.btnRechercherNomSciPrecedent = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnDetails = New System.Windows.Forms.Button()
        Me.ofdPhoto = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbxCauseDeces = New System.Windows.Forms.ComboBox()
        Me.lblCauseDeces = New System.Windows.Forms.Label()
        Me.lblDateDeces = New System.Windows.Forms.Label()
        Me.dtpDateDeces = New System.Windows.Forms.DateTimePicker()
        Me.btnMagasin = New System.Windows.Forms.Button()
        Me.UcCommentaires = New Obmetor.Common.UcRichTextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.txtPrix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxPhoto.SuspendLayout()
        CType(Me.txtTaille, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQuantite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(246, 196)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(200, 20)
        Me.dtpDate.TabIndex = 23
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(164, 200)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(74, 13)
        Me.lblDate.TabIndex = 22
        Me.lblDate.Text = "Date d'achat :"
        '
        'lblCommentaires
        '
        Me.lblCommentaires.AutoSize = True
        Me.lblCommentaires.Location = New System.Drawing.Point(164, 302)
        Me.lblCommentaires.Name = "lblCommentaires"
        Me.lblCommentaires.Size = New System.Drawing.Size(79, 13)
        Me.lblCommentaires.TabIndex = 25
        Me.lblCommentaires.Text = "Commentaires :"
        '
        'lblNom
        '
        Me.lblNom.AutoSize = True
        Me.lblNom.Location = New System.Drawing.Point(164, 15)
        Me.lblNom.Name = "lblNom"
        Me.lblNom.Size = New System.Drawing.Size(35, 13)
        Me.lblNom.TabIndex = 0
        Me.lblNom.Text = "Nom :"
        '
        'txtNom
        '
        Me.txtNom.Location = New System.Drawing.Point(232, 12)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(268, 20)
        Me.txtNom.TabIndex = 1
        '
        'cbxMag
        '
        Me.cbxMag.DisplayMember = "numIdMag"
        Me.cbxMag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMag.FormattingEnabled = True
        Me.cbxMag.Location = New System.Drawing.Point(232, 117)
        Me.cbxMag.Name = "cbxMag"
        Me.cbxMag.Size = New System.Drawing.Size(239, 21)
        Me.cbxMag.TabIndex = 14
        Me.cbxMag.ValueMember = "numIdMag"
        '
        'lblMag
        '
        Me.lblMag.AutoSize = True
        Me.lblMag.Location = New System.Drawing.Point(164, 120)
        Me.lblMag.Name = "lblMag"
        Me.lblMag.Size = New System.Drawing.Size(53, 13)
        Me.lblMag.TabIndex = 13
        Me.lblMag.Text = "Magasin :"
        '
        'cbxAquarium
        '
        Me.cbxAquarium.DisplayMember = "numIdAqua"
        Me.cbxAquarium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAquarium.FormattingEnabled = True
        Me.cbxAquarium.Location = New System.Drawing.Point(232, 90)
        Me.cbxAquarium.Name = "cbxAquarium"
        Me.cbxAquarium.Size = New System.Drawing.Size(268, 21)
        Me.cbxAquarium.TabIndex = 12
        Me.cbxAquarium.ValueMember = "numIdAqua"
        '
        'lblAquarium
        '
        Me.lblAquarium.AutoSize = True
        Me.lblAquarium.Location = New System.Drawing.Point(164, 93)
        Me.lblAquarium.Name = "lblAquarium"
        Me.lblAquarium.Size = New System.Drawing.Size(57, 13)
        Me.lblAquarium.TabIndex = 11
        Me.lblAquarium.Text = "Aquarium :"
        '
        'lblPrixAqua
        '
        Me.lblPrixAqua.AutoSize = True
        Me.lblPrixAqua.Location = New System.Drawing.Point(164, 172)
        Me.lblPrixAqua.Name = "lblPrixAqua"
        Me.lblPrixAqua.Size = New System.Drawing.Size(67, 13)
        Me.lblPrixAqua.TabIndex = 19
        Me.lblPrixAqua.Text = "Prix unitaire :"
        '
        'txtPrix
        '
        Me.txtPrix.DecimalPlaces = 2
        Me.txtPrix.Location = New System.Drawing.Point(232, 170)
        Me.txtPrix.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtPrix.Name = "txtPrix"
        Me.txtPrix.Size = New System.Drawing.Size(69, 20)
        Me.txtPrix.TabIndex = 20
        '
        'lblEuro
        '
        Me.lblEuro.AutoSize = True
        Me.lblEuro.Location = New System.Drawing.Point(306, 174)
        Me.lblEuro.Name = "lblEuro"
        Me.lblEuro.Size = New System.Drawing.Size(13, 13)
        Me.lblEuro.TabIndex = 21
        Me.lblEuro.Text = "€"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'gbxPhoto
        '
        Me.gbxPhoto.Controls.Add(Me.linkGoogleImage)
        Me.gbxPhoto.Controls.Add(Me.btnPhoto)
        Me.gbxPhoto.Location = New System.Drawing.Point(506, 90)
        Me.gbxPhoto.Name = "gbxPhoto"
        Me.gbxPhoto.Size = New System.Drawing.Size(220, 185)
        Me.gbxPhoto.TabIndex = 27
        Me.gbxPhoto.TabStop = False
        Me.gbxPhoto.Text = "Photo"
        '
        'linkGoogleImage
        '
        Me.linkGoogleImage.AutoSize = True
        Me.linkGoogleImage.Location = New System.Drawing.Point(45, 0)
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
        Me.btnPhoto.Text = "Cliquez pour ajouter ou modifier une photo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Si vous n'avez pas d" & _
    "e photo, cliquez sur Google Images et vous pourrez sélectionner une photo sur In" & _
    "ternet"
        Me.btnPhoto.UseVisualStyleBackColor = True
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Image = My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.Location = New System.Drawing.Point(571, 388)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(85, 30)
        Me.btnEnregistrer.TabIndex = 28
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(662, 388)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 29
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'txtTaille
        '
        Me.txtTaille.Location = New System.Drawing.Point(232, 144)
        Me.txtTaille.Name = "txtTaille"
        Me.txtTaille.Size = New System.Drawing.Size(69, 20)
        Me.txtTaille.TabIndex = 17
        '
        'lblCm
        '
        Me.lblCm.AutoSize = True
        Me.lblCm.Location = New System.Drawing.Point(306, 148)
        Me.lblCm.Name = "lblCm"
        Me.lblCm.Size = New System.Drawing.Size(21, 13)
        Me.lblCm.TabIndex = 18
        Me.lblCm.Text = "cm"
        '
        'lblQuantite
        '
        Me.lblQuantite.AutoSize = True
        Me.lblQuantite.Location = New System.Drawing.Point(600, 14)
        Me.lblQuantite.Name = "lblQuantite"
        Me.lblQuantite.Size = New System.Drawing.Size(53, 13)
        Me.lblQuantite.TabIndex = 2
        Me.lblQuantite.Text = "Quantité :"
        '
        'txtQuantite
        '
        Me.txtQuantite.Location = New System.Drawing.Point(659, 12)
        Me.txtQuantite.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtQuantite.Name = "txtQuantite"
        Me.txtQuantite.Size = New System.Drawing.Size(69, 20)
        Me.txtQuantite.TabIndex = 3
        Me.txtQuantite.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblNomSci
        '
        Me.lblNomSci.AutoSize = True
        Me.lblNomSci.Location = New System.Drawing.Point(164, 41)
        Me.lblNomSci.Name = "lblNomSci"
        Me.lblNomSci.Size = New System.Drawing.Size(91, 13)
        Me.lblNomSci.TabIndex = 4
        Me.lblNomSci.Text = "Nom scientifique :"
        '
        'cbxNomSci
        '
        Me.cbxNomSci.DisplayMember = "nomSci"
        Me.cbxNomSci.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxNomSci.FormattingEnabled = True
        Me.cbxNomSci.Location = New System.Drawing.Point(294, 38)
        Me.cbxNomSci.Name = "cbxNomSci"
        Me.cbxNomSci.Size = New System.Drawing.Size(359, 21)
        Me.cbxNomSci.TabIndex = 6
        Me.cbxNomSci.ValueMember = "nomSci"
        '
        'btnRechercherNomSciSuivant
        '
        Me.btnRechercherNomSciSuivant.Image = My.Resources.Resources.FlecheForward
        Me.btnRechercherNomSciSuivant.Location = New System.Drawing.Point(659, 36)
        Me.btnRechercherNomSciSuivant.Name = "btnRechercherNomSciSuivant"
        Me.btnRechercherNomSciSuivant.Size = New System.Drawing.Size(27, 23)
        Me.btnRechercherNomSciSuivant.TabIndex = 7
        Me.btnRechercherNomSciSuivant.UseVisualStyleBackColor = True
        '
        'txtNomCommun
        '
        Me.txtNomCommun.Enabled = False
        Me.txtNomCommun.Location = New System.Drawing.Point(248, 64)
        Me.txtNomCommun.Name = "txtNomCommun"
        Me.txtNomCommun.Size = New System.Drawing.Size(478, 20)
        Me.txtNomCommun.TabIndex = 10
        '
        'lblNomCommun
        '
        Me.lblNomCommun.AutoSize = True
        Me.lblNomCommun.Location = New System.Drawing.Point(164, 67)
        Me.lblNomCommun.Name = "lblNomCommun"
        Me.lblNomCommun.Size = New System.Drawing.Size(78, 13)
        Me.lblNomCommun.TabIndex = 9
        Me.lblNomCommun.Text = "Nom commun :"
        '
        'lblTaille
        '
        Me.lblTaille.AutoSize = True
        Me.lblTaille.Location = New System.Drawing.Point(164, 146)
        Me.lblTaille.Name = "lblTaille"
        Me.lblTaille.Size = New System.Drawing.Size(38, 13)
        Me.lblTaille.TabIndex = 16
        Me.lblTaille.Text = "Taille :"
        '
        'btnRechercherNomSciPrecedent
        '
        Me.btnRechercherNomSciPrecedent.Image = My.Resources.Resources.FlecheBack
        Me.btnRechercherNomSciPrecedent.Location = New System.Drawing.Point(261, 37)
        Me.btnRechercherNomSciPrecedent.Name = "btnRechercherNomSciPrecedent"
        Me.btnRechercherNomSciPrecedent.Size = New System.Drawing.Size(27, 23)
        Me.btnRechercherNomSciPrecedent.TabIndex = 5
        Me.btnRechercherNomSciPrecedent.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 425)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.invertebresMarins
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'btnDetails
        '
        Me.btnDetails.Image = My.Resources.Resources.Eye
        Me.btnDetails.Location = New System.Drawing.Point(692, 36)
        Me.btnDetails.Name = "btnDetails"
        Me.btnDetails.Size = New System.Drawing.Size(25, 23)
        Me.btnDetails.TabIndex = 8
        Me.btnDetails.UseVisualStyleBackColor = True
        '
        'ofdPhoto
        '
        Me.ofdPhoto.FileName = "OpenFileDialog1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbxCauseDeces)
        Me.GroupBox1.Controls.Add(Me.lblCauseDeces)
        Me.GroupBox1.Controls.Add(Me.lblDateDeces)
        Me.GroupBox1.Controls.Add(Me.dtpDateDeces)
        Me.GroupBox1.Location = New System.Drawing.Point(167, 222)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 71)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Décès/retrait"
        '
        'cbxCauseDeces
        '
        Me.cbxCauseDeces.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCauseDeces.Enabled = False
        Me.cbxCauseDeces.FormattingEnabled = True
        Me.cbxCauseDeces.Items.AddRange(New Object() {"Don", "Inconnue", "Maladie", "Retiré", "Vendu"})
        Me.cbxCauseDeces.Location = New System.Drawing.Point(88, 41)
        Me.cbxCauseDeces.Name = "cbxCauseDeces"
        Me.cbxCauseDeces.Size = New System.Drawing.Size(200, 21)
        Me.cbxCauseDeces.TabIndex = 3
        '
        'lblCauseDeces
        '
        Me.lblCauseDeces.AutoSize = True
        Me.lblCauseDeces.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCauseDeces.Location = New System.Drawing.Point(11, 44)
        Me.lblCauseDeces.Name = "lblCauseDeces"
        Me.lblCauseDeces.Size = New System.Drawing.Size(43, 13)
        Me.lblCauseDeces.TabIndex = 2
        Me.lblCauseDeces.Text = "Cause :"
        '
        'lblDateDeces
        '
        Me.lblDateDeces.AutoSize = True
        Me.lblDateDeces.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateDeces.Location = New System.Drawing.Point(11, 21)
        Me.lblDateDeces.Name = "lblDateDeces"
        Me.lblDateDeces.Size = New System.Drawing.Size(36, 13)
        Me.lblDateDeces.TabIndex = 0
        Me.lblDateDeces.Text = "Date :"
        '
        'dtpDateDeces
        '
        Me.dtpDateDeces.Checked = False
        Me.dtpDateDeces.Location = New System.Drawing.Point(88, 15)
        Me.dtpDateDeces.Name = "dtpDateDeces"
        Me.dtpDateDeces.ShowCheckBox = True
        Me.dtpDateDeces.Size = New System.Drawing.Size(200, 20)
        Me.dtpDateDeces.TabIndex = 1
        '
        'btnMagasin
        '
        Me.btnMagasin.Image = My.Resources.Resources.magasins16x16
        Me.btnMagasin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMagasin.Location = New System.Drawing.Point(477, 116)
        Me.btnMagasin.Name = "btnMagasin"
        Me.btnMagasin.Size = New System.Drawing.Size(23, 23)
        Me.btnMagasin.TabIndex = 15
        Me.btnMagasin.UseVisualStyleBackColor = True
        '
        'UcCommentaires
        '
        Me.UcCommentaires.Location = New System.Drawing.Point(249, 299)
        Me.UcCommentaires.Name = "UcCommentaires"
        Me.UcCommentaires.Size = New System.Drawing.Size(477, 83)
        Me.UcCommentaires.TabIndex = 26
        '
        'ToolTip
        '
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'frmInvertebreMarinDetail
        '
        Me.AcceptButton = Me.btnEnregistrer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(735, 449)
        Me.Controls.Add(Me.UcCommentaires)
        Me.Controls.Add(Me.btnMagasin)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnDetails)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnRechercherNomSciPrecedent)
        Me.Controls.Add(Me.lblTaille)
        Me.Controls.Add(Me.lblNomCommun)
        Me.Controls.Add(Me.txtNomCommun)
        Me.Controls.Add(Me.btnRechercherNomSciSuivant)
        Me.Controls.Add(Me.cbxNomSci)
        Me.Controls.Add(Me.lblNomSci)
        Me.Controls.Add(Me.txtQuantite)
        Me.Controls.Add(Me.lblQuantite)
        Me.Controls.Add(Me.lblCm)
        Me.Controls.Add(Me.txtTaille)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.gbxPhoto)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.lblEuro)
        Me.Controls.Add(Me.txtPrix)
        Me.Controls.Add(Me.lblPrixAqua)
        Me.Controls.Add(Me.lblAquarium)
        Me.Controls.Add(Me.cbxAquarium)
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
        Me.Name = "frmInvertebreMarinDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Invertébré marin"
        Me.Controls.SetChildIndex(Me.lblDate, 0)
        Me.Controls.SetChildIndex(Me.lblCommentaires, 0)
        Me.Controls.SetChildIndex(Me.lblNom, 0)
        Me.Controls.SetChildIndex(Me.txtNom, 0)
        Me.Controls.SetChildIndex(Me.cbxMag, 0)
        Me.Controls.SetChildIndex(Me.lblMag, 0)
        Me.Controls.SetChildIndex(Me.cbxAquarium, 0)
        Me.Controls.SetChildIndex(Me.lblAquarium, 0)
        Me.Controls.SetChildIndex(Me.lblPrixAqua, 0)
        Me.Controls.SetChildIndex(Me.txtPrix, 0)
        Me.Controls.SetChildIndex(Me.lblEuro, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.btnEnregistrer, 0)
        Me.Controls.SetChildIndex(Me.gbxPhoto, 0)
        Me.Controls.SetChildIndex(Me.dtpDate, 0)
        Me.Controls.SetChildIndex(Me.txtTaille, 0)
        Me.Controls.SetChildIndex(Me.lblCm, 0)
        Me.Controls.SetChildIndex(Me.lblQuantite, 0)
        Me.Controls.SetChildIndex(Me.txtQuantite, 0)
        Me.Controls.SetChildIndex(Me.lblNomSci, 0)
        Me.Controls.SetChildIndex(Me.cbxNomSci, 0)
        Me.Controls.SetChildIndex(Me.btnRechercherNomSciSuivant, 0)
        Me.Controls.SetChildIndex(Me.txtNomCommun, 0)
        Me.Controls.SetChildIndex(Me.lblNomCommun, 0)
        Me.Controls.SetChildIndex(Me.lblTaille, 0)
        Me.Controls.SetChildIndex(Me.btnRechercherNomSciPrecedent, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.btnDetails, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.btnMagasin, 0)
        Me.Controls.SetChildIndex(Me.UcCommentaires, 0)
        CType(Me.txtPrix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxPhoto.ResumeLayout(False)
        Me.gbxPhoto.PerformLayout()
        CType(Me.txtTaille, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQuantite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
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
    Friend WithEvents cbxAquarium As System.Windows.Forms.ComboBox
    Friend WithEvents lblAquarium As System.Windows.Forms.Label
    Friend WithEvents lblPrixAqua As System.Windows.Forms.Label
    Friend WithEvents txtPrix As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblEuro As System.Windows.Forms.Label
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents btnEnregistrer As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents gbxPhoto As System.Windows.Forms.GroupBox
    Friend WithEvents btnPhoto As System.Windows.Forms.Button
    Friend WithEvents ofdPhoto As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblCm As System.Windows.Forms.Label
    Friend WithEvents txtTaille As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtQuantite As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblQuantite As System.Windows.Forms.Label
    Friend WithEvents lblNomSci As System.Windows.Forms.Label
    Friend WithEvents cbxNomSci As System.Windows.Forms.ComboBox
    Friend WithEvents btnRechercherNomSciSuivant As System.Windows.Forms.Button
    Friend WithEvents lblNomCommun As System.Windows.Forms.Label
    Friend WithEvents txtNomCommun As System.Windows.Forms.TextBox
    Friend WithEvents lblTaille As System.Windows.Forms.Label
    Friend WithEvents btnRechercherNomSciPrecedent As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents linkGoogleImage As System.Windows.Forms.LinkLabel
    Friend WithEvents btnDetails As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbxCauseDeces As System.Windows.Forms.ComboBox
    Friend WithEvents lblCauseDeces As System.Windows.Forms.Label
    Friend WithEvents lblDateDeces As System.Windows.Forms.Label
    Friend WithEvents dtpDateDeces As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnMagasin As System.Windows.Forms.Button
    Friend WithEvents UcCommentaires As Obmetor.Common.UcRichTextBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
