Imports Obmetor.Common

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAquaDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAquaDetail))
        Me.dtpDateMiseEnEauAqua = New System.Windows.Forms.DateTimePicker()
        Me.lblDateMiseEnEauAqua = New System.Windows.Forms.Label()
        Me.lblCommentaires = New System.Windows.Forms.Label()
        Me.lblNomAqua = New System.Windows.Forms.Label()
        Me.txtNomAqua = New System.Windows.Forms.TextBox()
        Me.lblDimensions = New System.Windows.Forms.Label()
        Me.txtLongueurAqua = New System.Windows.Forms.NumericUpDown()
        Me.txtLargeurAqua = New System.Windows.Forms.NumericUpDown()
        Me.txtHauteurAqua = New System.Windows.Forms.NumericUpDown()
        Me.lblVolumeCalcAqua = New System.Windows.Forms.Label()
        Me.txtVolumeCalcAqua = New System.Windows.Forms.TextBox()
        Me.lblVolumeCalcBrutAqua = New System.Windows.Forms.Label()
        Me.txtVolumeCalcBrutAqua = New System.Windows.Forms.TextBox()
        Me.txtVolumeCalcReelAqua = New System.Windows.Forms.TextBox()
        Me.lblVolumeCalcReelAqua = New System.Windows.Forms.Label()
        Me.cbxMag = New System.Windows.Forms.ComboBox()
        Me.lblMag = New System.Windows.Forms.Label()
        Me.cbxMarque = New System.Windows.Forms.ComboBox()
        Me.lblMarque = New System.Windows.Forms.Label()
        Me.lblPrixAqua = New System.Windows.Forms.Label()
        Me.txtPrixAqua = New System.Windows.Forms.NumericUpDown()
        Me.cbxNotePersoAqua = New System.Windows.Forms.ComboBox()
        Me.lblNotePersoAqua = New System.Windows.Forms.Label()
        Me.lblEuro = New System.Windows.Forms.Label()
        Me.lblTypeAqua = New System.Windows.Forms.Label()
        Me.cbxTypeAqua = New System.Windows.Forms.ComboBox()
        Me.gbxDimensions = New System.Windows.Forms.GroupBox()
        Me.lblDim5 = New System.Windows.Forms.Label()
        Me.lblDim4 = New System.Windows.Forms.Label()
        Me.lblDim3 = New System.Windows.Forms.Label()
        Me.lblDim2 = New System.Windows.Forms.Label()
        Me.txtDimSuppl2 = New System.Windows.Forms.NumericUpDown()
        Me.txtDimSuppl1 = New System.Windows.Forms.NumericUpDown()
        Me.lblDim1 = New System.Windows.Forms.Label()
        Me.gbxVolume = New System.Windows.Forms.GroupBox()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.gbxPhoto = New System.Windows.Forms.GroupBox()
        Me.btnPhoto = New System.Windows.Forms.Button()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblNbPlantes = New System.Windows.Forms.Label()
        Me.lblPourcentagePopulation = New System.Windows.Forms.Label()
        Me.lblNbPoissons = New System.Windows.Forms.Label()
        Me.lblForme = New System.Windows.Forms.Label()
        Me.cbxForme = New System.Windows.Forms.ComboBox()
        Me.ofdPhoto = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTipImage = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnMagasin = New System.Windows.Forms.Button()
        Me.UcCommentaires = New Obmetor.Common.UcRichTextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.dtpDateAchat = New System.Windows.Forms.DateTimePicker()
        Me.lblDateAchat = New System.Windows.Forms.Label()
        CType(Me.txtLongueurAqua, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLargeurAqua, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHauteurAqua, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrixAqua, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxDimensions.SuspendLayout()
        CType(Me.txtDimSuppl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDimSuppl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxVolume.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxPhoto.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtpDateMiseEnEauAqua
        '
        Me.dtpDateMiseEnEauAqua.Location = New System.Drawing.Point(232, 172)
        Me.dtpDateMiseEnEauAqua.Name = "dtpDateMiseEnEauAqua"
        Me.dtpDateMiseEnEauAqua.Size = New System.Drawing.Size(200, 20)
        Me.dtpDateMiseEnEauAqua.TabIndex = 17
        '
        'lblDateMiseEnEauAqua
        '
        Me.lblDateMiseEnEauAqua.AutoSize = True
        Me.lblDateMiseEnEauAqua.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateMiseEnEauAqua.Location = New System.Drawing.Point(159, 175)
        Me.lblDateMiseEnEauAqua.Name = "lblDateMiseEnEauAqua"
        Me.lblDateMiseEnEauAqua.Size = New System.Drawing.Size(71, 13)
        Me.lblDateMiseEnEauAqua.TabIndex = 16
        Me.lblDateMiseEnEauAqua.Text = "Mise en eau :"
        '
        'lblCommentaires
        '
        Me.lblCommentaires.AutoSize = True
        Me.lblCommentaires.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCommentaires.Location = New System.Drawing.Point(159, 446)
        Me.lblCommentaires.Name = "lblCommentaires"
        Me.lblCommentaires.Size = New System.Drawing.Size(79, 13)
        Me.lblCommentaires.TabIndex = 23
        Me.lblCommentaires.Text = "Commentaires :"
        '
        'lblNomAqua
        '
        Me.lblNomAqua.AutoSize = True
        Me.lblNomAqua.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNomAqua.Location = New System.Drawing.Point(159, 16)
        Me.lblNomAqua.Name = "lblNomAqua"
        Me.lblNomAqua.Size = New System.Drawing.Size(35, 13)
        Me.lblNomAqua.TabIndex = 0
        Me.lblNomAqua.Text = "Nom :"
        '
        'txtNomAqua
        '
        Me.txtNomAqua.Location = New System.Drawing.Point(227, 13)
        Me.txtNomAqua.Name = "txtNomAqua"
        Me.txtNomAqua.Size = New System.Drawing.Size(268, 20)
        Me.txtNomAqua.TabIndex = 1
        '
        'lblDimensions
        '
        Me.lblDimensions.AutoSize = True
        Me.lblDimensions.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDimensions.Location = New System.Drawing.Point(10, 23)
        Me.lblDimensions.Name = "lblDimensions"
        Me.lblDimensions.Size = New System.Drawing.Size(67, 13)
        Me.lblDimensions.TabIndex = 0
        Me.lblDimensions.Text = "Dimensions :"
        '
        'txtLongueurAqua
        '
        Me.txtLongueurAqua.Location = New System.Drawing.Point(258, 21)
        Me.txtLongueurAqua.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtLongueurAqua.Name = "txtLongueurAqua"
        Me.txtLongueurAqua.Size = New System.Drawing.Size(45, 20)
        Me.txtLongueurAqua.TabIndex = 2
        '
        'txtLargeurAqua
        '
        Me.txtLargeurAqua.Location = New System.Drawing.Point(258, 47)
        Me.txtLargeurAqua.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtLargeurAqua.Name = "txtLargeurAqua"
        Me.txtLargeurAqua.Size = New System.Drawing.Size(45, 20)
        Me.txtLargeurAqua.TabIndex = 4
        '
        'txtHauteurAqua
        '
        Me.txtHauteurAqua.Location = New System.Drawing.Point(258, 73)
        Me.txtHauteurAqua.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtHauteurAqua.Name = "txtHauteurAqua"
        Me.txtHauteurAqua.Size = New System.Drawing.Size(45, 20)
        Me.txtHauteurAqua.TabIndex = 6
        '
        'lblVolumeCalcAqua
        '
        Me.lblVolumeCalcAqua.AutoSize = True
        Me.lblVolumeCalcAqua.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblVolumeCalcAqua.Location = New System.Drawing.Point(12, 23)
        Me.lblVolumeCalcAqua.Name = "lblVolumeCalcAqua"
        Me.lblVolumeCalcAqua.Size = New System.Drawing.Size(85, 13)
        Me.lblVolumeCalcAqua.TabIndex = 0
        Me.lblVolumeCalcAqua.Text = "Volume calculé :"
        '
        'txtVolumeCalcAqua
        '
        Me.txtVolumeCalcAqua.Enabled = False
        Me.txtVolumeCalcAqua.Location = New System.Drawing.Point(103, 20)
        Me.txtVolumeCalcAqua.Name = "txtVolumeCalcAqua"
        Me.txtVolumeCalcAqua.Size = New System.Drawing.Size(66, 20)
        Me.txtVolumeCalcAqua.TabIndex = 1
        '
        'lblVolumeCalcBrutAqua
        '
        Me.lblVolumeCalcBrutAqua.AutoSize = True
        Me.lblVolumeCalcBrutAqua.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblVolumeCalcBrutAqua.Location = New System.Drawing.Point(183, 23)
        Me.lblVolumeCalcBrutAqua.Name = "lblVolumeCalcBrutAqua"
        Me.lblVolumeCalcBrutAqua.Size = New System.Drawing.Size(69, 13)
        Me.lblVolumeCalcBrutAqua.TabIndex = 2
        Me.lblVolumeCalcBrutAqua.Text = "Volume brut :"
        '
        'txtVolumeCalcBrutAqua
        '
        Me.txtVolumeCalcBrutAqua.Location = New System.Drawing.Point(258, 20)
        Me.txtVolumeCalcBrutAqua.Name = "txtVolumeCalcBrutAqua"
        Me.txtVolumeCalcBrutAqua.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeCalcBrutAqua.TabIndex = 3
        '
        'txtVolumeCalcReelAqua
        '
        Me.txtVolumeCalcReelAqua.Location = New System.Drawing.Point(448, 20)
        Me.txtVolumeCalcReelAqua.Name = "txtVolumeCalcReelAqua"
        Me.txtVolumeCalcReelAqua.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeCalcReelAqua.TabIndex = 5
        '
        'lblVolumeCalcReelAqua
        '
        Me.lblVolumeCalcReelAqua.AutoSize = True
        Me.lblVolumeCalcReelAqua.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblVolumeCalcReelAqua.Location = New System.Drawing.Point(374, 23)
        Me.lblVolumeCalcReelAqua.Name = "lblVolumeCalcReelAqua"
        Me.lblVolumeCalcReelAqua.Size = New System.Drawing.Size(68, 13)
        Me.lblVolumeCalcReelAqua.TabIndex = 4
        Me.lblVolumeCalcReelAqua.Text = "Volume réel :"
        '
        'cbxMag
        '
        Me.cbxMag.DisplayMember = "numIdMag"
        Me.cbxMag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMag.FormattingEnabled = True
        Me.cbxMag.Location = New System.Drawing.Point(227, 93)
        Me.cbxMag.Name = "cbxMag"
        Me.cbxMag.Size = New System.Drawing.Size(239, 21)
        Me.cbxMag.TabIndex = 9
        Me.cbxMag.ValueMember = "numIdMag"
        '
        'lblMag
        '
        Me.lblMag.AutoSize = True
        Me.lblMag.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMag.Location = New System.Drawing.Point(159, 96)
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
        Me.cbxMarque.Location = New System.Drawing.Point(227, 66)
        Me.cbxMarque.Name = "cbxMarque"
        Me.cbxMarque.Size = New System.Drawing.Size(268, 21)
        Me.cbxMarque.TabIndex = 7
        Me.cbxMarque.ValueMember = "numIdMarque"
        '
        'lblMarque
        '
        Me.lblMarque.AutoSize = True
        Me.lblMarque.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMarque.Location = New System.Drawing.Point(159, 69)
        Me.lblMarque.Name = "lblMarque"
        Me.lblMarque.Size = New System.Drawing.Size(49, 13)
        Me.lblMarque.TabIndex = 6
        Me.lblMarque.Text = "Marque :"
        '
        'lblPrixAqua
        '
        Me.lblPrixAqua.AutoSize = True
        Me.lblPrixAqua.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPrixAqua.Location = New System.Drawing.Point(159, 122)
        Me.lblPrixAqua.Name = "lblPrixAqua"
        Me.lblPrixAqua.Size = New System.Drawing.Size(30, 13)
        Me.lblPrixAqua.TabIndex = 11
        Me.lblPrixAqua.Text = "Prix :"
        '
        'txtPrixAqua
        '
        Me.txtPrixAqua.DecimalPlaces = 2
        Me.txtPrixAqua.Location = New System.Drawing.Point(227, 120)
        Me.txtPrixAqua.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtPrixAqua.Name = "txtPrixAqua"
        Me.txtPrixAqua.Size = New System.Drawing.Size(69, 20)
        Me.txtPrixAqua.TabIndex = 12
        '
        'cbxNotePersoAqua
        '
        Me.cbxNotePersoAqua.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxNotePersoAqua.FormattingEnabled = True
        Me.cbxNotePersoAqua.Items.AddRange(New Object() {"0/10", "1/10", "2/10", "3/10", "4/10", "5/10", "6/10", "7/10", "8/10", "9/10", "10/10"})
        Me.cbxNotePersoAqua.Location = New System.Drawing.Point(658, 12)
        Me.cbxNotePersoAqua.Name = "cbxNotePersoAqua"
        Me.cbxNotePersoAqua.Size = New System.Drawing.Size(63, 21)
        Me.cbxNotePersoAqua.TabIndex = 3
        '
        'lblNotePersoAqua
        '
        Me.lblNotePersoAqua.AutoSize = True
        Me.lblNotePersoAqua.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNotePersoAqua.Location = New System.Drawing.Point(552, 15)
        Me.lblNotePersoAqua.Name = "lblNotePersoAqua"
        Me.lblNotePersoAqua.Size = New System.Drawing.Size(93, 13)
        Me.lblNotePersoAqua.TabIndex = 2
        Me.lblNotePersoAqua.Text = "Note personnelle :"
        '
        'lblEuro
        '
        Me.lblEuro.AutoSize = True
        Me.lblEuro.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblEuro.Location = New System.Drawing.Point(304, 122)
        Me.lblEuro.Name = "lblEuro"
        Me.lblEuro.Size = New System.Drawing.Size(13, 13)
        Me.lblEuro.TabIndex = 13
        Me.lblEuro.Text = "€"
        '
        'lblTypeAqua
        '
        Me.lblTypeAqua.AutoSize = True
        Me.lblTypeAqua.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTypeAqua.Location = New System.Drawing.Point(159, 42)
        Me.lblTypeAqua.Name = "lblTypeAqua"
        Me.lblTypeAqua.Size = New System.Drawing.Size(37, 13)
        Me.lblTypeAqua.TabIndex = 4
        Me.lblTypeAqua.Text = "Type :"
        '
        'cbxTypeAqua
        '
        Me.cbxTypeAqua.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxTypeAqua.FormattingEnabled = True
        Me.cbxTypeAqua.Location = New System.Drawing.Point(227, 39)
        Me.cbxTypeAqua.Name = "cbxTypeAqua"
        Me.cbxTypeAqua.Size = New System.Drawing.Size(132, 21)
        Me.cbxTypeAqua.TabIndex = 5
        '
        'gbxDimensions
        '
        Me.gbxDimensions.Controls.Add(Me.lblDim5)
        Me.gbxDimensions.Controls.Add(Me.lblDim4)
        Me.gbxDimensions.Controls.Add(Me.lblDim3)
        Me.gbxDimensions.Controls.Add(Me.lblDim2)
        Me.gbxDimensions.Controls.Add(Me.txtDimSuppl2)
        Me.gbxDimensions.Controls.Add(Me.txtDimSuppl1)
        Me.gbxDimensions.Controls.Add(Me.lblDim1)
        Me.gbxDimensions.Controls.Add(Me.lblDimensions)
        Me.gbxDimensions.Controls.Add(Me.txtLongueurAqua)
        Me.gbxDimensions.Controls.Add(Me.txtLargeurAqua)
        Me.gbxDimensions.Controls.Add(Me.txtHauteurAqua)
        Me.gbxDimensions.Location = New System.Drawing.Point(159, 225)
        Me.gbxDimensions.Name = "gbxDimensions"
        Me.gbxDimensions.Size = New System.Drawing.Size(336, 153)
        Me.gbxDimensions.TabIndex = 20
        Me.gbxDimensions.TabStop = False
        Me.gbxDimensions.Text = "Dimensions (Centimètres) "
        '
        'lblDim5
        '
        Me.lblDim5.AutoSize = True
        Me.lblDim5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDim5.Location = New System.Drawing.Point(110, 127)
        Me.lblDim5.Name = "lblDim5"
        Me.lblDim5.Size = New System.Drawing.Size(39, 13)
        Me.lblDim5.TabIndex = 9
        Me.lblDim5.Text = "Label1"
        '
        'lblDim4
        '
        Me.lblDim4.AutoSize = True
        Me.lblDim4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDim4.Location = New System.Drawing.Point(110, 101)
        Me.lblDim4.Name = "lblDim4"
        Me.lblDim4.Size = New System.Drawing.Size(39, 13)
        Me.lblDim4.TabIndex = 7
        Me.lblDim4.Text = "Label1"
        '
        'lblDim3
        '
        Me.lblDim3.AutoSize = True
        Me.lblDim3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDim3.Location = New System.Drawing.Point(110, 75)
        Me.lblDim3.Name = "lblDim3"
        Me.lblDim3.Size = New System.Drawing.Size(39, 13)
        Me.lblDim3.TabIndex = 5
        Me.lblDim3.Text = "Label1"
        '
        'lblDim2
        '
        Me.lblDim2.AutoSize = True
        Me.lblDim2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDim2.Location = New System.Drawing.Point(110, 49)
        Me.lblDim2.Name = "lblDim2"
        Me.lblDim2.Size = New System.Drawing.Size(39, 13)
        Me.lblDim2.TabIndex = 3
        Me.lblDim2.Text = "Label1"
        '
        'txtDimSuppl2
        '
        Me.txtDimSuppl2.Location = New System.Drawing.Point(258, 125)
        Me.txtDimSuppl2.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtDimSuppl2.Name = "txtDimSuppl2"
        Me.txtDimSuppl2.Size = New System.Drawing.Size(45, 20)
        Me.txtDimSuppl2.TabIndex = 10
        '
        'txtDimSuppl1
        '
        Me.txtDimSuppl1.Location = New System.Drawing.Point(258, 99)
        Me.txtDimSuppl1.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtDimSuppl1.Name = "txtDimSuppl1"
        Me.txtDimSuppl1.Size = New System.Drawing.Size(45, 20)
        Me.txtDimSuppl1.TabIndex = 8
        '
        'lblDim1
        '
        Me.lblDim1.AutoSize = True
        Me.lblDim1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDim1.Location = New System.Drawing.Point(110, 23)
        Me.lblDim1.Name = "lblDim1"
        Me.lblDim1.Size = New System.Drawing.Size(39, 13)
        Me.lblDim1.TabIndex = 1
        Me.lblDim1.Text = "Label1"
        '
        'gbxVolume
        '
        Me.gbxVolume.Controls.Add(Me.txtVolumeCalcAqua)
        Me.gbxVolume.Controls.Add(Me.lblVolumeCalcAqua)
        Me.gbxVolume.Controls.Add(Me.lblVolumeCalcBrutAqua)
        Me.gbxVolume.Controls.Add(Me.txtVolumeCalcBrutAqua)
        Me.gbxVolume.Controls.Add(Me.txtVolumeCalcReelAqua)
        Me.gbxVolume.Controls.Add(Me.lblVolumeCalcReelAqua)
        Me.gbxVolume.Location = New System.Drawing.Point(159, 384)
        Me.gbxVolume.Name = "gbxVolume"
        Me.gbxVolume.Size = New System.Drawing.Size(562, 53)
        Me.gbxVolume.TabIndex = 22
        Me.gbxVolume.TabStop = False
        Me.gbxVolume.Text = "Volumes (Litres) "
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'gbxPhoto
        '
        Me.gbxPhoto.Controls.Add(Me.btnPhoto)
        Me.gbxPhoto.Location = New System.Drawing.Point(501, 42)
        Me.gbxPhoto.Name = "gbxPhoto"
        Me.gbxPhoto.Size = New System.Drawing.Size(220, 185)
        Me.gbxPhoto.TabIndex = 21
        Me.gbxPhoto.TabStop = False
        Me.gbxPhoto.Text = "Photo"
        '
        'btnPhoto
        '
        Me.btnPhoto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPhoto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPhoto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPhoto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnPhoto.Location = New System.Drawing.Point(3, 16)
        Me.btnPhoto.Name = "btnPhoto"
        Me.btnPhoto.Size = New System.Drawing.Size(214, 166)
        Me.btnPhoto.TabIndex = 0
        Me.btnPhoto.Text = "Cliquez pour ajouter ou modifier une photo"
        Me.btnPhoto.UseVisualStyleBackColor = True
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Image = My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnEnregistrer.Location = New System.Drawing.Point(566, 532)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(85, 30)
        Me.btnEnregistrer.TabIndex = 25
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQuitter.Location = New System.Drawing.Point(657, 532)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 26
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.aquariums
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.lblNbPlantes)
        Me.Panel1.Controls.Add(Me.lblPourcentagePopulation)
        Me.Panel1.Controls.Add(Me.lblNbPoissons)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 572)
        Me.Panel1.TabIndex = 22
        '
        'lblNbPlantes
        '
        Me.lblNbPlantes.AutoSize = True
        Me.lblNbPlantes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNbPlantes.Location = New System.Drawing.Point(12, 349)
        Me.lblNbPlantes.Name = "lblNbPlantes"
        Me.lblNbPlantes.Size = New System.Drawing.Size(111, 13)
        Me.lblNbPlantes.TabIndex = 1
        Me.lblNbPlantes.Text = "Nombre de plantes : 0"
        '
        'lblPourcentagePopulation
        '
        Me.lblPourcentagePopulation.AutoSize = True
        Me.lblPourcentagePopulation.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPourcentagePopulation.Location = New System.Drawing.Point(12, 376)
        Me.lblPourcentagePopulation.Name = "lblPourcentagePopulation"
        Me.lblPourcentagePopulation.Size = New System.Drawing.Size(88, 13)
        Me.lblPourcentagePopulation.TabIndex = 2
        Me.lblPourcentagePopulation.Text = "Bac remplit à 0 %"
        Me.ToolTipImage.SetToolTip(Me.lblPourcentagePopulation, resources.GetString("lblPourcentagePopulation.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.lblPourcentagePopulation, resources.GetString("lblPourcentagePopulation.ToolTip1"))
        '
        'lblNbPoissons
        '
        Me.lblNbPoissons.AutoSize = True
        Me.lblNbPoissons.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNbPoissons.Location = New System.Drawing.Point(12, 322)
        Me.lblNbPoissons.Name = "lblNbPoissons"
        Me.lblNbPoissons.Size = New System.Drawing.Size(118, 13)
        Me.lblNbPoissons.TabIndex = 0
        Me.lblNbPoissons.Text = "Nombre de poissons : 0"
        '
        'lblForme
        '
        Me.lblForme.AutoSize = True
        Me.lblForme.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblForme.Location = New System.Drawing.Point(159, 201)
        Me.lblForme.Name = "lblForme"
        Me.lblForme.Size = New System.Drawing.Size(42, 13)
        Me.lblForme.TabIndex = 18
        Me.lblForme.Text = "Forme :"
        '
        'cbxForme
        '
        Me.cbxForme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxForme.FormattingEnabled = True
        Me.cbxForme.Location = New System.Drawing.Point(232, 198)
        Me.cbxForme.Name = "cbxForme"
        Me.cbxForme.Size = New System.Drawing.Size(263, 21)
        Me.cbxForme.TabIndex = 19
        '
        'ofdPhoto
        '
        Me.ofdPhoto.FileName = "OpenFileDialog1"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'ToolTipImage
        '
        Me.ToolTipImage.OwnerDraw = True
        '
        'btnMagasin
        '
        Me.btnMagasin.Image = My.Resources.Resources.magasins16x16
        Me.btnMagasin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMagasin.Location = New System.Drawing.Point(472, 92)
        Me.btnMagasin.Name = "btnMagasin"
        Me.btnMagasin.Size = New System.Drawing.Size(23, 23)
        Me.btnMagasin.TabIndex = 10
        Me.btnMagasin.UseVisualStyleBackColor = True
        '
        'UcCommentaires
        '
        Me.UcCommentaires.Location = New System.Drawing.Point(244, 443)
        Me.UcCommentaires.Name = "UcCommentaires"
        Me.UcCommentaires.Size = New System.Drawing.Size(477, 83)
        Me.UcCommentaires.TabIndex = 24
        '
        'ToolTip
        '
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'dtpDateAchat
        '
        Me.dtpDateAchat.Location = New System.Drawing.Point(232, 146)
        Me.dtpDateAchat.Name = "dtpDateAchat"
        Me.dtpDateAchat.Size = New System.Drawing.Size(200, 20)
        Me.dtpDateAchat.TabIndex = 15
        '
        'lblDateAchat
        '
        Me.lblDateAchat.AutoSize = True
        Me.lblDateAchat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateAchat.Location = New System.Drawing.Point(159, 149)
        Me.lblDateAchat.Name = "lblDateAchat"
        Me.lblDateAchat.Size = New System.Drawing.Size(74, 13)
        Me.lblDateAchat.TabIndex = 14
        Me.lblDateAchat.Text = "Date d'achat :"
        '
        'frmAquaDetail
        '
        Me.AcceptButton = Me.btnEnregistrer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(733, 596)
        Me.Controls.Add(Me.dtpDateAchat)
        Me.Controls.Add(Me.UcCommentaires)
        Me.Controls.Add(Me.btnMagasin)
        Me.Controls.Add(Me.cbxForme)
        Me.Controls.Add(Me.lblForme)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dtpDateMiseEnEauAqua)
        Me.Controls.Add(Me.gbxPhoto)
        Me.Controls.Add(Me.gbxVolume)
        Me.Controls.Add(Me.gbxDimensions)
        Me.Controls.Add(Me.cbxTypeAqua)
        Me.Controls.Add(Me.lblTypeAqua)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.lblEuro)
        Me.Controls.Add(Me.lblNotePersoAqua)
        Me.Controls.Add(Me.cbxNotePersoAqua)
        Me.Controls.Add(Me.txtPrixAqua)
        Me.Controls.Add(Me.lblPrixAqua)
        Me.Controls.Add(Me.lblMarque)
        Me.Controls.Add(Me.cbxMarque)
        Me.Controls.Add(Me.lblMag)
        Me.Controls.Add(Me.cbxMag)
        Me.Controls.Add(Me.txtNomAqua)
        Me.Controls.Add(Me.lblNomAqua)
        Me.Controls.Add(Me.lblCommentaires)
        Me.Controls.Add(Me.lblDateMiseEnEauAqua)
        Me.Controls.Add(Me.lblDateAchat)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAquaDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Aquarium"
        '
        'frmAquaDetail
        '
        Me.Controls.SetChildIndex(Me.lblDateAchat, 0)
        Me.Controls.SetChildIndex(Me.lblDateMiseEnEauAqua, 0)
        Me.Controls.SetChildIndex(Me.lblCommentaires, 0)
        Me.Controls.SetChildIndex(Me.lblNomAqua, 0)
        Me.Controls.SetChildIndex(Me.txtNomAqua, 0)
        Me.Controls.SetChildIndex(Me.cbxMag, 0)
        Me.Controls.SetChildIndex(Me.lblMag, 0)
        Me.Controls.SetChildIndex(Me.cbxMarque, 0)
        Me.Controls.SetChildIndex(Me.lblMarque, 0)
        Me.Controls.SetChildIndex(Me.lblPrixAqua, 0)
        Me.Controls.SetChildIndex(Me.txtPrixAqua, 0)
        Me.Controls.SetChildIndex(Me.cbxNotePersoAqua, 0)
        Me.Controls.SetChildIndex(Me.lblNotePersoAqua, 0)
        Me.Controls.SetChildIndex(Me.lblEuro, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.btnEnregistrer, 0)
        Me.Controls.SetChildIndex(Me.lblTypeAqua, 0)
        Me.Controls.SetChildIndex(Me.cbxTypeAqua, 0)
        Me.Controls.SetChildIndex(Me.gbxDimensions, 0)
        Me.Controls.SetChildIndex(Me.gbxVolume, 0)
        Me.Controls.SetChildIndex(Me.gbxPhoto, 0)
        Me.Controls.SetChildIndex(Me.dtpDateMiseEnEauAqua, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.lblForme, 0)
        Me.Controls.SetChildIndex(Me.cbxForme, 0)
        Me.Controls.SetChildIndex(Me.btnMagasin, 0)
        Me.Controls.SetChildIndex(Me.UcCommentaires, 0)
        Me.Controls.SetChildIndex(Me.dtpDateAchat, 0)
        CType(Me.txtLongueurAqua, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLargeurAqua, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHauteurAqua, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrixAqua, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxDimensions.ResumeLayout(False)
        Me.gbxDimensions.PerformLayout()
        CType(Me.txtDimSuppl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDimSuppl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxVolume.ResumeLayout(False)
        Me.gbxVolume.PerformLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxPhoto.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpDateMiseEnEauAqua As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDateMiseEnEauAqua As System.Windows.Forms.Label
    Friend WithEvents lblCommentaires As System.Windows.Forms.Label
    Friend WithEvents lblNomAqua As System.Windows.Forms.Label
    Friend WithEvents txtNomAqua As System.Windows.Forms.TextBox
    Friend WithEvents lblDimensions As System.Windows.Forms.Label
    Friend WithEvents txtLongueurAqua As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtLargeurAqua As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtHauteurAqua As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblVolumeCalcAqua As System.Windows.Forms.Label
    Friend WithEvents txtVolumeCalcAqua As System.Windows.Forms.TextBox
    Friend WithEvents lblVolumeCalcBrutAqua As System.Windows.Forms.Label
    Friend WithEvents txtVolumeCalcBrutAqua As System.Windows.Forms.TextBox
    Friend WithEvents txtVolumeCalcReelAqua As System.Windows.Forms.TextBox
    Friend WithEvents lblVolumeCalcReelAqua As System.Windows.Forms.Label
    Friend WithEvents cbxMag As System.Windows.Forms.ComboBox
    Friend WithEvents lblMag As System.Windows.Forms.Label
    Friend WithEvents cbxMarque As System.Windows.Forms.ComboBox
    Friend WithEvents lblMarque As System.Windows.Forms.Label
    Friend WithEvents lblPrixAqua As System.Windows.Forms.Label
    Friend WithEvents txtPrixAqua As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbxNotePersoAqua As System.Windows.Forms.ComboBox
    Friend WithEvents lblNotePersoAqua As System.Windows.Forms.Label
    Friend WithEvents lblEuro As System.Windows.Forms.Label
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents btnEnregistrer As System.Windows.Forms.Button
    Friend WithEvents lblTypeAqua As System.Windows.Forms.Label
    Friend WithEvents cbxTypeAqua As System.Windows.Forms.ComboBox
    Friend WithEvents gbxDimensions As System.Windows.Forms.GroupBox
    Friend WithEvents gbxVolume As System.Windows.Forms.GroupBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents gbxPhoto As System.Windows.Forms.GroupBox
    Friend WithEvents btnPhoto As System.Windows.Forms.Button
    Friend WithEvents ofdPhoto As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblPourcentagePopulation As System.Windows.Forms.Label
    Friend WithEvents lblNbPoissons As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblNbPlantes As System.Windows.Forms.Label
    Friend WithEvents cbxForme As System.Windows.Forms.ComboBox
    Friend WithEvents lblForme As System.Windows.Forms.Label
    Friend WithEvents lblDim5 As System.Windows.Forms.Label
    Friend WithEvents lblDim4 As System.Windows.Forms.Label
    Friend WithEvents lblDim3 As System.Windows.Forms.Label
    Friend WithEvents lblDim2 As System.Windows.Forms.Label
    Friend WithEvents txtDimSuppl2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtDimSuppl1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDim1 As System.Windows.Forms.Label
    Friend WithEvents ToolTipImage As System.Windows.Forms.ToolTip
    Friend WithEvents btnMagasin As System.Windows.Forms.Button
    Friend WithEvents UcCommentaires As Obmetor.Common.UcRichTextBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents dtpDateAchat As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDateAchat As System.Windows.Forms.Label
End Class
