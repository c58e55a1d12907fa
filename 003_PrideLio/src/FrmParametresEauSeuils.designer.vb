Partial Class FrmParametresEauSeuils
    Inherits Presentation.FormBase

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmParametresEauSeuils))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtRedoxMax = New System.Windows.Forms.NumericUpDown()
        Me.lblUniteRedox = New System.Windows.Forms.Label()
        Me.txtRedoxMin = New System.Windows.Forms.NumericUpDown()
        Me.Redox = New System.Windows.Forms.CheckBox()
        Me.lblUnitePotassium = New System.Windows.Forms.Label()
        Me.txtPotassiumMax = New System.Windows.Forms.NumericUpDown()
        Me.txtPotassiumMin = New System.Windows.Forms.NumericUpDown()
        Me.potassium = New System.Windows.Forms.CheckBox()
        Me.txtChloreMax = New System.Windows.Forms.NumericUpDown()
        Me.lblUniteChlore = New System.Windows.Forms.Label()
        Me.txtChloreMin = New System.Windows.Forms.NumericUpDown()
        Me.chlore = New System.Windows.Forms.CheckBox()
        Me.cbxUnitKH = New System.Windows.Forms.ComboBox()
        Me.cbxUnitGH = New System.Windows.Forms.ComboBox()
        Me.txtBoreMax = New System.Windows.Forms.NumericUpDown()
        Me.txtIodeMax = New System.Windows.Forms.NumericUpDown()
        Me.txtStrontiumMax = New System.Windows.Forms.NumericUpDown()
        Me.lblUniteBore = New System.Windows.Forms.Label()
        Me.txtBoreMin = New System.Windows.Forms.NumericUpDown()
        Me.Bore = New System.Windows.Forms.CheckBox()
        Me.lblUniteIode = New System.Windows.Forms.Label()
        Me.txtIodeMin = New System.Windows.Forms.NumericUpDown()
        Me.Iode = New System.Windows.Forms.CheckBox()
        Me.lblUniteStrontium = New System.Windows.Forms.Label()
        Me.txtStrontiumMin = New System.Windows.Forms.NumericUpDown()
        Me.Strontium = New System.Windows.Forms.CheckBox()
        Me.lblMaxiEauMer = New System.Windows.Forms.Label()
        Me.lblMiniEauMer = New System.Windows.Forms.Label()
        Me.lblMaxiEauDouce = New System.Windows.Forms.Label()
        Me.lblMiniEauDouce = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbxAquarium = New System.Windows.Forms.ComboBox()
        Me.txtMagnesiumMax = New System.Windows.Forms.NumericUpDown()
        Me.txtSaliniteMax = New System.Windows.Forms.NumericUpDown()
        Me.txtAlcalinMax = New System.Windows.Forms.NumericUpDown()
        Me.txtConductiviteMax = New System.Windows.Forms.NumericUpDown()
        Me.txtPO4Max = New System.Windows.Forms.NumericUpDown()
        Me.txtNO3Max = New System.Windows.Forms.NumericUpDown()
        Me.txtNO2Max = New System.Windows.Forms.NumericUpDown()
        Me.txtNH3Max = New System.Windows.Forms.NumericUpDown()
        Me.txtPHMax = New System.Windows.Forms.NumericUpDown()
        Me.txtSilicateMax = New System.Windows.Forms.NumericUpDown()
        Me.txtCalciumMax = New System.Windows.Forms.NumericUpDown()
        Me.txtDensiteMax = New System.Windows.Forms.NumericUpDown()
        Me.txtCuivreMax = New System.Windows.Forms.NumericUpDown()
        Me.txtFeMax = New System.Windows.Forms.NumericUpDown()
        Me.txtCO2Max = New System.Windows.Forms.NumericUpDown()
        Me.txtO2Max = New System.Windows.Forms.NumericUpDown()
        Me.txtKHMax = New System.Windows.Forms.NumericUpDown()
        Me.txtGHMax = New System.Windows.Forms.NumericUpDown()
        Me.GH = New System.Windows.Forms.CheckBox()
        Me.txtTempMax = New System.Windows.Forms.NumericUpDown()
        Me.txtKHMin = New System.Windows.Forms.NumericUpDown()
        Me.txtGHMin = New System.Windows.Forms.NumericUpDown()
        Me.txtSaliniteMin = New System.Windows.Forms.NumericUpDown()
        Me.KH = New System.Windows.Forms.CheckBox()
        Me.lblUniteSalinite = New System.Windows.Forms.Label()
        Me.salinite = New System.Windows.Forms.CheckBox()
        Me.txtPHMin = New System.Windows.Forms.NumericUpDown()
        Me.lblUniteMagnesium = New System.Windows.Forms.Label()
        Me.lblUniteSilicate = New System.Windows.Forms.Label()
        Me.lblUniteCalcium = New System.Windows.Forms.Label()
        Me.lblUniteAlcalin = New System.Windows.Forms.Label()
        Me.lblUniteDensite = New System.Windows.Forms.Label()
        Me.lblUniteConductivite = New System.Windows.Forms.Label()
        Me.txtNO2Min = New System.Windows.Forms.NumericUpDown()
        Me.txtNH3Min = New System.Windows.Forms.NumericUpDown()
        Me.txtSilicateMin = New System.Windows.Forms.NumericUpDown()
        Me.silicate = New System.Windows.Forms.CheckBox()
        Me.lblUnitePO4 = New System.Windows.Forms.Label()
        Me.txtConductiviteMin = New System.Windows.Forms.NumericUpDown()
        Me.txtMagnesiumMin = New System.Windows.Forms.NumericUpDown()
        Me.conductivite = New System.Windows.Forms.CheckBox()
        Me.magnesium = New System.Windows.Forms.CheckBox()
        Me.lblUniteCuivre = New System.Windows.Forms.Label()
        Me.lblUniteFe = New System.Windows.Forms.Label()
        Me.lblUniteCO2 = New System.Windows.Forms.Label()
        Me.lblUniteO2 = New System.Windows.Forms.Label()
        Me.lblUniteNO3 = New System.Windows.Forms.Label()
        Me.txtCO2Min = New System.Windows.Forms.NumericUpDown()
        Me.lblUniteNO2 = New System.Windows.Forms.Label()
        Me.lblUniteNH3 = New System.Windows.Forms.Label()
        Me.txtCuivreMin = New System.Windows.Forms.NumericUpDown()
        Me.cuivre = New System.Windows.Forms.CheckBox()
        Me.PO4 = New System.Windows.Forms.CheckBox()
        Me.chkToutCocher = New System.Windows.Forms.CheckBox()
        Me.alcalin = New System.Windows.Forms.CheckBox()
        Me.txtPO4Min = New System.Windows.Forms.NumericUpDown()
        Me.calcium = New System.Windows.Forms.CheckBox()
        Me.densite = New System.Windows.Forms.CheckBox()
        Me.Fe = New System.Windows.Forms.CheckBox()
        Me.CO2 = New System.Windows.Forms.CheckBox()
        Me.O2 = New System.Windows.Forms.CheckBox()
        Me.NO3 = New System.Windows.Forms.CheckBox()
        Me.temp = New System.Windows.Forms.CheckBox()
        Me.NO2 = New System.Windows.Forms.CheckBox()
        Me.NH3 = New System.Windows.Forms.CheckBox()
        Me.PH = New System.Windows.Forms.CheckBox()
        Me.txtAlcalinMin = New System.Windows.Forms.NumericUpDown()
        Me.txtCalciumMin = New System.Windows.Forms.NumericUpDown()
        Me.txtDensiteMin = New System.Windows.Forms.NumericUpDown()
        Me.txtTempMin = New System.Windows.Forms.NumericUpDown()
        Me.txtO2Min = New System.Windows.Forms.NumericUpDown()
        Me.txtNO3Min = New System.Windows.Forms.NumericUpDown()
        Me.txtFeMin = New System.Windows.Forms.NumericUpDown()
        Me.lblTemp = New System.Windows.Forms.Label()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtRedoxMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRedoxMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPotassiumMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPotassiumMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChloreMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChloreMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBoreMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIodeMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStrontiumMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBoreMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIodeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStrontiumMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMagnesiumMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaliniteMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlcalinMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConductiviteMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPO4Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNO3Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNO2Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNH3Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPHMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSilicateMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalciumMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDensiteMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCuivreMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCO2Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtO2Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKHMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGHMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKHMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGHMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaliniteMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPHMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNO2Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNH3Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSilicateMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConductiviteMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMagnesiumMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCO2Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCuivreMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPO4Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlcalinMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalciumMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDensiteMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtO2Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNO3Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 528)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = My.Resources.Resources.GraphSeuils
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtRedoxMax)
        Me.GroupBox1.Controls.Add(Me.lblUniteRedox)
        Me.GroupBox1.Controls.Add(Me.txtRedoxMin)
        Me.GroupBox1.Controls.Add(Me.Redox)
        Me.GroupBox1.Controls.Add(Me.lblUnitePotassium)
        Me.GroupBox1.Controls.Add(Me.txtPotassiumMax)
        Me.GroupBox1.Controls.Add(Me.txtPotassiumMin)
        Me.GroupBox1.Controls.Add(Me.potassium)
        Me.GroupBox1.Controls.Add(Me.txtChloreMax)
        Me.GroupBox1.Controls.Add(Me.lblUniteChlore)
        Me.GroupBox1.Controls.Add(Me.txtChloreMin)
        Me.GroupBox1.Controls.Add(Me.chlore)
        Me.GroupBox1.Controls.Add(Me.cbxUnitKH)
        Me.GroupBox1.Controls.Add(Me.cbxUnitGH)
        Me.GroupBox1.Controls.Add(Me.txtBoreMax)
        Me.GroupBox1.Controls.Add(Me.txtIodeMax)
        Me.GroupBox1.Controls.Add(Me.txtStrontiumMax)
        Me.GroupBox1.Controls.Add(Me.lblUniteBore)
        Me.GroupBox1.Controls.Add(Me.txtBoreMin)
        Me.GroupBox1.Controls.Add(Me.Bore)
        Me.GroupBox1.Controls.Add(Me.lblUniteIode)
        Me.GroupBox1.Controls.Add(Me.txtIodeMin)
        Me.GroupBox1.Controls.Add(Me.Iode)
        Me.GroupBox1.Controls.Add(Me.lblUniteStrontium)
        Me.GroupBox1.Controls.Add(Me.txtStrontiumMin)
        Me.GroupBox1.Controls.Add(Me.Strontium)
        Me.GroupBox1.Controls.Add(Me.lblMaxiEauMer)
        Me.GroupBox1.Controls.Add(Me.lblMiniEauMer)
        Me.GroupBox1.Controls.Add(Me.lblMaxiEauDouce)
        Me.GroupBox1.Controls.Add(Me.lblMiniEauDouce)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cbxAquarium)
        Me.GroupBox1.Controls.Add(Me.txtMagnesiumMax)
        Me.GroupBox1.Controls.Add(Me.txtSaliniteMax)
        Me.GroupBox1.Controls.Add(Me.txtAlcalinMax)
        Me.GroupBox1.Controls.Add(Me.txtConductiviteMax)
        Me.GroupBox1.Controls.Add(Me.txtPO4Max)
        Me.GroupBox1.Controls.Add(Me.txtNO3Max)
        Me.GroupBox1.Controls.Add(Me.txtNO2Max)
        Me.GroupBox1.Controls.Add(Me.txtNH3Max)
        Me.GroupBox1.Controls.Add(Me.txtPHMax)
        Me.GroupBox1.Controls.Add(Me.txtSilicateMax)
        Me.GroupBox1.Controls.Add(Me.txtCalciumMax)
        Me.GroupBox1.Controls.Add(Me.txtDensiteMax)
        Me.GroupBox1.Controls.Add(Me.txtCuivreMax)
        Me.GroupBox1.Controls.Add(Me.txtFeMax)
        Me.GroupBox1.Controls.Add(Me.txtCO2Max)
        Me.GroupBox1.Controls.Add(Me.txtO2Max)
        Me.GroupBox1.Controls.Add(Me.txtKHMax)
        Me.GroupBox1.Controls.Add(Me.txtGHMax)
        Me.GroupBox1.Controls.Add(Me.GH)
        Me.GroupBox1.Controls.Add(Me.txtTempMax)
        Me.GroupBox1.Controls.Add(Me.txtKHMin)
        Me.GroupBox1.Controls.Add(Me.txtGHMin)
        Me.GroupBox1.Controls.Add(Me.txtSaliniteMin)
        Me.GroupBox1.Controls.Add(Me.KH)
        Me.GroupBox1.Controls.Add(Me.lblUniteSalinite)
        Me.GroupBox1.Controls.Add(Me.salinite)
        Me.GroupBox1.Controls.Add(Me.txtPHMin)
        Me.GroupBox1.Controls.Add(Me.lblUniteMagnesium)
        Me.GroupBox1.Controls.Add(Me.lblUniteSilicate)
        Me.GroupBox1.Controls.Add(Me.lblUniteCalcium)
        Me.GroupBox1.Controls.Add(Me.lblUniteAlcalin)
        Me.GroupBox1.Controls.Add(Me.lblUniteDensite)
        Me.GroupBox1.Controls.Add(Me.lblUniteConductivite)
        Me.GroupBox1.Controls.Add(Me.txtNO2Min)
        Me.GroupBox1.Controls.Add(Me.txtNH3Min)
        Me.GroupBox1.Controls.Add(Me.txtSilicateMin)
        Me.GroupBox1.Controls.Add(Me.silicate)
        Me.GroupBox1.Controls.Add(Me.lblUnitePO4)
        Me.GroupBox1.Controls.Add(Me.txtConductiviteMin)
        Me.GroupBox1.Controls.Add(Me.txtMagnesiumMin)
        Me.GroupBox1.Controls.Add(Me.conductivite)
        Me.GroupBox1.Controls.Add(Me.magnesium)
        Me.GroupBox1.Controls.Add(Me.lblUniteCuivre)
        Me.GroupBox1.Controls.Add(Me.lblUniteFe)
        Me.GroupBox1.Controls.Add(Me.lblUniteCO2)
        Me.GroupBox1.Controls.Add(Me.lblUniteO2)
        Me.GroupBox1.Controls.Add(Me.lblUniteNO3)
        Me.GroupBox1.Controls.Add(Me.txtCO2Min)
        Me.GroupBox1.Controls.Add(Me.lblUniteNO2)
        Me.GroupBox1.Controls.Add(Me.lblUniteNH3)
        Me.GroupBox1.Controls.Add(Me.txtCuivreMin)
        Me.GroupBox1.Controls.Add(Me.cuivre)
        Me.GroupBox1.Controls.Add(Me.PO4)
        Me.GroupBox1.Controls.Add(Me.chkToutCocher)
        Me.GroupBox1.Controls.Add(Me.alcalin)
        Me.GroupBox1.Controls.Add(Me.txtPO4Min)
        Me.GroupBox1.Controls.Add(Me.calcium)
        Me.GroupBox1.Controls.Add(Me.densite)
        Me.GroupBox1.Controls.Add(Me.Fe)
        Me.GroupBox1.Controls.Add(Me.CO2)
        Me.GroupBox1.Controls.Add(Me.O2)
        Me.GroupBox1.Controls.Add(Me.NO3)
        Me.GroupBox1.Controls.Add(Me.temp)
        Me.GroupBox1.Controls.Add(Me.NO2)
        Me.GroupBox1.Controls.Add(Me.NH3)
        Me.GroupBox1.Controls.Add(Me.PH)
        Me.GroupBox1.Controls.Add(Me.txtAlcalinMin)
        Me.GroupBox1.Controls.Add(Me.txtCalciumMin)
        Me.GroupBox1.Controls.Add(Me.txtDensiteMin)
        Me.GroupBox1.Controls.Add(Me.txtTempMin)
        Me.GroupBox1.Controls.Add(Me.txtO2Min)
        Me.GroupBox1.Controls.Add(Me.txtNO3Min)
        Me.GroupBox1.Controls.Add(Me.txtFeMin)
        Me.GroupBox1.Controls.Add(Me.lblTemp)
        Me.GroupBox1.Location = New System.Drawing.Point(159, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(696, 466)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Paramètres de l'eau"
        '
        'txtRedoxMax
        '
        Me.txtRedoxMax.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtRedoxMax.Location = New System.Drawing.Point(590, 283)
        Me.txtRedoxMax.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtRedoxMax.Name = "txtRedoxMax"
        Me.txtRedoxMax.Size = New System.Drawing.Size(55, 20)
        Me.txtRedoxMax.TabIndex = 104
        '
        'lblUniteRedox
        '
        Me.lblUniteRedox.AutoSize = True
        Me.lblUniteRedox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteRedox.Location = New System.Drawing.Point(650, 287)
        Me.lblUniteRedox.Name = "lblUniteRedox"
        Me.lblUniteRedox.Size = New System.Drawing.Size(22, 13)
        Me.lblUniteRedox.TabIndex = 105
        Me.lblUniteRedox.Text = "mV"
        '
        'txtRedoxMin
        '
        Me.txtRedoxMin.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtRedoxMin.Location = New System.Drawing.Point(529, 283)
        Me.txtRedoxMin.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtRedoxMin.Name = "txtRedoxMin"
        Me.txtRedoxMin.Size = New System.Drawing.Size(55, 20)
        Me.txtRedoxMin.TabIndex = 103
        '
        'Redox
        '
        Me.Redox.AutoSize = True
        Me.Redox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Redox.Location = New System.Drawing.Point(381, 284)
        Me.Redox.Name = "Redox"
        Me.Redox.Size = New System.Drawing.Size(57, 17)
        Me.Redox.TabIndex = 102
        Me.Redox.Text = "Redox"
        Me.Redox.UseVisualStyleBackColor = True
        '
        'lblUnitePotassium
        '
        Me.lblUnitePotassium.AutoSize = True
        Me.lblUnitePotassium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUnitePotassium.Location = New System.Drawing.Point(650, 365)
        Me.lblUnitePotassium.Name = "lblUnitePotassium"
        Me.lblUnitePotassium.Size = New System.Drawing.Size(32, 13)
        Me.lblUnitePotassium.TabIndex = 101
        Me.lblUnitePotassium.Text = "mg/L"
        '
        'txtPotassiumMax
        '
        Me.txtPotassiumMax.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtPotassiumMax.Location = New System.Drawing.Point(590, 361)
        Me.txtPotassiumMax.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.txtPotassiumMax.Name = "txtPotassiumMax"
        Me.txtPotassiumMax.Size = New System.Drawing.Size(55, 20)
        Me.txtPotassiumMax.TabIndex = 100
        '
        'txtPotassiumMin
        '
        Me.txtPotassiumMin.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtPotassiumMin.Location = New System.Drawing.Point(529, 361)
        Me.txtPotassiumMin.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.txtPotassiumMin.Name = "txtPotassiumMin"
        Me.txtPotassiumMin.Size = New System.Drawing.Size(55, 20)
        Me.txtPotassiumMin.TabIndex = 99
        '
        'potassium
        '
        Me.potassium.AutoSize = True
        Me.potassium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.potassium.Location = New System.Drawing.Point(381, 362)
        Me.potassium.Name = "potassium"
        Me.potassium.Size = New System.Drawing.Size(90, 17)
        Me.potassium.TabIndex = 98
        Me.potassium.Text = "K (Potassium)"
        Me.potassium.UseVisualStyleBackColor = True
        '
        'txtChloreMax
        '
        Me.txtChloreMax.DecimalPlaces = 2
        Me.txtChloreMax.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtChloreMax.Location = New System.Drawing.Point(222, 439)
        Me.txtChloreMax.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtChloreMax.Name = "txtChloreMax"
        Me.txtChloreMax.Size = New System.Drawing.Size(55, 20)
        Me.txtChloreMax.TabIndex = 62
        '
        'lblUniteChlore
        '
        Me.lblUniteChlore.AutoSize = True
        Me.lblUniteChlore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteChlore.Location = New System.Drawing.Point(282, 443)
        Me.lblUniteChlore.Name = "lblUniteChlore"
        Me.lblUniteChlore.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteChlore.TabIndex = 63
        Me.lblUniteChlore.Text = "mg/L"
        '
        'txtChloreMin
        '
        Me.txtChloreMin.DecimalPlaces = 2
        Me.txtChloreMin.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtChloreMin.Location = New System.Drawing.Point(161, 439)
        Me.txtChloreMin.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtChloreMin.Name = "txtChloreMin"
        Me.txtChloreMin.Size = New System.Drawing.Size(55, 20)
        Me.txtChloreMin.TabIndex = 61
        '
        'chlore
        '
        Me.chlore.AutoSize = True
        Me.chlore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chlore.Location = New System.Drawing.Point(13, 440)
        Me.chlore.Name = "chlore"
        Me.chlore.Size = New System.Drawing.Size(80, 17)
        Me.chlore.TabIndex = 60
        Me.chlore.Text = "Cl2 (Chlore)"
        Me.chlore.UseVisualStyleBackColor = True
        '
        'cbxUnitKH
        '
        Me.cbxUnitKH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUnitKH.FormattingEnabled = True
        Me.cbxUnitKH.Location = New System.Drawing.Point(283, 152)
        Me.cbxUnitKH.Name = "cbxUnitKH"
        Me.cbxUnitKH.Size = New System.Drawing.Size(50, 21)
        Me.cbxUnitKH.TabIndex = 19
        '
        'cbxUnitGH
        '
        Me.cbxUnitGH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUnitGH.FormattingEnabled = True
        Me.cbxUnitGH.Location = New System.Drawing.Point(283, 126)
        Me.cbxUnitGH.Name = "cbxUnitGH"
        Me.cbxUnitGH.Size = New System.Drawing.Size(50, 21)
        Me.cbxUnitGH.TabIndex = 15
        '
        'txtBoreMax
        '
        Me.txtBoreMax.DecimalPlaces = 2
        Me.txtBoreMax.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtBoreMax.Location = New System.Drawing.Point(590, 257)
        Me.txtBoreMax.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtBoreMax.Name = "txtBoreMax"
        Me.txtBoreMax.Size = New System.Drawing.Size(55, 20)
        Me.txtBoreMax.TabIndex = 96
        '
        'txtIodeMax
        '
        Me.txtIodeMax.DecimalPlaces = 2
        Me.txtIodeMax.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.txtIodeMax.Location = New System.Drawing.Point(590, 231)
        Me.txtIodeMax.Maximum = New Decimal(New Integer() {15, 0, 0, 131072})
        Me.txtIodeMax.Name = "txtIodeMax"
        Me.txtIodeMax.Size = New System.Drawing.Size(55, 20)
        Me.txtIodeMax.TabIndex = 92
        '
        'txtStrontiumMax
        '
        Me.txtStrontiumMax.DecimalPlaces = 2
        Me.txtStrontiumMax.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.txtStrontiumMax.Location = New System.Drawing.Point(590, 205)
        Me.txtStrontiumMax.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.txtStrontiumMax.Name = "txtStrontiumMax"
        Me.txtStrontiumMax.Size = New System.Drawing.Size(55, 20)
        Me.txtStrontiumMax.TabIndex = 88
        '
        'lblUniteBore
        '
        Me.lblUniteBore.AutoSize = True
        Me.lblUniteBore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteBore.Location = New System.Drawing.Point(650, 261)
        Me.lblUniteBore.Name = "lblUniteBore"
        Me.lblUniteBore.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteBore.TabIndex = 97
        Me.lblUniteBore.Text = "mg/L"
        '
        'txtBoreMin
        '
        Me.txtBoreMin.DecimalPlaces = 2
        Me.txtBoreMin.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtBoreMin.Location = New System.Drawing.Point(529, 257)
        Me.txtBoreMin.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtBoreMin.Name = "txtBoreMin"
        Me.txtBoreMin.Size = New System.Drawing.Size(55, 20)
        Me.txtBoreMin.TabIndex = 95
        '
        'Bore
        '
        Me.Bore.AutoSize = True
        Me.Bore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bore.Location = New System.Drawing.Point(381, 258)
        Me.Bore.Name = "Bore"
        Me.Bore.Size = New System.Drawing.Size(64, 17)
        Me.Bore.TabIndex = 94
        Me.Bore.Text = "B (Bore)"
        Me.Bore.UseVisualStyleBackColor = True
        '
        'lblUniteIode
        '
        Me.lblUniteIode.AutoSize = True
        Me.lblUniteIode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteIode.Location = New System.Drawing.Point(650, 235)
        Me.lblUniteIode.Name = "lblUniteIode"
        Me.lblUniteIode.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteIode.TabIndex = 93
        Me.lblUniteIode.Text = "mg/L"
        '
        'txtIodeMin
        '
        Me.txtIodeMin.DecimalPlaces = 2
        Me.txtIodeMin.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.txtIodeMin.Location = New System.Drawing.Point(529, 231)
        Me.txtIodeMin.Maximum = New Decimal(New Integer() {15, 0, 0, 131072})
        Me.txtIodeMin.Name = "txtIodeMin"
        Me.txtIodeMin.Size = New System.Drawing.Size(55, 20)
        Me.txtIodeMin.TabIndex = 91
        '
        'Iode
        '
        Me.Iode.AutoSize = True
        Me.Iode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Iode.Location = New System.Drawing.Point(381, 234)
        Me.Iode.Name = "Iode"
        Me.Iode.Size = New System.Drawing.Size(65, 17)
        Me.Iode.TabIndex = 90
        Me.Iode.Text = "I2 (Iode)"
        Me.Iode.UseVisualStyleBackColor = True
        '
        'lblUniteStrontium
        '
        Me.lblUniteStrontium.AutoSize = True
        Me.lblUniteStrontium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteStrontium.Location = New System.Drawing.Point(650, 208)
        Me.lblUniteStrontium.Name = "lblUniteStrontium"
        Me.lblUniteStrontium.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteStrontium.TabIndex = 89
        Me.lblUniteStrontium.Text = "mg/L"
        '
        'txtStrontiumMin
        '
        Me.txtStrontiumMin.DecimalPlaces = 2
        Me.txtStrontiumMin.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.txtStrontiumMin.Location = New System.Drawing.Point(529, 205)
        Me.txtStrontiumMin.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.txtStrontiumMin.Name = "txtStrontiumMin"
        Me.txtStrontiumMin.Size = New System.Drawing.Size(55, 20)
        Me.txtStrontiumMin.TabIndex = 87
        '
        'Strontium
        '
        Me.Strontium.AutoSize = True
        Me.Strontium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Strontium.Location = New System.Drawing.Point(381, 207)
        Me.Strontium.Name = "Strontium"
        Me.Strontium.Size = New System.Drawing.Size(89, 17)
        Me.Strontium.TabIndex = 86
        Me.Strontium.Text = "Sr (Strontium)"
        Me.Strontium.UseVisualStyleBackColor = True
        '
        'lblMaxiEauMer
        '
        Me.lblMaxiEauMer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblMaxiEauMer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMaxiEauMer.Location = New System.Drawing.Point(587, 59)
        Me.lblMaxiEauMer.Name = "lblMaxiEauMer"
        Me.lblMaxiEauMer.Size = New System.Drawing.Size(58, 13)
        Me.lblMaxiEauMer.TabIndex = 66
        Me.lblMaxiEauMer.Text = "Maximum"
        Me.lblMaxiEauMer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiniEauMer
        '
        Me.lblMiniEauMer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblMiniEauMer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMiniEauMer.Location = New System.Drawing.Point(526, 59)
        Me.lblMiniEauMer.Name = "lblMiniEauMer"
        Me.lblMiniEauMer.Size = New System.Drawing.Size(58, 13)
        Me.lblMiniEauMer.TabIndex = 65
        Me.lblMiniEauMer.Text = "Minimum"
        Me.lblMiniEauMer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxiEauDouce
        '
        Me.lblMaxiEauDouce.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblMaxiEauDouce.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMaxiEauDouce.Location = New System.Drawing.Point(219, 59)
        Me.lblMaxiEauDouce.Name = "lblMaxiEauDouce"
        Me.lblMaxiEauDouce.Size = New System.Drawing.Size(58, 13)
        Me.lblMaxiEauDouce.TabIndex = 5
        Me.lblMaxiEauDouce.Text = "Maximum"
        Me.lblMaxiEauDouce.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiniEauDouce
        '
        Me.lblMiniEauDouce.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblMiniEauDouce.Location = New System.Drawing.Point(158, 59)
        Me.lblMiniEauDouce.Name = "lblMiniEauDouce"
        Me.lblMiniEauDouce.Size = New System.Drawing.Size(58, 13)
        Me.lblMiniEauDouce.TabIndex = 4
        Me.lblMiniEauDouce.Text = "Minimum"
        Me.lblMiniEauDouce.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(10, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Aquarium :"
        '
        'cbxAquarium
        '
        Me.cbxAquarium.DisplayMember = "numIdAqua"
        Me.cbxAquarium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAquarium.FormattingEnabled = True
        Me.cbxAquarium.Location = New System.Drawing.Point(73, 20)
        Me.cbxAquarium.Name = "cbxAquarium"
        Me.cbxAquarium.Size = New System.Drawing.Size(204, 21)
        Me.cbxAquarium.TabIndex = 1
        Me.cbxAquarium.ValueMember = "numIdAqua"
        '
        'txtMagnesiumMax
        '
        Me.txtMagnesiumMax.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtMagnesiumMax.Location = New System.Drawing.Point(590, 179)
        Me.txtMagnesiumMax.Maximum = New Decimal(New Integer() {1600, 0, 0, 0})
        Me.txtMagnesiumMax.Name = "txtMagnesiumMax"
        Me.txtMagnesiumMax.Size = New System.Drawing.Size(55, 20)
        Me.txtMagnesiumMax.TabIndex = 84
        '
        'txtSaliniteMax
        '
        Me.txtSaliniteMax.Location = New System.Drawing.Point(590, 127)
        Me.txtSaliniteMax.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.txtSaliniteMax.Name = "txtSaliniteMax"
        Me.txtSaliniteMax.Size = New System.Drawing.Size(55, 20)
        Me.txtSaliniteMax.TabIndex = 76
        '
        'txtAlcalinMax
        '
        Me.txtAlcalinMax.DecimalPlaces = 2
        Me.txtAlcalinMax.Location = New System.Drawing.Point(590, 75)
        Me.txtAlcalinMax.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtAlcalinMax.Name = "txtAlcalinMax"
        Me.txtAlcalinMax.Size = New System.Drawing.Size(55, 20)
        Me.txtAlcalinMax.TabIndex = 68
        '
        'txtConductiviteMax
        '
        Me.txtConductiviteMax.DecimalPlaces = 2
        Me.txtConductiviteMax.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtConductiviteMax.Location = New System.Drawing.Point(222, 387)
        Me.txtConductiviteMax.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.txtConductiviteMax.Name = "txtConductiviteMax"
        Me.txtConductiviteMax.Size = New System.Drawing.Size(55, 20)
        Me.txtConductiviteMax.TabIndex = 54
        '
        'txtPO4Max
        '
        Me.txtPO4Max.DecimalPlaces = 2
        Me.txtPO4Max.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtPO4Max.Location = New System.Drawing.Point(222, 257)
        Me.txtPO4Max.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtPO4Max.Name = "txtPO4Max"
        Me.txtPO4Max.Size = New System.Drawing.Size(55, 20)
        Me.txtPO4Max.TabIndex = 34
        '
        'txtNO3Max
        '
        Me.txtNO3Max.DecimalPlaces = 2
        Me.txtNO3Max.Location = New System.Drawing.Point(222, 231)
        Me.txtNO3Max.Name = "txtNO3Max"
        Me.txtNO3Max.Size = New System.Drawing.Size(55, 20)
        Me.txtNO3Max.TabIndex = 30
        '
        'txtNO2Max
        '
        Me.txtNO2Max.DecimalPlaces = 2
        Me.txtNO2Max.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.txtNO2Max.Location = New System.Drawing.Point(222, 205)
        Me.txtNO2Max.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtNO2Max.Name = "txtNO2Max"
        Me.txtNO2Max.Size = New System.Drawing.Size(55, 20)
        Me.txtNO2Max.TabIndex = 26
        '
        'txtNH3Max
        '
        Me.txtNH3Max.DecimalPlaces = 2
        Me.txtNH3Max.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.txtNH3Max.Location = New System.Drawing.Point(222, 179)
        Me.txtNH3Max.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtNH3Max.Name = "txtNH3Max"
        Me.txtNH3Max.Size = New System.Drawing.Size(55, 20)
        Me.txtNH3Max.TabIndex = 22
        '
        'txtPHMax
        '
        Me.txtPHMax.DecimalPlaces = 2
        Me.txtPHMax.Location = New System.Drawing.Point(222, 101)
        Me.txtPHMax.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.txtPHMax.Name = "txtPHMax"
        Me.txtPHMax.Size = New System.Drawing.Size(55, 20)
        Me.txtPHMax.TabIndex = 11
        '
        'txtSilicateMax
        '
        Me.txtSilicateMax.DecimalPlaces = 2
        Me.txtSilicateMax.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtSilicateMax.Location = New System.Drawing.Point(222, 413)
        Me.txtSilicateMax.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSilicateMax.Name = "txtSilicateMax"
        Me.txtSilicateMax.Size = New System.Drawing.Size(55, 20)
        Me.txtSilicateMax.TabIndex = 58
        '
        'txtCalciumMax
        '
        Me.txtCalciumMax.Location = New System.Drawing.Point(590, 153)
        Me.txtCalciumMax.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtCalciumMax.Name = "txtCalciumMax"
        Me.txtCalciumMax.Size = New System.Drawing.Size(55, 20)
        Me.txtCalciumMax.TabIndex = 80
        '
        'txtDensiteMax
        '
        Me.txtDensiteMax.Location = New System.Drawing.Point(590, 101)
        Me.txtDensiteMax.Maximum = New Decimal(New Integer() {1100, 0, 0, 0})
        Me.txtDensiteMax.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtDensiteMax.Name = "txtDensiteMax"
        Me.txtDensiteMax.Size = New System.Drawing.Size(55, 20)
        Me.txtDensiteMax.TabIndex = 72
        Me.txtDensiteMax.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'txtCuivreMax
        '
        Me.txtCuivreMax.DecimalPlaces = 2
        Me.txtCuivreMax.Increment = New Decimal(New Integer() {10, 0, 0, 131072})
        Me.txtCuivreMax.Location = New System.Drawing.Point(222, 361)
        Me.txtCuivreMax.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtCuivreMax.Name = "txtCuivreMax"
        Me.txtCuivreMax.Size = New System.Drawing.Size(55, 20)
        Me.txtCuivreMax.TabIndex = 50
        '
        'txtFeMax
        '
        Me.txtFeMax.DecimalPlaces = 2
        Me.txtFeMax.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.txtFeMax.Location = New System.Drawing.Point(222, 335)
        Me.txtFeMax.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.txtFeMax.Name = "txtFeMax"
        Me.txtFeMax.Size = New System.Drawing.Size(55, 20)
        Me.txtFeMax.TabIndex = 46
        '
        'txtCO2Max
        '
        Me.txtCO2Max.DecimalPlaces = 2
        Me.txtCO2Max.Location = New System.Drawing.Point(222, 309)
        Me.txtCO2Max.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtCO2Max.Name = "txtCO2Max"
        Me.txtCO2Max.Size = New System.Drawing.Size(55, 20)
        Me.txtCO2Max.TabIndex = 42
        '
        'txtO2Max
        '
        Me.txtO2Max.DecimalPlaces = 2
        Me.txtO2Max.Location = New System.Drawing.Point(222, 283)
        Me.txtO2Max.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.txtO2Max.Name = "txtO2Max"
        Me.txtO2Max.Size = New System.Drawing.Size(55, 20)
        Me.txtO2Max.TabIndex = 38
        '
        'txtKHMax
        '
        Me.txtKHMax.DecimalPlaces = 2
        Me.txtKHMax.Location = New System.Drawing.Point(222, 153)
        Me.txtKHMax.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.txtKHMax.Name = "txtKHMax"
        Me.txtKHMax.Size = New System.Drawing.Size(55, 20)
        Me.txtKHMax.TabIndex = 18
        '
        'txtGHMax
        '
        Me.txtGHMax.DecimalPlaces = 2
        Me.txtGHMax.Location = New System.Drawing.Point(222, 127)
        Me.txtGHMax.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txtGHMax.Name = "txtGHMax"
        Me.txtGHMax.Size = New System.Drawing.Size(55, 20)
        Me.txtGHMax.TabIndex = 14
        '
        'GH
        '
        Me.GH.AutoSize = True
        Me.GH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GH.Location = New System.Drawing.Point(13, 128)
        Me.GH.Name = "GH"
        Me.GH.Size = New System.Drawing.Size(120, 17)
        Me.GH.TabIndex = 12
        Me.GH.Text = "GH (Dureté globale)"
        Me.GH.UseVisualStyleBackColor = True
        '
        'txtTempMax
        '
        Me.txtTempMax.DecimalPlaces = 2
        Me.txtTempMax.Location = New System.Drawing.Point(222, 75)
        Me.txtTempMax.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.txtTempMax.Name = "txtTempMax"
        Me.txtTempMax.Size = New System.Drawing.Size(55, 20)
        Me.txtTempMax.TabIndex = 7
        '
        'txtKHMin
        '
        Me.txtKHMin.DecimalPlaces = 2
        Me.txtKHMin.Location = New System.Drawing.Point(161, 153)
        Me.txtKHMin.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.txtKHMin.Name = "txtKHMin"
        Me.txtKHMin.Size = New System.Drawing.Size(55, 20)
        Me.txtKHMin.TabIndex = 17
        '
        'txtGHMin
        '
        Me.txtGHMin.DecimalPlaces = 2
        Me.txtGHMin.Location = New System.Drawing.Point(161, 127)
        Me.txtGHMin.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txtGHMin.Name = "txtGHMin"
        Me.txtGHMin.Size = New System.Drawing.Size(55, 20)
        Me.txtGHMin.TabIndex = 13
        '
        'txtSaliniteMin
        '
        Me.txtSaliniteMin.Location = New System.Drawing.Point(529, 127)
        Me.txtSaliniteMin.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.txtSaliniteMin.Name = "txtSaliniteMin"
        Me.txtSaliniteMin.Size = New System.Drawing.Size(55, 20)
        Me.txtSaliniteMin.TabIndex = 75
        '
        'KH
        '
        Me.KH.AutoSize = True
        Me.KH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.KH.Location = New System.Drawing.Point(13, 154)
        Me.KH.Name = "KH"
        Me.KH.Size = New System.Drawing.Size(139, 17)
        Me.KH.TabIndex = 16
        Me.KH.Text = "KH (Dureté carbonatée)"
        Me.KH.UseVisualStyleBackColor = True
        '
        'lblUniteSalinite
        '
        Me.lblUniteSalinite.AutoSize = True
        Me.lblUniteSalinite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteSalinite.Location = New System.Drawing.Point(650, 129)
        Me.lblUniteSalinite.Name = "lblUniteSalinite"
        Me.lblUniteSalinite.Size = New System.Drawing.Size(22, 13)
        Me.lblUniteSalinite.TabIndex = 77
        Me.lblUniteSalinite.Text = "ppt"
        '
        'salinite
        '
        Me.salinite.AutoSize = True
        Me.salinite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.salinite.Location = New System.Drawing.Point(381, 128)
        Me.salinite.Name = "salinite"
        Me.salinite.Size = New System.Drawing.Size(60, 17)
        Me.salinite.TabIndex = 74
        Me.salinite.Text = "Salinité"
        Me.salinite.UseVisualStyleBackColor = True
        '
        'txtPHMin
        '
        Me.txtPHMin.DecimalPlaces = 2
        Me.txtPHMin.Location = New System.Drawing.Point(161, 101)
        Me.txtPHMin.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.txtPHMin.Name = "txtPHMin"
        Me.txtPHMin.Size = New System.Drawing.Size(55, 20)
        Me.txtPHMin.TabIndex = 10
        '
        'lblUniteMagnesium
        '
        Me.lblUniteMagnesium.AutoSize = True
        Me.lblUniteMagnesium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteMagnesium.Location = New System.Drawing.Point(650, 181)
        Me.lblUniteMagnesium.Name = "lblUniteMagnesium"
        Me.lblUniteMagnesium.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteMagnesium.TabIndex = 85
        Me.lblUniteMagnesium.Text = "mg/L"
        '
        'lblUniteSilicate
        '
        Me.lblUniteSilicate.AutoSize = True
        Me.lblUniteSilicate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteSilicate.Location = New System.Drawing.Point(282, 417)
        Me.lblUniteSilicate.Name = "lblUniteSilicate"
        Me.lblUniteSilicate.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteSilicate.TabIndex = 59
        Me.lblUniteSilicate.Text = "mg/L"
        '
        'lblUniteCalcium
        '
        Me.lblUniteCalcium.AutoSize = True
        Me.lblUniteCalcium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteCalcium.Location = New System.Drawing.Point(650, 158)
        Me.lblUniteCalcium.Name = "lblUniteCalcium"
        Me.lblUniteCalcium.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteCalcium.TabIndex = 81
        Me.lblUniteCalcium.Text = "mg/L"
        '
        'lblUniteAlcalin
        '
        Me.lblUniteAlcalin.AutoSize = True
        Me.lblUniteAlcalin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteAlcalin.Location = New System.Drawing.Point(650, 77)
        Me.lblUniteAlcalin.Name = "lblUniteAlcalin"
        Me.lblUniteAlcalin.Size = New System.Drawing.Size(39, 13)
        Me.lblUniteAlcalin.TabIndex = 69
        Me.lblUniteAlcalin.Text = "mEq/L"
        '
        'lblUniteDensite
        '
        Me.lblUniteDensite.AutoSize = True
        Me.lblUniteDensite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteDensite.Location = New System.Drawing.Point(650, 106)
        Me.lblUniteDensite.Name = "lblUniteDensite"
        Me.lblUniteDensite.Size = New System.Drawing.Size(36, 13)
        Me.lblUniteDensite.TabIndex = 73
        Me.lblUniteDensite.Text = "Kg/m³"
        '
        'lblUniteConductivite
        '
        Me.lblUniteConductivite.AutoSize = True
        Me.lblUniteConductivite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteConductivite.Location = New System.Drawing.Point(282, 390)
        Me.lblUniteConductivite.Name = "lblUniteConductivite"
        Me.lblUniteConductivite.Size = New System.Drawing.Size(13, 13)
        Me.lblUniteConductivite.TabIndex = 55
        Me.lblUniteConductivite.Text = "_"
        '
        'txtNO2Min
        '
        Me.txtNO2Min.DecimalPlaces = 2
        Me.txtNO2Min.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.txtNO2Min.Location = New System.Drawing.Point(161, 205)
        Me.txtNO2Min.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtNO2Min.Name = "txtNO2Min"
        Me.txtNO2Min.Size = New System.Drawing.Size(55, 20)
        Me.txtNO2Min.TabIndex = 25
        '
        'txtNH3Min
        '
        Me.txtNH3Min.DecimalPlaces = 2
        Me.txtNH3Min.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.txtNH3Min.Location = New System.Drawing.Point(161, 179)
        Me.txtNH3Min.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtNH3Min.Name = "txtNH3Min"
        Me.txtNH3Min.Size = New System.Drawing.Size(55, 20)
        Me.txtNH3Min.TabIndex = 21
        '
        'txtSilicateMin
        '
        Me.txtSilicateMin.DecimalPlaces = 2
        Me.txtSilicateMin.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtSilicateMin.Location = New System.Drawing.Point(161, 413)
        Me.txtSilicateMin.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSilicateMin.Name = "txtSilicateMin"
        Me.txtSilicateMin.Size = New System.Drawing.Size(55, 20)
        Me.txtSilicateMin.TabIndex = 57
        '
        'silicate
        '
        Me.silicate.AutoSize = True
        Me.silicate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.silicate.Location = New System.Drawing.Point(13, 414)
        Me.silicate.Name = "silicate"
        Me.silicate.Size = New System.Drawing.Size(92, 17)
        Me.silicate.TabIndex = 56
        Me.silicate.Text = "SiO2 (Silicate)"
        Me.silicate.UseVisualStyleBackColor = True
        '
        'lblUnitePO4
        '
        Me.lblUnitePO4.AutoSize = True
        Me.lblUnitePO4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUnitePO4.Location = New System.Drawing.Point(282, 259)
        Me.lblUnitePO4.Name = "lblUnitePO4"
        Me.lblUnitePO4.Size = New System.Drawing.Size(32, 13)
        Me.lblUnitePO4.TabIndex = 35
        Me.lblUnitePO4.Text = "mg/L"
        '
        'txtConductiviteMin
        '
        Me.txtConductiviteMin.DecimalPlaces = 2
        Me.txtConductiviteMin.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtConductiviteMin.Location = New System.Drawing.Point(161, 387)
        Me.txtConductiviteMin.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.txtConductiviteMin.Name = "txtConductiviteMin"
        Me.txtConductiviteMin.Size = New System.Drawing.Size(55, 20)
        Me.txtConductiviteMin.TabIndex = 53
        '
        'txtMagnesiumMin
        '
        Me.txtMagnesiumMin.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtMagnesiumMin.Location = New System.Drawing.Point(529, 179)
        Me.txtMagnesiumMin.Maximum = New Decimal(New Integer() {1600, 0, 0, 0})
        Me.txtMagnesiumMin.Name = "txtMagnesiumMin"
        Me.txtMagnesiumMin.Size = New System.Drawing.Size(55, 20)
        Me.txtMagnesiumMin.TabIndex = 83
        '
        'conductivite
        '
        Me.conductivite.AutoSize = True
        Me.conductivite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.conductivite.Location = New System.Drawing.Point(13, 388)
        Me.conductivite.Name = "conductivite"
        Me.conductivite.Size = New System.Drawing.Size(85, 17)
        Me.conductivite.TabIndex = 52
        Me.conductivite.Text = "Conductivité"
        Me.conductivite.UseVisualStyleBackColor = True
        '
        'magnesium
        '
        Me.magnesium.AutoSize = True
        Me.magnesium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.magnesium.Location = New System.Drawing.Point(381, 180)
        Me.magnesium.Name = "magnesium"
        Me.magnesium.Size = New System.Drawing.Size(104, 17)
        Me.magnesium.TabIndex = 82
        Me.magnesium.Text = "Mg (Magnésium)"
        Me.magnesium.UseVisualStyleBackColor = True
        '
        'lblUniteCuivre
        '
        Me.lblUniteCuivre.AutoSize = True
        Me.lblUniteCuivre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteCuivre.Location = New System.Drawing.Point(282, 365)
        Me.lblUniteCuivre.Name = "lblUniteCuivre"
        Me.lblUniteCuivre.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteCuivre.TabIndex = 51
        Me.lblUniteCuivre.Text = "mg/L"
        '
        'lblUniteFe
        '
        Me.lblUniteFe.AutoSize = True
        Me.lblUniteFe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteFe.Location = New System.Drawing.Point(282, 339)
        Me.lblUniteFe.Name = "lblUniteFe"
        Me.lblUniteFe.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteFe.TabIndex = 47
        Me.lblUniteFe.Text = "mg/L"
        '
        'lblUniteCO2
        '
        Me.lblUniteCO2.AutoSize = True
        Me.lblUniteCO2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteCO2.Location = New System.Drawing.Point(282, 313)
        Me.lblUniteCO2.Name = "lblUniteCO2"
        Me.lblUniteCO2.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteCO2.TabIndex = 43
        Me.lblUniteCO2.Text = "mg/L"
        '
        'lblUniteO2
        '
        Me.lblUniteO2.AutoSize = True
        Me.lblUniteO2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteO2.Location = New System.Drawing.Point(282, 287)
        Me.lblUniteO2.Name = "lblUniteO2"
        Me.lblUniteO2.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteO2.TabIndex = 39
        Me.lblUniteO2.Text = "mg/L"
        '
        'lblUniteNO3
        '
        Me.lblUniteNO3.AutoSize = True
        Me.lblUniteNO3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteNO3.Location = New System.Drawing.Point(282, 233)
        Me.lblUniteNO3.Name = "lblUniteNO3"
        Me.lblUniteNO3.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteNO3.TabIndex = 31
        Me.lblUniteNO3.Text = "mg/L"
        '
        'txtCO2Min
        '
        Me.txtCO2Min.DecimalPlaces = 2
        Me.txtCO2Min.Location = New System.Drawing.Point(161, 309)
        Me.txtCO2Min.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtCO2Min.Name = "txtCO2Min"
        Me.txtCO2Min.Size = New System.Drawing.Size(55, 20)
        Me.txtCO2Min.TabIndex = 41
        '
        'lblUniteNO2
        '
        Me.lblUniteNO2.AutoSize = True
        Me.lblUniteNO2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteNO2.Location = New System.Drawing.Point(282, 207)
        Me.lblUniteNO2.Name = "lblUniteNO2"
        Me.lblUniteNO2.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteNO2.TabIndex = 27
        Me.lblUniteNO2.Text = "mg/L"
        '
        'lblUniteNH3
        '
        Me.lblUniteNH3.AutoSize = True
        Me.lblUniteNH3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteNH3.Location = New System.Drawing.Point(282, 181)
        Me.lblUniteNH3.Name = "lblUniteNH3"
        Me.lblUniteNH3.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteNH3.TabIndex = 23
        Me.lblUniteNH3.Text = "mg/L"
        '
        'txtCuivreMin
        '
        Me.txtCuivreMin.DecimalPlaces = 2
        Me.txtCuivreMin.Increment = New Decimal(New Integer() {10, 0, 0, 131072})
        Me.txtCuivreMin.Location = New System.Drawing.Point(161, 361)
        Me.txtCuivreMin.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtCuivreMin.Name = "txtCuivreMin"
        Me.txtCuivreMin.Size = New System.Drawing.Size(55, 20)
        Me.txtCuivreMin.TabIndex = 49
        '
        'cuivre
        '
        Me.cuivre.AutoSize = True
        Me.cuivre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cuivre.Location = New System.Drawing.Point(13, 362)
        Me.cuivre.Name = "cuivre"
        Me.cuivre.Size = New System.Drawing.Size(78, 17)
        Me.cuivre.TabIndex = 48
        Me.cuivre.Text = "Cu (Cuivre)"
        Me.cuivre.UseVisualStyleBackColor = True
        '
        'PO4
        '
        Me.PO4.AutoSize = True
        Me.PO4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PO4.Location = New System.Drawing.Point(13, 258)
        Me.PO4.Name = "PO4"
        Me.PO4.Size = New System.Drawing.Size(107, 17)
        Me.PO4.TabIndex = 32
        Me.PO4.Text = "PO4 (Phosphate)"
        Me.PO4.UseVisualStyleBackColor = True
        '
        'chkToutCocher
        '
        Me.chkToutCocher.AutoSize = True
        Me.chkToutCocher.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkToutCocher.Location = New System.Drawing.Point(285, 22)
        Me.chkToutCocher.Name = "chkToutCocher"
        Me.chkToutCocher.Size = New System.Drawing.Size(84, 17)
        Me.chkToutCocher.TabIndex = 2
        Me.chkToutCocher.Text = "Tout cocher"
        Me.chkToutCocher.UseVisualStyleBackColor = True
        '
        'alcalin
        '
        Me.alcalin.AutoSize = True
        Me.alcalin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.alcalin.Location = New System.Drawing.Point(381, 76)
        Me.alcalin.Name = "alcalin"
        Me.alcalin.Size = New System.Drawing.Size(57, 17)
        Me.alcalin.TabIndex = 64
        Me.alcalin.Text = "Alcalin"
        Me.alcalin.UseVisualStyleBackColor = True
        '
        'txtPO4Min
        '
        Me.txtPO4Min.DecimalPlaces = 2
        Me.txtPO4Min.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtPO4Min.Location = New System.Drawing.Point(161, 257)
        Me.txtPO4Min.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtPO4Min.Name = "txtPO4Min"
        Me.txtPO4Min.Size = New System.Drawing.Size(55, 20)
        Me.txtPO4Min.TabIndex = 33
        '
        'calcium
        '
        Me.calcium.AutoSize = True
        Me.calcium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.calcium.Location = New System.Drawing.Point(381, 154)
        Me.calcium.Name = "calcium"
        Me.calcium.Size = New System.Drawing.Size(85, 17)
        Me.calcium.TabIndex = 78
        Me.calcium.Text = "Ca (Calcium)"
        Me.calcium.UseVisualStyleBackColor = True
        '
        'densite
        '
        Me.densite.AutoSize = True
        Me.densite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.densite.Location = New System.Drawing.Point(381, 102)
        Me.densite.Name = "densite"
        Me.densite.Size = New System.Drawing.Size(62, 17)
        Me.densite.TabIndex = 70
        Me.densite.Text = "Densité"
        Me.densite.UseVisualStyleBackColor = True
        '
        'Fe
        '
        Me.Fe.AutoSize = True
        Me.Fe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fe.Location = New System.Drawing.Point(13, 336)
        Me.Fe.Name = "Fe"
        Me.Fe.Size = New System.Drawing.Size(62, 17)
        Me.Fe.TabIndex = 44
        Me.Fe.Text = "Fe (Fer)"
        Me.Fe.UseVisualStyleBackColor = True
        '
        'CO2
        '
        Me.CO2.AutoSize = True
        Me.CO2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CO2.Location = New System.Drawing.Point(13, 310)
        Me.CO2.Name = "CO2"
        Me.CO2.Size = New System.Drawing.Size(151, 17)
        Me.CO2.TabIndex = 40
        Me.CO2.Text = "CO2 (Dioxyde de carbone)"
        Me.CO2.UseVisualStyleBackColor = True
        '
        'O2
        '
        Me.O2.AutoSize = True
        Me.O2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.O2.Location = New System.Drawing.Point(13, 284)
        Me.O2.Name = "O2"
        Me.O2.Size = New System.Drawing.Size(91, 17)
        Me.O2.TabIndex = 36
        Me.O2.Text = "O2 (Oxygène)"
        Me.O2.UseVisualStyleBackColor = True
        '
        'NO3
        '
        Me.NO3.AutoSize = True
        Me.NO3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NO3.Location = New System.Drawing.Point(13, 233)
        Me.NO3.Name = "NO3"
        Me.NO3.Size = New System.Drawing.Size(88, 17)
        Me.NO3.TabIndex = 28
        Me.NO3.Text = "NO3 (Nitrate)"
        Me.NO3.UseVisualStyleBackColor = True
        '
        'temp
        '
        Me.temp.AutoSize = True
        Me.temp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.temp.Location = New System.Drawing.Point(13, 76)
        Me.temp.Name = "temp"
        Me.temp.Size = New System.Drawing.Size(86, 17)
        Me.temp.TabIndex = 3
        Me.temp.Text = "Température"
        Me.temp.UseVisualStyleBackColor = True
        '
        'NO2
        '
        Me.NO2.AutoSize = True
        Me.NO2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NO2.Location = New System.Drawing.Point(13, 206)
        Me.NO2.Name = "NO2"
        Me.NO2.Size = New System.Drawing.Size(87, 17)
        Me.NO2.TabIndex = 24
        Me.NO2.Text = "NO2- (Nitrite)"
        Me.NO2.UseVisualStyleBackColor = True
        '
        'NH3
        '
        Me.NH3.AutoSize = True
        Me.NH3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NH3.Location = New System.Drawing.Point(13, 173)
        Me.NH3.Name = "NH3"
        Me.NH3.Size = New System.Drawing.Size(149, 30)
        Me.NH3.TabIndex = 20
        Me.NH3.Text = "NH4+/NH3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ammonium/Ammoniaque)"
        Me.NH3.UseVisualStyleBackColor = True
        '
        'PH
        '
        Me.PH.AutoSize = True
        Me.PH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PH.Location = New System.Drawing.Point(13, 102)
        Me.PH.Name = "PH"
        Me.PH.Size = New System.Drawing.Size(143, 17)
        Me.PH.TabIndex = 9
        Me.PH.Text = "pH (Potentiel hydrogène)"
        Me.PH.UseVisualStyleBackColor = True
        '
        'txtAlcalinMin
        '
        Me.txtAlcalinMin.DecimalPlaces = 2
        Me.txtAlcalinMin.Location = New System.Drawing.Point(529, 75)
        Me.txtAlcalinMin.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtAlcalinMin.Name = "txtAlcalinMin"
        Me.txtAlcalinMin.Size = New System.Drawing.Size(55, 20)
        Me.txtAlcalinMin.TabIndex = 67
        '
        'txtCalciumMin
        '
        Me.txtCalciumMin.Location = New System.Drawing.Point(529, 153)
        Me.txtCalciumMin.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtCalciumMin.Name = "txtCalciumMin"
        Me.txtCalciumMin.Size = New System.Drawing.Size(55, 20)
        Me.txtCalciumMin.TabIndex = 79
        '
        'txtDensiteMin
        '
        Me.txtDensiteMin.Location = New System.Drawing.Point(529, 101)
        Me.txtDensiteMin.Maximum = New Decimal(New Integer() {1100, 0, 0, 0})
        Me.txtDensiteMin.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtDensiteMin.Name = "txtDensiteMin"
        Me.txtDensiteMin.Size = New System.Drawing.Size(55, 20)
        Me.txtDensiteMin.TabIndex = 71
        Me.txtDensiteMin.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'txtTempMin
        '
        Me.txtTempMin.DecimalPlaces = 2
        Me.txtTempMin.Location = New System.Drawing.Point(161, 75)
        Me.txtTempMin.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.txtTempMin.Name = "txtTempMin"
        Me.txtTempMin.Size = New System.Drawing.Size(55, 20)
        Me.txtTempMin.TabIndex = 6
        '
        'txtO2Min
        '
        Me.txtO2Min.DecimalPlaces = 2
        Me.txtO2Min.Location = New System.Drawing.Point(161, 283)
        Me.txtO2Min.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.txtO2Min.Name = "txtO2Min"
        Me.txtO2Min.Size = New System.Drawing.Size(55, 20)
        Me.txtO2Min.TabIndex = 37
        '
        'txtNO3Min
        '
        Me.txtNO3Min.DecimalPlaces = 2
        Me.txtNO3Min.Location = New System.Drawing.Point(161, 231)
        Me.txtNO3Min.Name = "txtNO3Min"
        Me.txtNO3Min.Size = New System.Drawing.Size(55, 20)
        Me.txtNO3Min.TabIndex = 29
        '
        'txtFeMin
        '
        Me.txtFeMin.DecimalPlaces = 2
        Me.txtFeMin.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.txtFeMin.Location = New System.Drawing.Point(161, 335)
        Me.txtFeMin.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.txtFeMin.Name = "txtFeMin"
        Me.txtFeMin.Size = New System.Drawing.Size(55, 20)
        Me.txtFeMin.TabIndex = 45
        '
        'lblTemp
        '
        Me.lblTemp.AutoSize = True
        Me.lblTemp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTemp.Location = New System.Drawing.Point(282, 78)
        Me.lblTemp.Name = "lblTemp"
        Me.lblTemp.Size = New System.Drawing.Size(18, 13)
        Me.lblTemp.TabIndex = 8
        Me.lblTemp.Text = "°C"
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnregistrer.Image = My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnEnregistrer.Location = New System.Drawing.Point(700, 486)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(85, 30)
        Me.btnEnregistrer.TabIndex = 1
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQuitter.Location = New System.Drawing.Point(791, 486)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 2
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'FrmParametresEauSeuils
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(859, 552)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmParametresEauSeuils"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seuils des paramètres de l'eau"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.btnEnregistrer, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtRedoxMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRedoxMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPotassiumMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPotassiumMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChloreMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChloreMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBoreMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIodeMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStrontiumMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBoreMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIodeMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStrontiumMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMagnesiumMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaliniteMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlcalinMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConductiviteMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPO4Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNO3Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNO2Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNH3Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPHMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSilicateMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalciumMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDensiteMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCuivreMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCO2Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtO2Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKHMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGHMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKHMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGHMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaliniteMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPHMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNO2Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNH3Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSilicateMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConductiviteMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMagnesiumMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCO2Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCuivreMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPO4Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlcalinMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalciumMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDensiteMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtO2Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNO3Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
