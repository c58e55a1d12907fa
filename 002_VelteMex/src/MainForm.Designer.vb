<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabDonnees = New System.Windows.Forms.TabPage()
        Me.gbxVolume = New System.Windows.Forms.GroupBox()
        Me.lblAideCalculer = New System.Windows.Forms.Label()
        Me.btnCalculer = New System.Windows.Forms.Button()
        Me.lblUniteEpaisseurVerreCm = New System.Windows.Forms.Label()
        Me.numEpaisseurVerre = New System.Windows.Forms.NumericUpDown()
        Me.lblEpaisseurVerre = New System.Windows.Forms.Label()
        Me.lblUnitePoidsDeco = New System.Windows.Forms.Label()
        Me.numPoidsDeco = New System.Windows.Forms.NumericUpDown()
        Me.lblPoidsDeco = New System.Windows.Forms.Label()
        Me.lblUniteHauteurGravier = New System.Windows.Forms.Label()
        Me.numHauteurGravier = New System.Windows.Forms.NumericUpDown()
        Me.lblHauteurGravier = New System.Windows.Forms.Label()
        Me.ckbAquaOuvert = New System.Windows.Forms.CheckBox()
        Me.lblUniteTempAqua = New System.Windows.Forms.Label()
        Me.lblUniteTempPiece = New System.Windows.Forms.Label()
        Me.lblTempAqua = New System.Windows.Forms.Label()
        Me.numTempAqua = New System.Windows.Forms.NumericUpDown()
        Me.numTempPiece = New System.Windows.Forms.NumericUpDown()
        Me.lblTempPiece = New System.Windows.Forms.Label()
        Me.lblUniteCmHauteur = New System.Windows.Forms.Label()
        Me.lblUniteCmLargeur = New System.Windows.Forms.Label()
        Me.lblUniteCmLongueur = New System.Windows.Forms.Label()
        Me.numHauteur = New System.Windows.Forms.NumericUpDown()
        Me.numLargeur = New System.Windows.Forms.NumericUpDown()
        Me.numLongueur = New System.Windows.Forms.NumericUpDown()
        Me.lblHauteur = New System.Windows.Forms.Label()
        Me.lblLargeur = New System.Windows.Forms.Label()
        Me.lblLongueur = New System.Windows.Forms.Label()
        Me.TabResultats = New System.Windows.Forms.TabPage()
        Me.GroupBoxResume = New System.Windows.Forms.GroupBox()
        Me.TextBoxResume = New System.Windows.Forms.TextBox()
        Me.lblUnitePoidsTotalKg = New System.Windows.Forms.Label()
        Me.txtPoidsTotal = New System.Windows.Forms.TextBox()
        Me.lblPoidsTotal = New System.Windows.Forms.Label()
        Me.lblUnitePoidsGravier = New System.Windows.Forms.Label()
        Me.txtPoidsGravier = New System.Windows.Forms.TextBox()
        Me.lblPoidsGravier = New System.Windows.Forms.Label()
        Me.lblResPuissanceResistance = New System.Windows.Forms.Label()
        Me.lblUniteWatt = New System.Windows.Forms.Label()
        Me.txtResPuissanceWatt = New System.Windows.Forms.TextBox()
        Me.lblResVolumeUtile = New System.Windows.Forms.Label()
        Me.lblUniteLitreUtile = New System.Windows.Forms.Label()
        Me.txtResVolumeUtile = New System.Windows.Forms.TextBox()
        Me.lblUniteLitreBrut = New System.Windows.Forms.Label()
        Me.lblResVolumeBrut = New System.Windows.Forms.Label()
        Me.txtResVolumeBrut = New System.Windows.Forms.TextBox()
        Me.lblResVolumeUtileMoyenne = New System.Windows.Forms.Label()
        Me.TabConversions = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblUnitePpm2 = New System.Windows.Forms.Label()
        Me.lblUnitefTAC = New System.Windows.Forms.Label()
        Me.lblUnitedKH = New System.Windows.Forms.Label()
        Me.PictureBoxFlecheCarbonatee = New System.Windows.Forms.PictureBox()
        Me.PictureBoxBarreCarbonatee = New System.Windows.Forms.PictureBox()
        Me.lblResumeDureteCarbonatee = New System.Windows.Forms.Label()
        Me.ProgressBarCarbonatee = New System.Windows.Forms.ProgressBar()
        Me.numPPMC = New System.Windows.Forms.NumericUpDown()
        Me.numFTAC = New System.Windows.Forms.NumericUpDown()
        Me.numDKH = New System.Windows.Forms.NumericUpDown()
        Me.lblPPMC = New System.Windows.Forms.Label()
        Me.lblFTAC = New System.Windows.Forms.Label()
        Me.lblDKH = New System.Windows.Forms.Label()
        Me.GroupBoxTotale = New System.Windows.Forms.GroupBox()
        Me.lblUnitePpm = New System.Windows.Forms.Label()
        Me.lblUnitefTH = New System.Windows.Forms.Label()
        Me.lblUnitedGH = New System.Windows.Forms.Label()
        Me.PictureBoxFlecheTotale = New System.Windows.Forms.PictureBox()
        Me.PictureBoxBarreTotale = New System.Windows.Forms.PictureBox()
        Me.lblResumeDureteTotale = New System.Windows.Forms.Label()
        Me.ProgressBarTotale = New System.Windows.Forms.ProgressBar()
        Me.numPPMT = New System.Windows.Forms.NumericUpDown()
        Me.numFTH = New System.Windows.Forms.NumericUpDown()
        Me.numDGH = New System.Windows.Forms.NumericUpDown()
        Me.lblPPMT = New System.Windows.Forms.Label()
        Me.lblFTH = New System.Windows.Forms.Label()
        Me.lblDGH = New System.Windows.Forms.Label()
        Me.TabAPropos = New System.Windows.Forms.TabPage()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.lblHttp = New System.Windows.Forms.Label()
        Me.lblVisit = New System.Windows.Forms.Label()
        Me.lblAPropos = New System.Windows.Forms.Label()
        Me.PictureBoxHeader = New System.Windows.Forms.PictureBox()
        Me.PictureBoxSite = New System.Windows.Forms.PictureBox()
        Me.TabControl.SuspendLayout()
        Me.TabDonnees.SuspendLayout()
        Me.gbxVolume.SuspendLayout()
        CType(Me.numEpaisseurVerre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPoidsDeco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHauteurGravier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTempAqua, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTempPiece, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHauteur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLargeur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLongueur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabResultats.SuspendLayout()
        Me.GroupBoxResume.SuspendLayout()
        Me.TabConversions.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBoxFlecheCarbonatee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBarreCarbonatee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPPMC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFTAC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDKH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxTotale.SuspendLayout()
        CType(Me.PictureBoxFlecheTotale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBarreTotale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPPMT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFTH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDGH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAPropos.SuspendLayout()
        CType(Me.PictureBoxHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabDonnees)
        Me.TabControl.Controls.Add(Me.TabResultats)
        Me.TabControl.Controls.Add(Me.TabConversions)
        Me.TabControl.Controls.Add(Me.TabAPropos)
        Me.TabControl.Location = New System.Drawing.Point(12, 12)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(427, 401)
        Me.TabControl.TabIndex = 0
        '
        'TabDonnees
        '
        Me.TabDonnees.Controls.Add(Me.gbxVolume)
        Me.TabDonnees.Location = New System.Drawing.Point(4, 22)
        Me.TabDonnees.Name = "TabDonnees"
        Me.TabDonnees.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDonnees.Size = New System.Drawing.Size(419, 375)
        Me.TabDonnees.TabIndex = 0
        Me.TabDonnees.Text = "(1) Données"
        Me.TabDonnees.UseVisualStyleBackColor = True
        '
        'gbxVolume
        '
        Me.gbxVolume.Controls.Add(Me.lblAideCalculer)
        Me.gbxVolume.Controls.Add(Me.btnCalculer)
        Me.gbxVolume.Controls.Add(Me.lblUniteEpaisseurVerreCm)
        Me.gbxVolume.Controls.Add(Me.numEpaisseurVerre)
        Me.gbxVolume.Controls.Add(Me.lblEpaisseurVerre)
        Me.gbxVolume.Controls.Add(Me.lblUnitePoidsDeco)
        Me.gbxVolume.Controls.Add(Me.numPoidsDeco)
        Me.gbxVolume.Controls.Add(Me.lblPoidsDeco)
        Me.gbxVolume.Controls.Add(Me.lblUniteHauteurGravier)
        Me.gbxVolume.Controls.Add(Me.numHauteurGravier)
        Me.gbxVolume.Controls.Add(Me.lblHauteurGravier)
        Me.gbxVolume.Controls.Add(Me.ckbAquaOuvert)
        Me.gbxVolume.Controls.Add(Me.lblUniteTempAqua)
        Me.gbxVolume.Controls.Add(Me.lblUniteTempPiece)
        Me.gbxVolume.Controls.Add(Me.lblTempAqua)
        Me.gbxVolume.Controls.Add(Me.numTempAqua)
        Me.gbxVolume.Controls.Add(Me.numTempPiece)
        Me.gbxVolume.Controls.Add(Me.lblTempPiece)
        Me.gbxVolume.Controls.Add(Me.lblUniteCmHauteur)
        Me.gbxVolume.Controls.Add(Me.lblUniteCmLargeur)
        Me.gbxVolume.Controls.Add(Me.lblUniteCmLongueur)
        Me.gbxVolume.Controls.Add(Me.numHauteur)
        Me.gbxVolume.Controls.Add(Me.numLargeur)
        Me.gbxVolume.Controls.Add(Me.numLongueur)
        Me.gbxVolume.Controls.Add(Me.lblHauteur)
        Me.gbxVolume.Controls.Add(Me.lblLargeur)
        Me.gbxVolume.Controls.Add(Me.lblLongueur)
        Me.gbxVolume.Location = New System.Drawing.Point(19, 20)
        Me.gbxVolume.Name = "gbxVolume"
        Me.gbxVolume.Size = New System.Drawing.Size(385, 334)
        Me.gbxVolume.TabIndex = 6
        Me.gbxVolume.TabStop = False
        Me.gbxVolume.Text = "Données necessaires aux calculs"
        '
        'lblAideCalculer
        '
        Me.lblAideCalculer.Location = New System.Drawing.Point(160, 288)
        Me.lblAideCalculer.Name = "lblAideCalculer"
        Me.lblAideCalculer.Size = New System.Drawing.Size(219, 43)
        Me.lblAideCalculer.TabIndex = 37
        Me.lblAideCalculer.Text = "Vous pouvez cliquer sur ""Calculer"" ou aller directement aux résultats si toutes le" & _
    "s données sont renseignées."
        '
        'btnCalculer
        '
        Me.btnCalculer.Location = New System.Drawing.Point(67, 288)
        Me.btnCalculer.Name = "btnCalculer"
        Me.btnCalculer.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculer.TabIndex = 36
        Me.btnCalculer.Text = "&Calculer"
        Me.btnCalculer.UseVisualStyleBackColor = True
        '
        'lblUniteEpaisseurVerreCm
        '
        Me.lblUniteEpaisseurVerreCm.AutoSize = True
        Me.lblUniteEpaisseurVerreCm.Location = New System.Drawing.Point(291, 229)
        Me.lblUniteEpaisseurVerreCm.Name = "lblUniteEpaisseurVerreCm"
        Me.lblUniteEpaisseurVerreCm.Size = New System.Drawing.Size(23, 13)
        Me.lblUniteEpaisseurVerreCm.TabIndex = 35
        Me.lblUniteEpaisseurVerreCm.Text = "mm"
        '
        'numEpaisseurVerre
        '
        Me.numEpaisseurVerre.Location = New System.Drawing.Point(234, 227)
        Me.numEpaisseurVerre.Name = "numEpaisseurVerre"
        Me.numEpaisseurVerre.Size = New System.Drawing.Size(51, 20)
        Me.numEpaisseurVerre.TabIndex = 34
        Me.numEpaisseurVerre.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'lblEpaisseurVerre
        '
        Me.lblEpaisseurVerre.AutoSize = True
        Me.lblEpaisseurVerre.Location = New System.Drawing.Point(17, 229)
        Me.lblEpaisseurVerre.Name = "lblEpaisseurVerre"
        Me.lblEpaisseurVerre.Size = New System.Drawing.Size(166, 13)
        Me.lblEpaisseurVerre.TabIndex = 33
        Me.lblEpaisseurVerre.Text = "Epaisseur du verre de l'aquarium :"
        '
        'lblUnitePoidsDeco
        '
        Me.lblUnitePoidsDeco.AutoSize = True
        Me.lblUnitePoidsDeco.Location = New System.Drawing.Point(291, 203)
        Me.lblUnitePoidsDeco.Name = "lblUnitePoidsDeco"
        Me.lblUnitePoidsDeco.Size = New System.Drawing.Size(20, 13)
        Me.lblUnitePoidsDeco.TabIndex = 32
        Me.lblUnitePoidsDeco.Text = "Kg"
        '
        'numPoidsDeco
        '
        Me.numPoidsDeco.Location = New System.Drawing.Point(234, 201)
        Me.numPoidsDeco.Name = "numPoidsDeco"
        Me.numPoidsDeco.Size = New System.Drawing.Size(51, 20)
        Me.numPoidsDeco.TabIndex = 31
        Me.numPoidsDeco.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'lblPoidsDeco
        '
        Me.lblPoidsDeco.AutoSize = True
        Me.lblPoidsDeco.Location = New System.Drawing.Point(17, 203)
        Me.lblPoidsDeco.Name = "lblPoidsDeco"
        Me.lblPoidsDeco.Size = New System.Drawing.Size(211, 13)
        Me.lblPoidsDeco.TabIndex = 30
        Me.lblPoidsDeco.Text = "Poids des décorations toutes confondues  :"
        '
        'lblUniteHauteurGravier
        '
        Me.lblUniteHauteurGravier.AutoSize = True
        Me.lblUniteHauteurGravier.Location = New System.Drawing.Point(291, 176)
        Me.lblUniteHauteurGravier.Name = "lblUniteHauteurGravier"
        Me.lblUniteHauteurGravier.Size = New System.Drawing.Size(22, 13)
        Me.lblUniteHauteurGravier.TabIndex = 29
        Me.lblUniteHauteurGravier.Text = "Cm"
        '
        'numHauteurGravier
        '
        Me.numHauteurGravier.Location = New System.Drawing.Point(234, 174)
        Me.numHauteurGravier.Name = "numHauteurGravier"
        Me.numHauteurGravier.Size = New System.Drawing.Size(51, 20)
        Me.numHauteurGravier.TabIndex = 28
        Me.numHauteurGravier.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'lblHauteurGravier
        '
        Me.lblHauteurGravier.AutoSize = True
        Me.lblHauteurGravier.Location = New System.Drawing.Point(17, 176)
        Me.lblHauteurGravier.Name = "lblHauteurGravier"
        Me.lblHauteurGravier.Size = New System.Drawing.Size(177, 13)
        Me.lblHauteurGravier.TabIndex = 27
        Me.lblHauteurGravier.Text = "Hauteur de gravier dans l'aquarium :"
        '
        'ckbAquaOuvert
        '
        Me.ckbAquaOuvert.AutoSize = True
        Me.ckbAquaOuvert.Location = New System.Drawing.Point(17, 152)
        Me.ckbAquaOuvert.Name = "ckbAquaOuvert"
        Me.ckbAquaOuvert.Size = New System.Drawing.Size(184, 17)
        Me.ckbAquaOuvert.TabIndex = 26
        Me.ckbAquaOuvert.Text = "Aquarium ouvert (sans couvercle)"
        Me.ckbAquaOuvert.UseVisualStyleBackColor = True
        '
        'lblUniteTempAqua
        '
        Me.lblUniteTempAqua.AutoSize = True
        Me.lblUniteTempAqua.Location = New System.Drawing.Point(291, 128)
        Me.lblUniteTempAqua.Name = "lblUniteTempAqua"
        Me.lblUniteTempAqua.Size = New System.Drawing.Size(18, 13)
        Me.lblUniteTempAqua.TabIndex = 25
        Me.lblUniteTempAqua.Text = "°C"
        '
        'lblUniteTempPiece
        '
        Me.lblUniteTempPiece.AutoSize = True
        Me.lblUniteTempPiece.Location = New System.Drawing.Point(291, 101)
        Me.lblUniteTempPiece.Name = "lblUniteTempPiece"
        Me.lblUniteTempPiece.Size = New System.Drawing.Size(18, 13)
        Me.lblUniteTempPiece.TabIndex = 24
        Me.lblUniteTempPiece.Text = "°C"
        '
        'lblTempAqua
        '
        Me.lblTempAqua.AutoSize = True
        Me.lblTempAqua.Location = New System.Drawing.Point(14, 128)
        Me.lblTempAqua.Name = "lblTempAqua"
        Me.lblTempAqua.Size = New System.Drawing.Size(173, 13)
        Me.lblTempAqua.TabIndex = 23
        Me.lblTempAqua.Text = "Température voulue de l'aquarium :"
        '
        'numTempAqua
        '
        Me.numTempAqua.Location = New System.Drawing.Point(234, 126)
        Me.numTempAqua.Name = "numTempAqua"
        Me.numTempAqua.Size = New System.Drawing.Size(51, 20)
        Me.numTempAqua.TabIndex = 22
        Me.numTempAqua.Value = New Decimal(New Integer() {26, 0, 0, 0})
        '
        'numTempPiece
        '
        Me.numTempPiece.Location = New System.Drawing.Point(234, 99)
        Me.numTempPiece.Name = "numTempPiece"
        Me.numTempPiece.Size = New System.Drawing.Size(51, 20)
        Me.numTempPiece.TabIndex = 21
        Me.numTempPiece.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'lblTempPiece
        '
        Me.lblTempPiece.AutoSize = True
        Me.lblTempPiece.Location = New System.Drawing.Point(14, 101)
        Me.lblTempPiece.Name = "lblTempPiece"
        Me.lblTempPiece.Size = New System.Drawing.Size(128, 13)
        Me.lblTempPiece.TabIndex = 20
        Me.lblTempPiece.Text = "Température de la pièce :"
        '
        'lblUniteCmHauteur
        '
        Me.lblUniteCmHauteur.AutoSize = True
        Me.lblUniteCmHauteur.Location = New System.Drawing.Point(291, 74)
        Me.lblUniteCmHauteur.Name = "lblUniteCmHauteur"
        Me.lblUniteCmHauteur.Size = New System.Drawing.Size(22, 13)
        Me.lblUniteCmHauteur.TabIndex = 19
        Me.lblUniteCmHauteur.Text = "Cm"
        '
        'lblUniteCmLargeur
        '
        Me.lblUniteCmLargeur.AutoSize = True
        Me.lblUniteCmLargeur.Location = New System.Drawing.Point(291, 48)
        Me.lblUniteCmLargeur.Name = "lblUniteCmLargeur"
        Me.lblUniteCmLargeur.Size = New System.Drawing.Size(22, 13)
        Me.lblUniteCmLargeur.TabIndex = 18
        Me.lblUniteCmLargeur.Text = "Cm"
        '
        'lblUniteCmLongueur
        '
        Me.lblUniteCmLongueur.AutoSize = True
        Me.lblUniteCmLongueur.Location = New System.Drawing.Point(291, 22)
        Me.lblUniteCmLongueur.Name = "lblUniteCmLongueur"
        Me.lblUniteCmLongueur.Size = New System.Drawing.Size(22, 13)
        Me.lblUniteCmLongueur.TabIndex = 17
        Me.lblUniteCmLongueur.Text = "Cm"
        '
        'numHauteur
        '
        Me.numHauteur.Location = New System.Drawing.Point(234, 72)
        Me.numHauteur.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numHauteur.Name = "numHauteur"
        Me.numHauteur.Size = New System.Drawing.Size(51, 20)
        Me.numHauteur.TabIndex = 14
        Me.numHauteur.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'numLargeur
        '
        Me.numLargeur.Location = New System.Drawing.Point(234, 46)
        Me.numLargeur.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLargeur.Name = "numLargeur"
        Me.numLargeur.Size = New System.Drawing.Size(51, 20)
        Me.numLargeur.TabIndex = 13
        Me.numLargeur.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'numLongueur
        '
        Me.numLongueur.Location = New System.Drawing.Point(234, 20)
        Me.numLongueur.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLongueur.Name = "numLongueur"
        Me.numLongueur.Size = New System.Drawing.Size(51, 20)
        Me.numLongueur.TabIndex = 12
        Me.numLongueur.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblHauteur
        '
        Me.lblHauteur.AutoSize = True
        Me.lblHauteur.Location = New System.Drawing.Point(14, 74)
        Me.lblHauteur.Name = "lblHauteur"
        Me.lblHauteur.Size = New System.Drawing.Size(116, 13)
        Me.lblHauteur.TabIndex = 11
        Me.lblHauteur.Text = "Hauteur de l'aquarium :"
        '
        'lblLargeur
        '
        Me.lblLargeur.AutoSize = True
        Me.lblLargeur.Location = New System.Drawing.Point(14, 48)
        Me.lblLargeur.Name = "lblLargeur"
        Me.lblLargeur.Size = New System.Drawing.Size(114, 13)
        Me.lblLargeur.TabIndex = 10
        Me.lblLargeur.Text = "Largeur de l'aquarium :"
        '
        'lblLongueur
        '
        Me.lblLongueur.AutoSize = True
        Me.lblLongueur.Location = New System.Drawing.Point(14, 22)
        Me.lblLongueur.Name = "lblLongueur"
        Me.lblLongueur.Size = New System.Drawing.Size(123, 13)
        Me.lblLongueur.TabIndex = 9
        Me.lblLongueur.Text = "Longueur de l'aquarium :"
        '
        'TabResultats
        '
        Me.TabResultats.Controls.Add(Me.GroupBoxResume)
        Me.TabResultats.Controls.Add(Me.lblUnitePoidsTotalKg)
        Me.TabResultats.Controls.Add(Me.txtPoidsTotal)
        Me.TabResultats.Controls.Add(Me.lblPoidsTotal)
        Me.TabResultats.Controls.Add(Me.lblUnitePoidsGravier)
        Me.TabResultats.Controls.Add(Me.txtPoidsGravier)
        Me.TabResultats.Controls.Add(Me.lblPoidsGravier)
        Me.TabResultats.Controls.Add(Me.lblResPuissanceResistance)
        Me.TabResultats.Controls.Add(Me.lblUniteWatt)
        Me.TabResultats.Controls.Add(Me.txtResPuissanceWatt)
        Me.TabResultats.Controls.Add(Me.lblResVolumeUtile)
        Me.TabResultats.Controls.Add(Me.lblUniteLitreUtile)
        Me.TabResultats.Controls.Add(Me.txtResVolumeUtile)
        Me.TabResultats.Controls.Add(Me.lblUniteLitreBrut)
        Me.TabResultats.Controls.Add(Me.lblResVolumeBrut)
        Me.TabResultats.Controls.Add(Me.txtResVolumeBrut)
        Me.TabResultats.Controls.Add(Me.lblResVolumeUtileMoyenne)
        Me.TabResultats.Location = New System.Drawing.Point(4, 22)
        Me.TabResultats.Name = "TabResultats"
        Me.TabResultats.Padding = New System.Windows.Forms.Padding(3)
        Me.TabResultats.Size = New System.Drawing.Size(419, 375)
        Me.TabResultats.TabIndex = 1
        Me.TabResultats.Text = "(2) Résultats"
        Me.TabResultats.UseVisualStyleBackColor = True
        '
        'GroupBoxResume
        '
        Me.GroupBoxResume.Controls.Add(Me.TextBoxResume)
        Me.GroupBoxResume.Location = New System.Drawing.Point(6, 203)
        Me.GroupBoxResume.Name = "GroupBoxResume"
        Me.GroupBoxResume.Size = New System.Drawing.Size(411, 166)
        Me.GroupBoxResume.TabIndex = 41
        Me.GroupBoxResume.TabStop = False
        Me.GroupBoxResume.Text = "Résumé"
        '
        'TextBoxResume
        '
        Me.TextBoxResume.Location = New System.Drawing.Point(7, 20)
        Me.TextBoxResume.Multiline = True
        Me.TextBoxResume.Name = "TextBoxResume"
        Me.TextBoxResume.ReadOnly = True
        Me.TextBoxResume.Size = New System.Drawing.Size(398, 140)
        Me.TextBoxResume.TabIndex = 0
        '
        'lblUnitePoidsTotalKg
        '
        Me.lblUnitePoidsTotalKg.AutoSize = True
        Me.lblUnitePoidsTotalKg.Location = New System.Drawing.Point(284, 159)
        Me.lblUnitePoidsTotalKg.Name = "lblUnitePoidsTotalKg"
        Me.lblUnitePoidsTotalKg.Size = New System.Drawing.Size(20, 13)
        Me.lblUnitePoidsTotalKg.TabIndex = 40
        Me.lblUnitePoidsTotalKg.Text = "Kg"
        '
        'txtPoidsTotal
        '
        Me.txtPoidsTotal.Location = New System.Drawing.Point(227, 156)
        Me.txtPoidsTotal.Name = "txtPoidsTotal"
        Me.txtPoidsTotal.ReadOnly = True
        Me.txtPoidsTotal.Size = New System.Drawing.Size(51, 20)
        Me.txtPoidsTotal.TabIndex = 39
        '
        'lblPoidsTotal
        '
        Me.lblPoidsTotal.AutoSize = True
        Me.lblPoidsTotal.Location = New System.Drawing.Point(26, 159)
        Me.lblPoidsTotal.Name = "lblPoidsTotal"
        Me.lblPoidsTotal.Size = New System.Drawing.Size(131, 13)
        Me.lblPoidsTotal.TabIndex = 38
        Me.lblPoidsTotal.Text = "Poids Total de l'aquarium :"
        '
        'lblUnitePoidsGravier
        '
        Me.lblUnitePoidsGravier.AutoSize = True
        Me.lblUnitePoidsGravier.Location = New System.Drawing.Point(284, 133)
        Me.lblUnitePoidsGravier.Name = "lblUnitePoidsGravier"
        Me.lblUnitePoidsGravier.Size = New System.Drawing.Size(20, 13)
        Me.lblUnitePoidsGravier.TabIndex = 37
        Me.lblUnitePoidsGravier.Text = "Kg"
        '
        'txtPoidsGravier
        '
        Me.txtPoidsGravier.Location = New System.Drawing.Point(227, 130)
        Me.txtPoidsGravier.Name = "txtPoidsGravier"
        Me.txtPoidsGravier.ReadOnly = True
        Me.txtPoidsGravier.Size = New System.Drawing.Size(51, 20)
        Me.txtPoidsGravier.TabIndex = 36
        '
        'lblPoidsGravier
        '
        Me.lblPoidsGravier.AutoSize = True
        Me.lblPoidsGravier.Location = New System.Drawing.Point(26, 133)
        Me.lblPoidsGravier.Name = "lblPoidsGravier"
        Me.lblPoidsGravier.Size = New System.Drawing.Size(143, 13)
        Me.lblPoidsGravier.TabIndex = 35
        Me.lblPoidsGravier.Text = "Poids du gravier nécessaire :"
        '
        'lblResPuissanceResistance
        '
        Me.lblResPuissanceResistance.AutoSize = True
        Me.lblResPuissanceResistance.Location = New System.Drawing.Point(26, 107)
        Me.lblResPuissanceResistance.Name = "lblResPuissanceResistance"
        Me.lblResPuissanceResistance.Size = New System.Drawing.Size(182, 13)
        Me.lblResPuissanceResistance.TabIndex = 34
        Me.lblResPuissanceResistance.Text = "Puissance minimum de la résistance :"
        '
        'lblUniteWatt
        '
        Me.lblUniteWatt.AutoSize = True
        Me.lblUniteWatt.Location = New System.Drawing.Point(284, 107)
        Me.lblUniteWatt.Name = "lblUniteWatt"
        Me.lblUniteWatt.Size = New System.Drawing.Size(35, 13)
        Me.lblUniteWatt.TabIndex = 33
        Me.lblUniteWatt.Text = "Watts"
        '
        'txtResPuissanceWatt
        '
        Me.txtResPuissanceWatt.Location = New System.Drawing.Point(227, 104)
        Me.txtResPuissanceWatt.Name = "txtResPuissanceWatt"
        Me.txtResPuissanceWatt.ReadOnly = True
        Me.txtResPuissanceWatt.Size = New System.Drawing.Size(51, 20)
        Me.txtResPuissanceWatt.TabIndex = 32
        '
        'lblResVolumeUtile
        '
        Me.lblResVolumeUtile.AutoSize = True
        Me.lblResVolumeUtile.Location = New System.Drawing.Point(26, 61)
        Me.lblResVolumeUtile.Name = "lblResVolumeUtile"
        Me.lblResVolumeUtile.Size = New System.Drawing.Size(137, 13)
        Me.lblResVolumeUtile.TabIndex = 29
        Me.lblResVolumeUtile.Text = "Volume Utile de l'aquarium :"
        '
        'lblUniteLitreUtile
        '
        Me.lblUniteLitreUtile.AutoSize = True
        Me.lblUniteLitreUtile.Location = New System.Drawing.Point(224, 64)
        Me.lblUniteLitreUtile.Name = "lblUniteLitreUtile"
        Me.lblUniteLitreUtile.Size = New System.Drawing.Size(38, 13)
        Me.lblUniteLitreUtile.TabIndex = 30
        Me.lblUniteLitreUtile.Text = "Litre(s)"
        '
        'txtResVolumeUtile
        '
        Me.txtResVolumeUtile.Location = New System.Drawing.Point(167, 61)
        Me.txtResVolumeUtile.Name = "txtResVolumeUtile"
        Me.txtResVolumeUtile.ReadOnly = True
        Me.txtResVolumeUtile.Size = New System.Drawing.Size(51, 20)
        Me.txtResVolumeUtile.TabIndex = 28
        '
        'lblUniteLitreBrut
        '
        Me.lblUniteLitreBrut.AutoSize = True
        Me.lblUniteLitreBrut.Location = New System.Drawing.Point(224, 35)
        Me.lblUniteLitreBrut.Name = "lblUniteLitreBrut"
        Me.lblUniteLitreBrut.Size = New System.Drawing.Size(38, 13)
        Me.lblUniteLitreBrut.TabIndex = 27
        Me.lblUniteLitreBrut.Text = "Litre(s)"
        '
        'lblResVolumeBrut
        '
        Me.lblResVolumeBrut.AutoSize = True
        Me.lblResVolumeBrut.Location = New System.Drawing.Point(26, 35)
        Me.lblResVolumeBrut.Name = "lblResVolumeBrut"
        Me.lblResVolumeBrut.Size = New System.Drawing.Size(135, 13)
        Me.lblResVolumeBrut.TabIndex = 26
        Me.lblResVolumeBrut.Text = "Volume Brut de l'aquarium :"
        '
        'txtResVolumeBrut
        '
        Me.txtResVolumeBrut.Location = New System.Drawing.Point(167, 32)
        Me.txtResVolumeBrut.Name = "txtResVolumeBrut"
        Me.txtResVolumeBrut.ReadOnly = True
        Me.txtResVolumeBrut.Size = New System.Drawing.Size(51, 20)
        Me.txtResVolumeBrut.TabIndex = 25
        '
        'lblResVolumeUtileMoyenne
        '
        Me.lblResVolumeUtileMoyenne.AutoSize = True
        Me.lblResVolumeUtileMoyenne.Location = New System.Drawing.Point(26, 74)
        Me.lblResVolumeUtileMoyenne.Name = "lblResVolumeUtileMoyenne"
        Me.lblResVolumeUtileMoyenne.Size = New System.Drawing.Size(72, 13)
        Me.lblResVolumeUtileMoyenne.TabIndex = 31
        Me.lblResVolumeUtileMoyenne.Text = "(En moyenne)"
        '
        'TabConversions
        '
        Me.TabConversions.Controls.Add(Me.GroupBox2)
        Me.TabConversions.Controls.Add(Me.GroupBoxTotale)
        Me.TabConversions.Location = New System.Drawing.Point(4, 22)
        Me.TabConversions.Name = "TabConversions"
        Me.TabConversions.Padding = New System.Windows.Forms.Padding(3)
        Me.TabConversions.Size = New System.Drawing.Size(419, 375)
        Me.TabConversions.TabIndex = 2
        Me.TabConversions.Text = "Conversions dureté de l'eau"
        Me.TabConversions.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblUnitePpm2)
        Me.GroupBox2.Controls.Add(Me.lblUnitefTAC)
        Me.GroupBox2.Controls.Add(Me.lblUnitedKH)
        Me.GroupBox2.Controls.Add(Me.PictureBoxFlecheCarbonatee)
        Me.GroupBox2.Controls.Add(Me.PictureBoxBarreCarbonatee)
        Me.GroupBox2.Controls.Add(Me.lblResumeDureteCarbonatee)
        Me.GroupBox2.Controls.Add(Me.ProgressBarCarbonatee)
        Me.GroupBox2.Controls.Add(Me.numPPMC)
        Me.GroupBox2.Controls.Add(Me.numFTAC)
        Me.GroupBox2.Controls.Add(Me.numDKH)
        Me.GroupBox2.Controls.Add(Me.lblPPMC)
        Me.GroupBox2.Controls.Add(Me.lblFTAC)
        Me.GroupBox2.Controls.Add(Me.lblDKH)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 189)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(408, 177)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "La dureté carbonatée"
        '
        'lblUnitePpm2
        '
        Me.lblUnitePpm2.AutoSize = True
        Me.lblUnitePpm2.Location = New System.Drawing.Point(290, 80)
        Me.lblUnitePpm2.Name = "lblUnitePpm2"
        Me.lblUnitePpm2.Size = New System.Drawing.Size(70, 13)
        Me.lblUnitePpm2.TabIndex = 24
        Me.lblUnitePpm2.Text = "ppm ou mg/L"
        '
        'lblUnitefTAC
        '
        Me.lblUnitefTAC.AutoSize = True
        Me.lblUnitefTAC.Location = New System.Drawing.Point(290, 28)
        Me.lblUnitefTAC.Name = "lblUnitefTAC"
        Me.lblUnitefTAC.Size = New System.Drawing.Size(41, 13)
        Me.lblUnitefTAC.TabIndex = 23
        Me.lblUnitefTAC.Text = "°T.A.C."
        '
        'lblUnitedKH
        '
        Me.lblUnitedKH.AutoSize = True
        Me.lblUnitedKH.Location = New System.Drawing.Point(290, 54)
        Me.lblUnitedKH.Name = "lblUnitedKH"
        Me.lblUnitedKH.Size = New System.Drawing.Size(26, 13)
        Me.lblUnitedKH.TabIndex = 22
        Me.lblUnitedKH.Text = "°KH"
        '
        'PictureBoxFlecheCarbonatee
        '
        Me.PictureBoxFlecheCarbonatee.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxFlecheCarbonatee.BackgroundImage = My.Resources.flecheDroite
        Me.PictureBoxFlecheCarbonatee.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxFlecheCarbonatee.Location = New System.Drawing.Point(17, 127)
        Me.PictureBoxFlecheCarbonatee.Name = "PictureBoxFlecheCarbonatee"
        Me.PictureBoxFlecheCarbonatee.Size = New System.Drawing.Size(27, 30)
        Me.PictureBoxFlecheCarbonatee.TabIndex = 21
        Me.PictureBoxFlecheCarbonatee.TabStop = False
        '
        'PictureBoxBarreCarbonatee
        '
        Me.PictureBoxBarreCarbonatee.Image = CType(resources.GetObject("PictureBoxBarreCarbonatee.Image"), System.Drawing.Image)
        Me.PictureBoxBarreCarbonatee.Location = New System.Drawing.Point(17, 104)
        Me.PictureBoxBarreCarbonatee.Name = "PictureBoxBarreCarbonatee"
        Me.PictureBoxBarreCarbonatee.Size = New System.Drawing.Size(374, 23)
        Me.PictureBoxBarreCarbonatee.TabIndex = 20
        Me.PictureBoxBarreCarbonatee.TabStop = False
        '
        'lblResumeDureteCarbonatee
        '
        Me.lblResumeDureteCarbonatee.AutoSize = True
        Me.lblResumeDureteCarbonatee.Location = New System.Drawing.Point(50, 144)
        Me.lblResumeDureteCarbonatee.Name = "lblResumeDureteCarbonatee"
        Me.lblResumeDureteCarbonatee.Size = New System.Drawing.Size(41, 13)
        Me.lblResumeDureteCarbonatee.TabIndex = 18
        Me.lblResumeDureteCarbonatee.Text = "résumé"
        '
        'ProgressBarCarbonatee
        '
        Me.ProgressBarCarbonatee.Location = New System.Drawing.Point(17, 104)
        Me.ProgressBarCarbonatee.Maximum = 21
        Me.ProgressBarCarbonatee.Name = "ProgressBarCarbonatee"
        Me.ProgressBarCarbonatee.Size = New System.Drawing.Size(374, 23)
        Me.ProgressBarCarbonatee.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarCarbonatee.TabIndex = 13
        '
        'numPPMC
        '
        Me.numPPMC.DecimalPlaces = 4
        Me.numPPMC.Location = New System.Drawing.Point(224, 78)
        Me.numPPMC.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numPPMC.Name = "numPPMC"
        Me.numPPMC.Size = New System.Drawing.Size(60, 20)
        Me.numPPMC.TabIndex = 5
        '
        'numFTAC
        '
        Me.numFTAC.DecimalPlaces = 4
        Me.numFTAC.Location = New System.Drawing.Point(224, 26)
        Me.numFTAC.Name = "numFTAC"
        Me.numFTAC.Size = New System.Drawing.Size(60, 20)
        Me.numFTAC.TabIndex = 4
        '
        'numDKH
        '
        Me.numDKH.DecimalPlaces = 4
        Me.numDKH.Location = New System.Drawing.Point(224, 52)
        Me.numDKH.Name = "numDKH"
        Me.numDKH.Size = New System.Drawing.Size(60, 20)
        Me.numDKH.TabIndex = 3
        '
        'lblPPMC
        '
        Me.lblPPMC.AutoSize = True
        Me.lblPPMC.Location = New System.Drawing.Point(14, 80)
        Me.lblPPMC.Name = "lblPPMC"
        Me.lblPPMC.Size = New System.Drawing.Size(148, 13)
        Me.lblPPMC.TabIndex = 2
        Me.lblPPMC.Text = "Echelle de mesure américaine"
        '
        'lblFTAC
        '
        Me.lblFTAC.AutoSize = True
        Me.lblFTAC.Location = New System.Drawing.Point(14, 28)
        Me.lblFTAC.Name = "lblFTAC"
        Me.lblFTAC.Size = New System.Drawing.Size(199, 13)
        Me.lblFTAC.TabIndex = 1
        Me.lblFTAC.Text = "Echelle de mesure française de la dureté"
        '
        'lblDKH
        '
        Me.lblDKH.AutoSize = True
        Me.lblDKH.Location = New System.Drawing.Point(14, 54)
        Me.lblDKH.Name = "lblDKH"
        Me.lblDKH.Size = New System.Drawing.Size(204, 13)
        Me.lblDKH.TabIndex = 0
        Me.lblDKH.Text = "Echelle de mesure allemande de la dureté"
        '
        'GroupBoxTotale
        '
        Me.GroupBoxTotale.Controls.Add(Me.lblUnitePpm)
        Me.GroupBoxTotale.Controls.Add(Me.lblUnitefTH)
        Me.GroupBoxTotale.Controls.Add(Me.lblUnitedGH)
        Me.GroupBoxTotale.Controls.Add(Me.PictureBoxFlecheTotale)
        Me.GroupBoxTotale.Controls.Add(Me.PictureBoxBarreTotale)
        Me.GroupBoxTotale.Controls.Add(Me.lblResumeDureteTotale)
        Me.GroupBoxTotale.Controls.Add(Me.ProgressBarTotale)
        Me.GroupBoxTotale.Controls.Add(Me.numPPMT)
        Me.GroupBoxTotale.Controls.Add(Me.numFTH)
        Me.GroupBoxTotale.Controls.Add(Me.numDGH)
        Me.GroupBoxTotale.Controls.Add(Me.lblPPMT)
        Me.GroupBoxTotale.Controls.Add(Me.lblFTH)
        Me.GroupBoxTotale.Controls.Add(Me.lblDGH)
        Me.GroupBoxTotale.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxTotale.Name = "GroupBoxTotale"
        Me.GroupBoxTotale.Size = New System.Drawing.Size(408, 177)
        Me.GroupBoxTotale.TabIndex = 0
        Me.GroupBoxTotale.TabStop = False
        Me.GroupBoxTotale.Text = "La dureté totale"
        '
        'lblUnitePpm
        '
        Me.lblUnitePpm.AutoSize = True
        Me.lblUnitePpm.Location = New System.Drawing.Point(290, 79)
        Me.lblUnitePpm.Name = "lblUnitePpm"
        Me.lblUnitePpm.Size = New System.Drawing.Size(70, 13)
        Me.lblUnitePpm.TabIndex = 17
        Me.lblUnitePpm.Text = "ppm ou mg/L"
        '
        'lblUnitefTH
        '
        Me.lblUnitefTH.AutoSize = True
        Me.lblUnitefTH.Location = New System.Drawing.Point(290, 27)
        Me.lblUnitefTH.Name = "lblUnitefTH"
        Me.lblUnitefTH.Size = New System.Drawing.Size(26, 13)
        Me.lblUnitefTH.TabIndex = 16
        Me.lblUnitefTH.Text = "°TH"
        '
        'lblUnitedGH
        '
        Me.lblUnitedGH.AutoSize = True
        Me.lblUnitedGH.Location = New System.Drawing.Point(290, 53)
        Me.lblUnitedGH.Name = "lblUnitedGH"
        Me.lblUnitedGH.Size = New System.Drawing.Size(27, 13)
        Me.lblUnitedGH.TabIndex = 15
        Me.lblUnitedGH.Text = "°GH"
        '
        'PictureBoxFlecheTotale
        '
        Me.PictureBoxFlecheTotale.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxFlecheTotale.BackgroundImage = My.Resources.flecheDroite
        Me.PictureBoxFlecheTotale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxFlecheTotale.Location = New System.Drawing.Point(17, 126)
        Me.PictureBoxFlecheTotale.Name = "PictureBoxFlecheTotale"
        Me.PictureBoxFlecheTotale.Size = New System.Drawing.Size(27, 30)
        Me.PictureBoxFlecheTotale.TabIndex = 14
        Me.PictureBoxFlecheTotale.TabStop = False
        '
        'PictureBoxBarreTotale
        '
        Me.PictureBoxBarreTotale.Image = CType(resources.GetObject("PictureBoxBarreTotale.Image"), System.Drawing.Image)
        Me.PictureBoxBarreTotale.Location = New System.Drawing.Point(17, 103)
        Me.PictureBoxBarreTotale.Name = "PictureBoxBarreTotale"
        Me.PictureBoxBarreTotale.Size = New System.Drawing.Size(374, 23)
        Me.PictureBoxBarreTotale.TabIndex = 13
        Me.PictureBoxBarreTotale.TabStop = False
        '
        'lblResumeDureteTotale
        '
        Me.lblResumeDureteTotale.AutoSize = True
        Me.lblResumeDureteTotale.Location = New System.Drawing.Point(50, 143)
        Me.lblResumeDureteTotale.Name = "lblResumeDureteTotale"
        Me.lblResumeDureteTotale.Size = New System.Drawing.Size(41, 13)
        Me.lblResumeDureteTotale.TabIndex = 11
        Me.lblResumeDureteTotale.Text = "résumé"
        '
        'ProgressBarTotale
        '
        Me.ProgressBarTotale.Location = New System.Drawing.Point(17, 103)
        Me.ProgressBarTotale.Maximum = 60
        Me.ProgressBarTotale.Name = "ProgressBarTotale"
        Me.ProgressBarTotale.Size = New System.Drawing.Size(374, 23)
        Me.ProgressBarTotale.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarTotale.TabIndex = 6
        '
        'numPPMT
        '
        Me.numPPMT.DecimalPlaces = 4
        Me.numPPMT.Location = New System.Drawing.Point(224, 77)
        Me.numPPMT.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numPPMT.Name = "numPPMT"
        Me.numPPMT.Size = New System.Drawing.Size(60, 20)
        Me.numPPMT.TabIndex = 5
        '
        'numFTH
        '
        Me.numFTH.DecimalPlaces = 4
        Me.numFTH.Location = New System.Drawing.Point(224, 25)
        Me.numFTH.Name = "numFTH"
        Me.numFTH.Size = New System.Drawing.Size(60, 20)
        Me.numFTH.TabIndex = 4
        '
        'numDGH
        '
        Me.numDGH.DecimalPlaces = 4
        Me.numDGH.Location = New System.Drawing.Point(224, 51)
        Me.numDGH.Name = "numDGH"
        Me.numDGH.Size = New System.Drawing.Size(60, 20)
        Me.numDGH.TabIndex = 3
        '
        'lblPPMT
        '
        Me.lblPPMT.AutoSize = True
        Me.lblPPMT.Location = New System.Drawing.Point(14, 79)
        Me.lblPPMT.Name = "lblPPMT"
        Me.lblPPMT.Size = New System.Drawing.Size(148, 13)
        Me.lblPPMT.TabIndex = 2
        Me.lblPPMT.Text = "Echelle de mesure américaine"
        '
        'lblFTH
        '
        Me.lblFTH.AutoSize = True
        Me.lblFTH.Location = New System.Drawing.Point(14, 27)
        Me.lblFTH.Name = "lblFTH"
        Me.lblFTH.Size = New System.Drawing.Size(199, 13)
        Me.lblFTH.TabIndex = 1
        Me.lblFTH.Text = "Echelle de mesure française de la dureté"
        '
        'lblDGH
        '
        Me.lblDGH.AutoSize = True
        Me.lblDGH.Location = New System.Drawing.Point(14, 53)
        Me.lblDGH.Name = "lblDGH"
        Me.lblDGH.Size = New System.Drawing.Size(204, 13)
        Me.lblDGH.TabIndex = 0
        Me.lblDGH.Text = "Echelle de mesure allemande de la dureté"
        '
        'TabAPropos
        '
        Me.TabAPropos.Controls.Add(Me.lblVersion)
        Me.TabAPropos.Controls.Add(Me.lblEmail)
        Me.TabAPropos.Controls.Add(Me.lblHttp)
        Me.TabAPropos.Controls.Add(Me.lblVisit)
        Me.TabAPropos.Controls.Add(Me.lblAPropos)
        Me.TabAPropos.Controls.Add(Me.PictureBoxHeader)
        Me.TabAPropos.Location = New System.Drawing.Point(4, 22)
        Me.TabAPropos.Name = "TabAPropos"
        Me.TabAPropos.Size = New System.Drawing.Size(419, 375)
        Me.TabAPropos.TabIndex = 3
        Me.TabAPropos.Text = "A propos..."
        Me.TabAPropos.UseVisualStyleBackColor = True
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(209, 15)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(55, 16)
        Me.lblVersion.TabIndex = 5
        Me.lblVersion.Text = "Label1"
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.ForeColor = System.Drawing.Color.Blue
        Me.lblEmail.Location = New System.Drawing.Point(12, 194)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(129, 15)
        Me.lblEmail.TabIndex = 0
        Me.lblEmail.Text = "contact@calcul-aquarium.example"
        '
        'lblHttp
        '
        Me.lblHttp.AutoSize = True
        Me.lblHttp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHttp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHttp.ForeColor = System.Drawing.Color.Blue
        Me.lblHttp.Location = New System.Drawing.Point(12, 301)
        Me.lblHttp.Name = "lblHttp"
        Me.lblHttp.Size = New System.Drawing.Size(161, 15)
        Me.lblHttp.TabIndex = 3
        Me.lblHttp.Text = "http://www.calcul-aquarium.example"
        '
        'lblVisit
        '
        Me.lblVisit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVisit.Location = New System.Drawing.Point(12, 227)
        Me.lblVisit.Name = "lblVisit"
        Me.lblVisit.Size = New System.Drawing.Size(393, 74)
        Me.lblVisit.TabIndex = 2
        Me.lblVisit.Text = "Label1"
        '
        'lblAPropos
        '
        Me.lblAPropos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAPropos.Location = New System.Drawing.Point(12, 107)
        Me.lblAPropos.Name = "lblAPropos"
        Me.lblAPropos.Size = New System.Drawing.Size(396, 87)
        Me.lblAPropos.TabIndex = 1
        Me.lblAPropos.Text = "Label2"
        '
        'PictureBoxHeader
        '
        Me.PictureBoxHeader.BackgroundImage = CType(resources.GetObject("PictureBoxHeader.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxHeader.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxHeader.Location = New System.Drawing.Point(15, 15)
        Me.PictureBoxHeader.Name = "PictureBoxHeader"
        Me.PictureBoxHeader.Size = New System.Drawing.Size(188, 80)
        Me.PictureBoxHeader.TabIndex = 4
        Me.PictureBoxHeader.TabStop = False
        '
        'PictureBoxSite
        '
        Me.PictureBoxSite.BackgroundImage = My.Resources.banniere
        Me.PictureBoxSite.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxSite.Location = New System.Drawing.Point(16, 419)
        Me.PictureBoxSite.Name = "PictureBoxSite"
        Me.PictureBoxSite.Size = New System.Drawing.Size(423, 106)
        Me.PictureBoxSite.TabIndex = 1
        Me.PictureBoxSite.TabStop = False
        '
        'mainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(455, 534)
        Me.Controls.Add(Me.PictureBoxSite)
        Me.Controls.Add(Me.TabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "mainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VelteMex"
        Me.TabControl.ResumeLayout(False)
        Me.TabDonnees.ResumeLayout(False)
        Me.gbxVolume.ResumeLayout(False)
        Me.gbxVolume.PerformLayout()
        CType(Me.numEpaisseurVerre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPoidsDeco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHauteurGravier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTempAqua, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTempPiece, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHauteur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLargeur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLongueur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabResultats.ResumeLayout(False)
        Me.TabResultats.PerformLayout()
        Me.GroupBoxResume.ResumeLayout(False)
        Me.GroupBoxResume.PerformLayout()
        Me.TabConversions.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBoxFlecheCarbonatee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBarreCarbonatee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPPMC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFTAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDKH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxTotale.ResumeLayout(False)
        Me.GroupBoxTotale.PerformLayout()
        CType(Me.PictureBoxFlecheTotale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBarreTotale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPPMT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFTH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDGH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAPropos.ResumeLayout(False)
        Me.TabAPropos.PerformLayout()
        CType(Me.PictureBoxHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabDonnees As System.Windows.Forms.TabPage
    Friend WithEvents TabResultats As System.Windows.Forms.TabPage
    Friend WithEvents gbxVolume As System.Windows.Forms.GroupBox
    Friend WithEvents numHauteur As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLargeur As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLongueur As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblHauteur As System.Windows.Forms.Label
    Friend WithEvents lblLargeur As System.Windows.Forms.Label
    Friend WithEvents lblLongueur As System.Windows.Forms.Label
    Friend WithEvents lblUniteCmHauteur As System.Windows.Forms.Label
    Friend WithEvents lblUniteCmLargeur As System.Windows.Forms.Label
    Friend WithEvents lblUniteCmLongueur As System.Windows.Forms.Label
    Friend WithEvents lblResVolumeUtile As System.Windows.Forms.Label
    Friend WithEvents lblUniteLitreUtile As System.Windows.Forms.Label
    Friend WithEvents txtResVolumeUtile As System.Windows.Forms.TextBox
    Friend WithEvents lblUniteLitreBrut As System.Windows.Forms.Label
    Friend WithEvents lblResVolumeBrut As System.Windows.Forms.Label
    Friend WithEvents txtResVolumeBrut As System.Windows.Forms.TextBox
    Friend WithEvents lblResVolumeUtileMoyenne As System.Windows.Forms.Label
    Friend WithEvents lblUniteTempAqua As System.Windows.Forms.Label
    Friend WithEvents lblUniteTempPiece As System.Windows.Forms.Label
    Friend WithEvents lblTempAqua As System.Windows.Forms.Label
    Friend WithEvents numTempAqua As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTempPiece As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTempPiece As System.Windows.Forms.Label
    Friend WithEvents txtResPuissanceWatt As System.Windows.Forms.TextBox
    Friend WithEvents lblResPuissanceResistance As System.Windows.Forms.Label
    Friend WithEvents lblUniteWatt As System.Windows.Forms.Label
    Friend WithEvents ckbAquaOuvert As System.Windows.Forms.CheckBox
    Friend WithEvents lblUnitePoidsGravier As System.Windows.Forms.Label
    Friend WithEvents txtPoidsGravier As System.Windows.Forms.TextBox
    Friend WithEvents lblPoidsGravier As System.Windows.Forms.Label
    Friend WithEvents lblUniteHauteurGravier As System.Windows.Forms.Label
    Friend WithEvents numHauteurGravier As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblHauteurGravier As System.Windows.Forms.Label
    Friend WithEvents lblUnitePoidsDeco As System.Windows.Forms.Label
    Friend WithEvents numPoidsDeco As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPoidsDeco As System.Windows.Forms.Label
    Friend WithEvents lblUnitePoidsTotalKg As System.Windows.Forms.Label
    Friend WithEvents txtPoidsTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblPoidsTotal As System.Windows.Forms.Label
    Friend WithEvents lblUniteEpaisseurVerreCm As System.Windows.Forms.Label
    Friend WithEvents numEpaisseurVerre As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblEpaisseurVerre As System.Windows.Forms.Label
    Friend WithEvents TabConversions As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblFTAC As System.Windows.Forms.Label
    Friend WithEvents lblDKH As System.Windows.Forms.Label
    Friend WithEvents GroupBoxTotale As System.Windows.Forms.GroupBox
    Friend WithEvents lblPPMT As System.Windows.Forms.Label
    Friend WithEvents lblFTH As System.Windows.Forms.Label
    Friend WithEvents lblDGH As System.Windows.Forms.Label
    Friend WithEvents lblPPMC As System.Windows.Forms.Label
    Friend WithEvents numPPMC As System.Windows.Forms.NumericUpDown
    Friend WithEvents numFTAC As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDKH As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPPMT As System.Windows.Forms.NumericUpDown
    Friend WithEvents numFTH As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDGH As System.Windows.Forms.NumericUpDown
    Friend WithEvents ProgressBarTotale As System.Windows.Forms.ProgressBar
    Friend WithEvents lblResumeDureteTotale As System.Windows.Forms.Label
    Friend WithEvents lblResumeDureteCarbonatee As System.Windows.Forms.Label
    Friend WithEvents ProgressBarCarbonatee As System.Windows.Forms.ProgressBar
    Friend WithEvents PictureBoxBarreCarbonatee As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBarreTotale As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFlecheTotale As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFlecheCarbonatee As System.Windows.Forms.PictureBox
    Friend WithEvents lblUnitedGH As System.Windows.Forms.Label
    Friend WithEvents lblUnitePpm2 As System.Windows.Forms.Label
    Friend WithEvents lblUnitefTAC As System.Windows.Forms.Label
    Friend WithEvents lblUnitedKH As System.Windows.Forms.Label
    Friend WithEvents lblUnitePpm As System.Windows.Forms.Label
    Friend WithEvents lblUnitefTH As System.Windows.Forms.Label
    Friend WithEvents PictureBoxSite As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalculer As System.Windows.Forms.Button
    Friend WithEvents GroupBoxResume As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxResume As System.Windows.Forms.TextBox
    Friend WithEvents lblAideCalculer As System.Windows.Forms.Label
    Friend WithEvents TabAPropos As System.Windows.Forms.TabPage
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblAPropos As System.Windows.Forms.Label
    Friend WithEvents lblVisit As System.Windows.Forms.Label
    Friend WithEvents lblHttp As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents PictureBoxHeader As System.Windows.Forms.PictureBox

End Class
