Partial Class FrmParametresEauDetail
    Inherits Presentation.FormBase

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmParametresEauDetail))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbxAquarium = New System.Windows.Forms.ComboBox()
        Me.lblValeursCalculees = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblUniteRedox = New System.Windows.Forms.Label()
        Me.txtRedox = New System.Windows.Forms.NumericUpDown()
        Me.Redox = New System.Windows.Forms.CheckBox()
        Me.lblUnitePotassium = New System.Windows.Forms.Label()
        Me.txtPotassium = New System.Windows.Forms.NumericUpDown()
        Me.potassium = New System.Windows.Forms.CheckBox()
        Me.lblUniteChlore = New System.Windows.Forms.Label()
        Me.txtChlore = New System.Windows.Forms.NumericUpDown()
        Me.chlore = New System.Windows.Forms.CheckBox()
        Me.lblUniteBore = New System.Windows.Forms.Label()
        Me.txtBore = New System.Windows.Forms.NumericUpDown()
        Me.Bore = New System.Windows.Forms.CheckBox()
        Me.lblUniteIode = New System.Windows.Forms.Label()
        Me.txtIode = New System.Windows.Forms.NumericUpDown()
        Me.Iode = New System.Windows.Forms.CheckBox()
        Me.lblUniteStrontium = New System.Windows.Forms.Label()
        Me.txtStrontium = New System.Windows.Forms.NumericUpDown()
        Me.Strontium = New System.Windows.Forms.CheckBox()
        Me.txtSalinite = New System.Windows.Forms.NumericUpDown()
        Me.lblUniteSalinite = New System.Windows.Forms.Label()
        Me.salinite = New System.Windows.Forms.CheckBox()
        Me.txtPH = New System.Windows.Forms.NumericUpDown()
        Me.lblUniteMagnesium = New System.Windows.Forms.Label()
        Me.lblUniteSilicate = New System.Windows.Forms.Label()
        Me.lblUniteCalcium = New System.Windows.Forms.Label()
        Me.lblUniteAlcalin = New System.Windows.Forms.Label()
        Me.lblUniteDensite = New System.Windows.Forms.Label()
        Me.lblUniteConductivite = New System.Windows.Forms.Label()
        Me.txtNO2 = New System.Windows.Forms.NumericUpDown()
        Me.txtNH3 = New System.Windows.Forms.NumericUpDown()
        Me.txtSilicate = New System.Windows.Forms.NumericUpDown()
        Me.silicate = New System.Windows.Forms.CheckBox()
        Me.lblUnitePO4 = New System.Windows.Forms.Label()
        Me.txtConductivite = New System.Windows.Forms.NumericUpDown()
        Me.txtMagnesium = New System.Windows.Forms.NumericUpDown()
        Me.conductivite = New System.Windows.Forms.CheckBox()
        Me.magnesium = New System.Windows.Forms.CheckBox()
        Me.lblUniteCuivre = New System.Windows.Forms.Label()
        Me.lblUniteFe = New System.Windows.Forms.Label()
        Me.lblUniteCO2 = New System.Windows.Forms.Label()
        Me.lblUniteO2 = New System.Windows.Forms.Label()
        Me.lblUniteNO3 = New System.Windows.Forms.Label()
        Me.txtCO2 = New System.Windows.Forms.NumericUpDown()
        Me.lblUniteNO2 = New System.Windows.Forms.Label()
        Me.lblUniteNH3 = New System.Windows.Forms.Label()
        Me.txtCuivre = New System.Windows.Forms.NumericUpDown()
        Me.gbxDurete = New System.Windows.Forms.GroupBox()
        Me.cbxUnitKH = New System.Windows.Forms.ComboBox()
        Me.cbxUnitGH = New System.Windows.Forms.ComboBox()
        Me.GH = New System.Windows.Forms.CheckBox()
        Me.txtKH = New System.Windows.Forms.NumericUpDown()
        Me.txtGH = New System.Windows.Forms.NumericUpDown()
        Me.KH = New System.Windows.Forms.CheckBox()
        Me.cuivre = New System.Windows.Forms.CheckBox()
        Me.PO4 = New System.Windows.Forms.CheckBox()
        Me.chkToutCocher = New System.Windows.Forms.CheckBox()
        Me.alcalin = New System.Windows.Forms.CheckBox()
        Me.txtPO4 = New System.Windows.Forms.NumericUpDown()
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
        Me.txtAlcalin = New System.Windows.Forms.NumericUpDown()
        Me.txtCalcium = New System.Windows.Forms.NumericUpDown()
        Me.txtDensite = New System.Windows.Forms.NumericUpDown()
        Me.txtTemp = New System.Windows.Forms.NumericUpDown()
        Me.txtO2 = New System.Windows.Forms.NumericUpDown()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.txtNO3 = New System.Windows.Forms.NumericUpDown()
        Me.txtFe = New System.Windows.Forms.NumericUpDown()
        Me.lblTemp = New System.Windows.Forms.Label()
        Me.lblCommentaires = New System.Windows.Forms.Label()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.UcCommentaires = New Obmetor.Common.UcRichTextBox()
        Me.Panel1.SuspendLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox1.SuspendLayout
        CType(Me.txtRedox,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPotassium,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtChlore,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtBore,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtIode,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtStrontium,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSalinite,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPH,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtNO2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtNH3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSilicate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtConductivite,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtMagnesium,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtCO2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtCuivre,System.ComponentModel.ISupportInitialize).BeginInit
        Me.gbxDurete.SuspendLayout
        CType(Me.txtKH,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtGH,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPO4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtAlcalin,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtCalcium,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDensite,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTemp,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtO2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtNO3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFe,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cbxAquarium)
        Me.Panel1.Controls.Add(Me.lblValeursCalculees)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 619)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Location = New System.Drawing.Point(10, 149)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Aquarium :"
        '
        'cbxAquarium
        '
        Me.cbxAquarium.DisplayMember = "numIdAqua"
        Me.cbxAquarium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAquarium.FormattingEnabled = true
        Me.cbxAquarium.Location = New System.Drawing.Point(12, 165)
        Me.cbxAquarium.Name = "cbxAquarium"
        Me.cbxAquarium.Size = New System.Drawing.Size(129, 21)
        Me.cbxAquarium.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.cbxAquarium, "Si vous vous êtes trompés d'aquarium lors de la saisie des paramètres de l'eau, i"& _ 
        "l vous est toujours possible de permuter l'analyse sur un autre aquarium.")
        Me.cbxAquarium.ValueMember = "numIdAqua"
        '
        'lblValeursCalculees
        '
        Me.lblValeursCalculees.AutoSize = true
        Me.lblValeursCalculees.Location = New System.Drawing.Point(12, 218)
        Me.lblValeursCalculees.Name = "lblValeursCalculees"
        Me.lblValeursCalculees.Size = New System.Drawing.Size(0, 13)
        Me.lblValeursCalculees.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.lblValeursCalculees, resources.GetString("lblValeursCalculees.ToolTip"))
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.analyseEau
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = false
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblUniteRedox)
        Me.GroupBox1.Controls.Add(Me.txtRedox)
        Me.GroupBox1.Controls.Add(Me.Redox)
        Me.GroupBox1.Controls.Add(Me.lblUnitePotassium)
        Me.GroupBox1.Controls.Add(Me.txtPotassium)
        Me.GroupBox1.Controls.Add(Me.potassium)
        Me.GroupBox1.Controls.Add(Me.lblUniteChlore)
        Me.GroupBox1.Controls.Add(Me.txtChlore)
        Me.GroupBox1.Controls.Add(Me.chlore)
        Me.GroupBox1.Controls.Add(Me.lblUniteBore)
        Me.GroupBox1.Controls.Add(Me.txtBore)
        Me.GroupBox1.Controls.Add(Me.Bore)
        Me.GroupBox1.Controls.Add(Me.lblUniteIode)
        Me.GroupBox1.Controls.Add(Me.txtIode)
        Me.GroupBox1.Controls.Add(Me.Iode)
        Me.GroupBox1.Controls.Add(Me.lblUniteStrontium)
        Me.GroupBox1.Controls.Add(Me.txtStrontium)
        Me.GroupBox1.Controls.Add(Me.Strontium)
        Me.GroupBox1.Controls.Add(Me.txtSalinite)
        Me.GroupBox1.Controls.Add(Me.lblUniteSalinite)
        Me.GroupBox1.Controls.Add(Me.salinite)
        Me.GroupBox1.Controls.Add(Me.txtPH)
        Me.GroupBox1.Controls.Add(Me.lblUniteMagnesium)
        Me.GroupBox1.Controls.Add(Me.lblUniteSilicate)
        Me.GroupBox1.Controls.Add(Me.lblUniteCalcium)
        Me.GroupBox1.Controls.Add(Me.lblUniteAlcalin)
        Me.GroupBox1.Controls.Add(Me.lblUniteDensite)
        Me.GroupBox1.Controls.Add(Me.lblUniteConductivite)
        Me.GroupBox1.Controls.Add(Me.txtNO2)
        Me.GroupBox1.Controls.Add(Me.txtNH3)
        Me.GroupBox1.Controls.Add(Me.txtSilicate)
        Me.GroupBox1.Controls.Add(Me.silicate)
        Me.GroupBox1.Controls.Add(Me.lblUnitePO4)
        Me.GroupBox1.Controls.Add(Me.txtConductivite)
        Me.GroupBox1.Controls.Add(Me.txtMagnesium)
        Me.GroupBox1.Controls.Add(Me.conductivite)
        Me.GroupBox1.Controls.Add(Me.magnesium)
        Me.GroupBox1.Controls.Add(Me.lblUniteCuivre)
        Me.GroupBox1.Controls.Add(Me.lblUniteFe)
        Me.GroupBox1.Controls.Add(Me.lblUniteCO2)
        Me.GroupBox1.Controls.Add(Me.lblUniteO2)
        Me.GroupBox1.Controls.Add(Me.lblUniteNO3)
        Me.GroupBox1.Controls.Add(Me.txtCO2)
        Me.GroupBox1.Controls.Add(Me.lblUniteNO2)
        Me.GroupBox1.Controls.Add(Me.lblUniteNH3)
        Me.GroupBox1.Controls.Add(Me.txtCuivre)
        Me.GroupBox1.Controls.Add(Me.gbxDurete)
        Me.GroupBox1.Controls.Add(Me.cuivre)
        Me.GroupBox1.Controls.Add(Me.PO4)
        Me.GroupBox1.Controls.Add(Me.chkToutCocher)
        Me.GroupBox1.Controls.Add(Me.alcalin)
        Me.GroupBox1.Controls.Add(Me.txtPO4)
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
        Me.GroupBox1.Controls.Add(Me.txtAlcalin)
        Me.GroupBox1.Controls.Add(Me.txtCalcium)
        Me.GroupBox1.Controls.Add(Me.txtDensite)
        Me.GroupBox1.Controls.Add(Me.txtTemp)
        Me.GroupBox1.Controls.Add(Me.txtO2)
        Me.GroupBox1.Controls.Add(Me.lblDate)
        Me.GroupBox1.Controls.Add(Me.dtpDate)
        Me.GroupBox1.Controls.Add(Me.txtNO3)
        Me.GroupBox1.Controls.Add(Me.txtFe)
        Me.GroupBox1.Controls.Add(Me.lblTemp)
        Me.GroupBox1.Location = New System.Drawing.Point(159, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(535, 485)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "Paramètres de l'eau"
        '
        'lblUniteRedox
        '
        Me.lblUniteRedox.AutoSize = true
        Me.lblUniteRedox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteRedox.Location = New System.Drawing.Point(218, 445)
        Me.lblUniteRedox.Name = "lblUniteRedox"
        Me.lblUniteRedox.Size = New System.Drawing.Size(22, 13)
        Me.lblUniteRedox.TabIndex = 71
        Me.lblUniteRedox.Text = "mV"
        '
        'txtRedox
        '
        Me.txtRedox.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtRedox.Location = New System.Drawing.Point(163, 443)
        Me.txtRedox.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtRedox.Name = "txtRedox"
        Me.txtRedox.Size = New System.Drawing.Size(55, 20)
        Me.txtRedox.TabIndex = 70
        Me.ToolTip1.SetToolTip(Me.txtRedox, resources.GetString("txtRedox.ToolTip"))
        '
        'Redox
        '
        Me.Redox.AutoSize = true
        Me.Redox.Checked = true
        Me.Redox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Redox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Redox.Location = New System.Drawing.Point(15, 444)
        Me.Redox.Name = "Redox"
        Me.Redox.Size = New System.Drawing.Size(57, 17)
        Me.Redox.TabIndex = 69
        Me.Redox.Text = "Redox"
        Me.Redox.UseVisualStyleBackColor = true
        '
        'lblUnitePotassium
        '
        Me.lblUnitePotassium.AutoSize = true
        Me.lblUnitePotassium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUnitePotassium.Location = New System.Drawing.Point(491, 309)
        Me.lblUnitePotassium.Name = "lblUnitePotassium"
        Me.lblUnitePotassium.Size = New System.Drawing.Size(32, 13)
        Me.lblUnitePotassium.TabIndex = 68
        Me.lblUnitePotassium.Text = "mg/L"
        '
        'txtPotassium
        '
        Me.txtPotassium.Location = New System.Drawing.Point(437, 305)
        Me.txtPotassium.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.txtPotassium.Name = "txtPotassium"
        Me.txtPotassium.Size = New System.Drawing.Size(55, 20)
        Me.txtPotassium.TabIndex = 67
        '
        'potassium
        '
        Me.potassium.AutoSize = true
        Me.potassium.Checked = true
        Me.potassium.CheckState = System.Windows.Forms.CheckState.Checked
        Me.potassium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.potassium.Location = New System.Drawing.Point(291, 306)
        Me.potassium.Name = "potassium"
        Me.potassium.Size = New System.Drawing.Size(90, 17)
        Me.potassium.TabIndex = 66
        Me.potassium.Text = "K (Potassium)"
        Me.potassium.UseVisualStyleBackColor = true
        '
        'lblUniteChlore
        '
        Me.lblUniteChlore.AutoSize = true
        Me.lblUniteChlore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteChlore.Location = New System.Drawing.Point(218, 308)
        Me.lblUniteChlore.Name = "lblUniteChlore"
        Me.lblUniteChlore.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteChlore.TabIndex = 41
        Me.lblUniteChlore.Text = "mg/L"
        '
        'txtChlore
        '
        Me.txtChlore.DecimalPlaces = 2
        Me.txtChlore.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtChlore.Location = New System.Drawing.Point(163, 305)
        Me.txtChlore.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtChlore.Name = "txtChlore"
        Me.txtChlore.Size = New System.Drawing.Size(55, 20)
        Me.txtChlore.TabIndex = 40
        '
        'chlore
        '
        Me.chlore.AutoSize = true
        Me.chlore.Checked = true
        Me.chlore.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chlore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chlore.Location = New System.Drawing.Point(15, 306)
        Me.chlore.Name = "chlore"
        Me.chlore.Size = New System.Drawing.Size(80, 17)
        Me.chlore.TabIndex = 39
        Me.chlore.Text = "Cl2 (Chlore)"
        Me.chlore.UseVisualStyleBackColor = true
        '
        'lblUniteBore
        '
        Me.lblUniteBore.AutoSize = true
        Me.lblUniteBore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteBore.Location = New System.Drawing.Point(492, 411)
        Me.lblUniteBore.Name = "lblUniteBore"
        Me.lblUniteBore.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteBore.TabIndex = 65
        Me.lblUniteBore.Text = "mg/L"
        '
        'txtBore
        '
        Me.txtBore.DecimalPlaces = 2
        Me.txtBore.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtBore.Location = New System.Drawing.Point(437, 408)
        Me.txtBore.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtBore.Name = "txtBore"
        Me.txtBore.Size = New System.Drawing.Size(55, 20)
        Me.txtBore.TabIndex = 64
        Me.ToolTip1.SetToolTip(Me.txtBore, resources.GetString("txtBore.ToolTip"))
        '
        'Bore
        '
        Me.Bore.AutoSize = true
        Me.Bore.Checked = true
        Me.Bore.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Bore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bore.Location = New System.Drawing.Point(291, 410)
        Me.Bore.Name = "Bore"
        Me.Bore.Size = New System.Drawing.Size(64, 17)
        Me.Bore.TabIndex = 63
        Me.Bore.Text = "B (Bore)"
        Me.Bore.UseVisualStyleBackColor = true
        '
        'lblUniteIode
        '
        Me.lblUniteIode.AutoSize = true
        Me.lblUniteIode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteIode.Location = New System.Drawing.Point(218, 412)
        Me.lblUniteIode.Name = "lblUniteIode"
        Me.lblUniteIode.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteIode.TabIndex = 62
        Me.lblUniteIode.Text = "mg/L"
        '
        'txtIode
        '
        Me.txtIode.DecimalPlaces = 2
        Me.txtIode.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.txtIode.Location = New System.Drawing.Point(163, 408)
        Me.txtIode.Maximum = New Decimal(New Integer() {15, 0, 0, 131072})
        Me.txtIode.Name = "txtIode"
        Me.txtIode.Size = New System.Drawing.Size(55, 20)
        Me.txtIode.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.txtIode, resources.GetString("txtIode.ToolTip"))
        '
        'Iode
        '
        Me.Iode.AutoSize = true
        Me.Iode.Checked = true
        Me.Iode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Iode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Iode.Location = New System.Drawing.Point(15, 410)
        Me.Iode.Name = "Iode"
        Me.Iode.Size = New System.Drawing.Size(65, 17)
        Me.Iode.TabIndex = 60
        Me.Iode.Text = "I2 (Iode)"
        Me.Iode.UseVisualStyleBackColor = true
        '
        'lblUniteStrontium
        '
        Me.lblUniteStrontium.AutoSize = true
        Me.lblUniteStrontium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteStrontium.Location = New System.Drawing.Point(491, 376)
        Me.lblUniteStrontium.Name = "lblUniteStrontium"
        Me.lblUniteStrontium.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteStrontium.TabIndex = 59
        Me.lblUniteStrontium.Text = "mg/L"
        '
        'txtStrontium
        '
        Me.txtStrontium.DecimalPlaces = 2
        Me.txtStrontium.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.txtStrontium.Location = New System.Drawing.Point(436, 373)
        Me.txtStrontium.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.txtStrontium.Name = "txtStrontium"
        Me.txtStrontium.Size = New System.Drawing.Size(55, 20)
        Me.txtStrontium.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.txtStrontium, resources.GetString("txtStrontium.ToolTip"))
        '
        'Strontium
        '
        Me.Strontium.AutoSize = true
        Me.Strontium.Checked = true
        Me.Strontium.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Strontium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Strontium.Location = New System.Drawing.Point(290, 375)
        Me.Strontium.Name = "Strontium"
        Me.Strontium.Size = New System.Drawing.Size(89, 17)
        Me.Strontium.TabIndex = 57
        Me.Strontium.Text = "Sr (Strontium)"
        Me.Strontium.UseVisualStyleBackColor = true
        '
        'txtSalinite
        '
        Me.txtSalinite.Location = New System.Drawing.Point(437, 305)
        Me.txtSalinite.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.txtSalinite.Name = "txtSalinite"
        Me.txtSalinite.Size = New System.Drawing.Size(55, 20)
        Me.txtSalinite.TabIndex = 46
        Me.ToolTip1.SetToolTip(Me.txtSalinite, resources.GetString("txtSalinite.ToolTip"))
        '
        'lblUniteSalinite
        '
        Me.lblUniteSalinite.AutoSize = true
        Me.lblUniteSalinite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteSalinite.Location = New System.Drawing.Point(492, 309)
        Me.lblUniteSalinite.Name = "lblUniteSalinite"
        Me.lblUniteSalinite.Size = New System.Drawing.Size(22, 13)
        Me.lblUniteSalinite.TabIndex = 47
        Me.lblUniteSalinite.Text = "ppt"
        '
        'salinite
        '
        Me.salinite.AutoSize = true
        Me.salinite.Checked = true
        Me.salinite.CheckState = System.Windows.Forms.CheckState.Checked
        Me.salinite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.salinite.Location = New System.Drawing.Point(291, 306)
        Me.salinite.Name = "salinite"
        Me.salinite.Size = New System.Drawing.Size(60, 17)
        Me.salinite.TabIndex = 45
        Me.salinite.Text = "Salinité"
        Me.salinite.UseVisualStyleBackColor = true
        '
        'txtPH
        '
        Me.txtPH.DecimalPlaces = 2
        Me.txtPH.Location = New System.Drawing.Point(437, 49)
        Me.txtPH.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.txtPH.Name = "txtPH"
        Me.txtPH.Size = New System.Drawing.Size(55, 20)
        Me.txtPH.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txtPH, resources.GetString("txtPH.ToolTip"))
        '
        'lblUniteMagnesium
        '
        Me.lblUniteMagnesium.AutoSize = true
        Me.lblUniteMagnesium.Location = New System.Drawing.Point(492, 343)
        Me.lblUniteMagnesium.Name = "lblUniteMagnesium"
        Me.lblUniteMagnesium.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteMagnesium.TabIndex = 53
        Me.lblUniteMagnesium.Text = "mg/L"
        '
        'lblUniteSilicate
        '
        Me.lblUniteSilicate.AutoSize = true
        Me.lblUniteSilicate.Location = New System.Drawing.Point(492, 273)
        Me.lblUniteSilicate.Name = "lblUniteSilicate"
        Me.lblUniteSilicate.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteSilicate.TabIndex = 38
        Me.lblUniteSilicate.Text = "mg/L"
        '
        'lblUniteCalcium
        '
        Me.lblUniteCalcium.AutoSize = true
        Me.lblUniteCalcium.Location = New System.Drawing.Point(218, 378)
        Me.lblUniteCalcium.Name = "lblUniteCalcium"
        Me.lblUniteCalcium.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteCalcium.TabIndex = 56
        Me.lblUniteCalcium.Text = "mg/L"
        '
        'lblUniteAlcalin
        '
        Me.lblUniteAlcalin.AutoSize = true
        Me.lblUniteAlcalin.Location = New System.Drawing.Point(218, 308)
        Me.lblUniteAlcalin.Name = "lblUniteAlcalin"
        Me.lblUniteAlcalin.Size = New System.Drawing.Size(39, 13)
        Me.lblUniteAlcalin.TabIndex = 44
        Me.lblUniteAlcalin.Text = "mEq/L"
        '
        'lblUniteDensite
        '
        Me.lblUniteDensite.AutoSize = true
        Me.lblUniteDensite.Location = New System.Drawing.Point(218, 344)
        Me.lblUniteDensite.Name = "lblUniteDensite"
        Me.lblUniteDensite.Size = New System.Drawing.Size(36, 13)
        Me.lblUniteDensite.TabIndex = 50
        Me.lblUniteDensite.Text = "Kg/m³"
        '
        'lblUniteConductivite
        '
        Me.lblUniteConductivite.AutoSize = true
        Me.lblUniteConductivite.Location = New System.Drawing.Point(492, 240)
        Me.lblUniteConductivite.Name = "lblUniteConductivite"
        Me.lblUniteConductivite.Size = New System.Drawing.Size(13, 13)
        Me.lblUniteConductivite.TabIndex = 32
        Me.lblUniteConductivite.Text = "_"
        '
        'txtNO2
        '
        Me.txtNO2.DecimalPlaces = 2
        Me.txtNO2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.txtNO2.Location = New System.Drawing.Point(437, 130)
        Me.txtNO2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtNO2.Name = "txtNO2"
        Me.txtNO2.Size = New System.Drawing.Size(55, 20)
        Me.txtNO2.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.txtNO2, "Valeur maximale recommandée : 0,1 mg/l de nitrite en eau douce"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Valeurs Recommandées en eau de mer:"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Valeur maximum : 0,01 mg/L"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Valeur optimale : 0 mg/L"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Milieu naturel : 0,0"& _ 
        "02 mg/L")
        '
        'txtNH3
        '
        Me.txtNH3.DecimalPlaces = 2
        Me.txtNH3.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.txtNH3.Location = New System.Drawing.Point(437, 91)
        Me.txtNH3.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtNH3.Name = "txtNH3"
        Me.txtNH3.Size = New System.Drawing.Size(55, 20)
        Me.txtNH3.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.txtNH3, resources.GetString("txtNH3.ToolTip"))
        '
        'txtSilicate
        '
        Me.txtSilicate.DecimalPlaces = 2
        Me.txtSilicate.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtSilicate.Location = New System.Drawing.Point(437, 271)
        Me.txtSilicate.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSilicate.Name = "txtSilicate"
        Me.txtSilicate.Size = New System.Drawing.Size(55, 20)
        Me.txtSilicate.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.txtSilicate, resources.GetString("txtSilicate.ToolTip"))
        '
        'silicate
        '
        Me.silicate.AutoSize = true
        Me.silicate.Checked = true
        Me.silicate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.silicate.Location = New System.Drawing.Point(290, 272)
        Me.silicate.Name = "silicate"
        Me.silicate.Size = New System.Drawing.Size(92, 17)
        Me.silicate.TabIndex = 36
        Me.silicate.Text = "SiO2 (Silicate)"
        Me.silicate.UseVisualStyleBackColor = true
        '
        'lblUnitePO4
        '
        Me.lblUnitePO4.AutoSize = true
        Me.lblUnitePO4.Location = New System.Drawing.Point(492, 204)
        Me.lblUnitePO4.Name = "lblUnitePO4"
        Me.lblUnitePO4.Size = New System.Drawing.Size(32, 13)
        Me.lblUnitePO4.TabIndex = 26
        Me.lblUnitePO4.Text = "mg/L"
        '
        'txtConductivite
        '
        Me.txtConductivite.DecimalPlaces = 2
        Me.txtConductivite.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtConductivite.Location = New System.Drawing.Point(437, 236)
        Me.txtConductivite.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.txtConductivite.Name = "txtConductivite"
        Me.txtConductivite.Size = New System.Drawing.Size(55, 20)
        Me.txtConductivite.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.txtConductivite, "de 10 à 2000 µS/cm en eau douce"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"de 20 à 80 mS/cm en eau de mer (valeur optimale 50mS/cm à 25°C)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txtMagnesium
        '
        Me.txtMagnesium.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtMagnesium.Location = New System.Drawing.Point(437, 339)
        Me.txtMagnesium.Maximum = New Decimal(New Integer() {1600, 0, 0, 0})
        Me.txtMagnesium.Name = "txtMagnesium"
        Me.txtMagnesium.Size = New System.Drawing.Size(55, 20)
        Me.txtMagnesium.TabIndex = 52
        Me.ToolTip1.SetToolTip(Me.txtMagnesium, resources.GetString("txtMagnesium.ToolTip"))
        '
        'conductivite
        '
        Me.conductivite.AutoSize = true
        Me.conductivite.Checked = true
        Me.conductivite.CheckState = System.Windows.Forms.CheckState.Checked
        Me.conductivite.Location = New System.Drawing.Point(291, 237)
        Me.conductivite.Name = "conductivite"
        Me.conductivite.Size = New System.Drawing.Size(85, 17)
        Me.conductivite.TabIndex = 30
        Me.conductivite.Text = "Conductivité"
        Me.conductivite.UseVisualStyleBackColor = true
        '
        'magnesium
        '
        Me.magnesium.AutoSize = true
        Me.magnesium.Checked = true
        Me.magnesium.CheckState = System.Windows.Forms.CheckState.Checked
        Me.magnesium.Location = New System.Drawing.Point(291, 340)
        Me.magnesium.Name = "magnesium"
        Me.magnesium.Size = New System.Drawing.Size(104, 17)
        Me.magnesium.TabIndex = 51
        Me.magnesium.Text = "Mg (Magnésium)"
        Me.magnesium.UseVisualStyleBackColor = true
        '
        'lblUniteCuivre
        '
        Me.lblUniteCuivre.AutoSize = true
        Me.lblUniteCuivre.Location = New System.Drawing.Point(218, 274)
        Me.lblUniteCuivre.Name = "lblUniteCuivre"
        Me.lblUniteCuivre.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteCuivre.TabIndex = 35
        Me.lblUniteCuivre.Text = "mg/L"
        '
        'lblUniteFe
        '
        Me.lblUniteFe.AutoSize = true
        Me.lblUniteFe.Location = New System.Drawing.Point(218, 239)
        Me.lblUniteFe.Name = "lblUniteFe"
        Me.lblUniteFe.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteFe.TabIndex = 29
        Me.lblUniteFe.Text = "mg/L"
        '
        'lblUniteCO2
        '
        Me.lblUniteCO2.AutoSize = true
        Me.lblUniteCO2.Location = New System.Drawing.Point(218, 204)
        Me.lblUniteCO2.Name = "lblUniteCO2"
        Me.lblUniteCO2.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteCO2.TabIndex = 23
        Me.lblUniteCO2.Text = "mg/L"
        '
        'lblUniteO2
        '
        Me.lblUniteO2.AutoSize = true
        Me.lblUniteO2.Location = New System.Drawing.Point(218, 172)
        Me.lblUniteO2.Name = "lblUniteO2"
        Me.lblUniteO2.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteO2.TabIndex = 17
        Me.lblUniteO2.Text = "mg/L"
        '
        'lblUniteNO3
        '
        Me.lblUniteNO3.AutoSize = true
        Me.lblUniteNO3.Location = New System.Drawing.Point(492, 172)
        Me.lblUniteNO3.Name = "lblUniteNO3"
        Me.lblUniteNO3.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteNO3.TabIndex = 20
        Me.lblUniteNO3.Text = "mg/L"
        '
        'txtCO2
        '
        Me.txtCO2.DecimalPlaces = 2
        Me.txtCO2.Location = New System.Drawing.Point(163, 201)
        Me.txtCO2.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtCO2.Name = "txtCO2"
        Me.txtCO2.Size = New System.Drawing.Size(55, 20)
        Me.txtCO2.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.txtCO2, "Le taux de CO2 optimal en aquarium d’eau douce est de 20-25 mg/L"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Valeurs Recommandées en eau de mer :"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Valeur minimum : 0,06 mg/L"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Valeur maximum : 4,5 mg/L"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Valeur optimale : 1,7 mg/L")
        '
        'lblUniteNO2
        '
        Me.lblUniteNO2.AutoSize = true
        Me.lblUniteNO2.Location = New System.Drawing.Point(492, 133)
        Me.lblUniteNO2.Name = "lblUniteNO2"
        Me.lblUniteNO2.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteNO2.TabIndex = 14
        Me.lblUniteNO2.Text = "mg/L"
        '
        'lblUniteNH3
        '
        Me.lblUniteNH3.AutoSize = true
        Me.lblUniteNH3.Location = New System.Drawing.Point(492, 94)
        Me.lblUniteNH3.Name = "lblUniteNH3"
        Me.lblUniteNH3.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteNH3.TabIndex = 11
        Me.lblUniteNH3.Text = "mg/L"
        '
        'txtCuivre
        '
        Me.txtCuivre.DecimalPlaces = 2
        Me.txtCuivre.Increment = New Decimal(New Integer() {10, 0, 0, 131072})
        Me.txtCuivre.Location = New System.Drawing.Point(163, 271)
        Me.txtCuivre.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtCuivre.Name = "txtCuivre"
        Me.txtCuivre.Size = New System.Drawing.Size(55, 20)
        Me.txtCuivre.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.txtCuivre, resources.GetString("txtCuivre.ToolTip"))
        '
        'gbxDurete
        '
        Me.gbxDurete.Controls.Add(Me.cbxUnitKH)
        Me.gbxDurete.Controls.Add(Me.cbxUnitGH)
        Me.gbxDurete.Controls.Add(Me.GH)
        Me.gbxDurete.Controls.Add(Me.txtKH)
        Me.gbxDurete.Controls.Add(Me.txtGH)
        Me.gbxDurete.Controls.Add(Me.KH)
        Me.gbxDurete.Location = New System.Drawing.Point(9, 75)
        Me.gbxDurete.Name = "gbxDurete"
        Me.gbxDurete.Size = New System.Drawing.Size(267, 88)
        Me.gbxDurete.TabIndex = 8
        Me.gbxDurete.TabStop = false
        Me.gbxDurete.Text = "Dureté"
        '
        'cbxUnitKH
        '
        Me.cbxUnitKH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUnitKH.FormattingEnabled = true
        Me.cbxUnitKH.Location = New System.Drawing.Point(212, 54)
        Me.cbxUnitKH.Name = "cbxUnitKH"
        Me.cbxUnitKH.Size = New System.Drawing.Size(50, 21)
        Me.cbxUnitKH.TabIndex = 5
        '
        'cbxUnitGH
        '
        Me.cbxUnitGH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUnitGH.FormattingEnabled = true
        Me.cbxUnitGH.Location = New System.Drawing.Point(212, 17)
        Me.cbxUnitGH.Name = "cbxUnitGH"
        Me.cbxUnitGH.Size = New System.Drawing.Size(50, 21)
        Me.cbxUnitGH.TabIndex = 2
        '
        'GH
        '
        Me.GH.AutoSize = true
        Me.GH.Checked = true
        Me.GH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GH.Location = New System.Drawing.Point(6, 19)
        Me.GH.Name = "GH"
        Me.GH.Size = New System.Drawing.Size(120, 17)
        Me.GH.TabIndex = 0
        Me.GH.Text = "GH (Dureté globale)"
        Me.GH.UseVisualStyleBackColor = true
        '
        'txtKH
        '
        Me.txtKH.DecimalPlaces = 2
        Me.txtKH.Location = New System.Drawing.Point(154, 55)
        Me.txtKH.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.txtKH.Name = "txtKH"
        Me.txtKH.Size = New System.Drawing.Size(55, 20)
        Me.txtKH.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtKH, resources.GetString("txtKH.ToolTip"))
        '
        'txtGH
        '
        Me.txtGH.DecimalPlaces = 2
        Me.txtGH.Location = New System.Drawing.Point(154, 18)
        Me.txtGH.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txtGH.Name = "txtGH"
        Me.txtGH.Size = New System.Drawing.Size(55, 20)
        Me.txtGH.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtGH, "Pour les aquariums d'eau douce, la dureté totale doit être comprise entre 5 et 20"& _ 
        "°dGH et pour les bassins de jardins au moins entre 8 et 10°dGH")
        '
        'KH
        '
        Me.KH.AutoSize = true
        Me.KH.Checked = true
        Me.KH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.KH.Location = New System.Drawing.Point(6, 56)
        Me.KH.Name = "KH"
        Me.KH.Size = New System.Drawing.Size(139, 17)
        Me.KH.TabIndex = 3
        Me.KH.Text = "KH (Dureté carbonatée)"
        Me.KH.UseVisualStyleBackColor = true
        '
        'cuivre
        '
        Me.cuivre.AutoSize = true
        Me.cuivre.Checked = true
        Me.cuivre.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cuivre.Location = New System.Drawing.Point(15, 272)
        Me.cuivre.Name = "cuivre"
        Me.cuivre.Size = New System.Drawing.Size(78, 17)
        Me.cuivre.TabIndex = 33
        Me.cuivre.Text = "Cu (Cuivre)"
        Me.cuivre.UseVisualStyleBackColor = true
        '
        'PO4
        '
        Me.PO4.AutoSize = true
        Me.PO4.Checked = true
        Me.PO4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PO4.Location = New System.Drawing.Point(291, 202)
        Me.PO4.Name = "PO4"
        Me.PO4.Size = New System.Drawing.Size(107, 17)
        Me.PO4.TabIndex = 24
        Me.PO4.Text = "PO4 (Phosphate)"
        Me.PO4.UseVisualStyleBackColor = true
        '
        'chkToutCocher
        '
        Me.chkToutCocher.AutoSize = true
        Me.chkToutCocher.Checked = true
        Me.chkToutCocher.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkToutCocher.Location = New System.Drawing.Point(254, 22)
        Me.chkToutCocher.Name = "chkToutCocher"
        Me.chkToutCocher.Size = New System.Drawing.Size(84, 17)
        Me.chkToutCocher.TabIndex = 2
        Me.chkToutCocher.Text = "Tout cocher"
        Me.chkToutCocher.UseVisualStyleBackColor = true
        '
        'alcalin
        '
        Me.alcalin.AutoSize = true
        Me.alcalin.Checked = true
        Me.alcalin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.alcalin.Enabled = false
        Me.alcalin.Location = New System.Drawing.Point(15, 306)
        Me.alcalin.Name = "alcalin"
        Me.alcalin.Size = New System.Drawing.Size(68, 17)
        Me.alcalin.TabIndex = 42
        Me.alcalin.Text = "Alcalinité"
        Me.alcalin.UseVisualStyleBackColor = true
        '
        'txtPO4
        '
        Me.txtPO4.DecimalPlaces = 2
        Me.txtPO4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtPO4.Location = New System.Drawing.Point(437, 201)
        Me.txtPO4.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtPO4.Name = "txtPO4"
        Me.txtPO4.Size = New System.Drawing.Size(55, 20)
        Me.txtPO4.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.txtPO4, resources.GetString("txtPO4.ToolTip"))
        '
        'calcium
        '
        Me.calcium.AutoSize = true
        Me.calcium.Checked = true
        Me.calcium.CheckState = System.Windows.Forms.CheckState.Checked
        Me.calcium.Location = New System.Drawing.Point(15, 377)
        Me.calcium.Name = "calcium"
        Me.calcium.Size = New System.Drawing.Size(85, 17)
        Me.calcium.TabIndex = 54
        Me.calcium.Text = "Ca (Calcium)"
        Me.calcium.UseVisualStyleBackColor = true
        '
        'densite
        '
        Me.densite.AutoSize = true
        Me.densite.Checked = true
        Me.densite.CheckState = System.Windows.Forms.CheckState.Checked
        Me.densite.Location = New System.Drawing.Point(15, 342)
        Me.densite.Name = "densite"
        Me.densite.Size = New System.Drawing.Size(62, 17)
        Me.densite.TabIndex = 48
        Me.densite.Text = "Densité"
        Me.densite.UseVisualStyleBackColor = true
        '
        'Fe
        '
        Me.Fe.AutoSize = true
        Me.Fe.Checked = true
        Me.Fe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Fe.Location = New System.Drawing.Point(15, 237)
        Me.Fe.Name = "Fe"
        Me.Fe.Size = New System.Drawing.Size(62, 17)
        Me.Fe.TabIndex = 27
        Me.Fe.Text = "Fe (Fer)"
        Me.Fe.UseVisualStyleBackColor = true
        '
        'CO2
        '
        Me.CO2.AutoSize = true
        Me.CO2.Checked = true
        Me.CO2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CO2.Location = New System.Drawing.Point(15, 202)
        Me.CO2.Name = "CO2"
        Me.CO2.Size = New System.Drawing.Size(151, 17)
        Me.CO2.TabIndex = 21
        Me.CO2.Text = "CO2 (Dioxyde de carbone)"
        Me.CO2.UseVisualStyleBackColor = true
        '
        'O2
        '
        Me.O2.AutoSize = true
        Me.O2.Checked = true
        Me.O2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.O2.Location = New System.Drawing.Point(15, 170)
        Me.O2.Name = "O2"
        Me.O2.Size = New System.Drawing.Size(91, 17)
        Me.O2.TabIndex = 15
        Me.O2.Text = "O2 (Oxygène)"
        Me.O2.UseVisualStyleBackColor = true
        '
        'NO3
        '
        Me.NO3.AutoSize = true
        Me.NO3.Checked = true
        Me.NO3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NO3.Location = New System.Drawing.Point(291, 170)
        Me.NO3.Name = "NO3"
        Me.NO3.Size = New System.Drawing.Size(88, 17)
        Me.NO3.TabIndex = 18
        Me.NO3.Text = "NO3 (Nitrate)"
        Me.NO3.UseVisualStyleBackColor = true
        '
        'temp
        '
        Me.temp.AutoSize = true
        Me.temp.Checked = true
        Me.temp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.temp.Location = New System.Drawing.Point(15, 50)
        Me.temp.Name = "temp"
        Me.temp.Size = New System.Drawing.Size(86, 17)
        Me.temp.TabIndex = 3
        Me.temp.Text = "Température"
        Me.temp.UseVisualStyleBackColor = true
        '
        'NO2
        '
        Me.NO2.AutoSize = true
        Me.NO2.Checked = true
        Me.NO2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NO2.Location = New System.Drawing.Point(291, 131)
        Me.NO2.Name = "NO2"
        Me.NO2.Size = New System.Drawing.Size(87, 17)
        Me.NO2.TabIndex = 12
        Me.NO2.Text = "NO2- (Nitrite)"
        Me.NO2.UseVisualStyleBackColor = true
        '
        'NH3
        '
        Me.NH3.AutoSize = true
        Me.NH3.Checked = true
        Me.NH3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NH3.Location = New System.Drawing.Point(291, 87)
        Me.NH3.Name = "NH3"
        Me.NH3.Size = New System.Drawing.Size(149, 30)
        Me.NH3.TabIndex = 9
        Me.NH3.Text = "NH4+/NH3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(Ammonium/Ammoniaque)"
        Me.NH3.UseVisualStyleBackColor = true
        '
        'PH
        '
        Me.PH.AutoSize = true
        Me.PH.Checked = true
        Me.PH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PH.Location = New System.Drawing.Point(291, 50)
        Me.PH.Name = "PH"
        Me.PH.Size = New System.Drawing.Size(143, 17)
        Me.PH.TabIndex = 6
        Me.PH.Text = "pH (Potentiel hydrogène)"
        Me.PH.UseVisualStyleBackColor = true
        '
        'txtAlcalin
        '
        Me.txtAlcalin.DecimalPlaces = 2
        Me.txtAlcalin.Enabled = false
        Me.txtAlcalin.Location = New System.Drawing.Point(163, 305)
        Me.txtAlcalin.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtAlcalin.Name = "txtAlcalin"
        Me.txtAlcalin.Size = New System.Drawing.Size(55, 20)
        Me.txtAlcalin.TabIndex = 43
        Me.ToolTip1.SetToolTip(Me.txtAlcalin, "L'alcalinité ne se mesure pas. C'est une valeur calculée en fonction du KH de l'e"& _ 
        "au."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"1meq/l = 2,8 dKH = 50 ppm "& _ 
        "= 50 mg/l de CaCO3 et 1dKH = 0,36 mg/l de CaCO3")
        '
        'txtCalcium
        '
        Me.txtCalcium.Location = New System.Drawing.Point(163, 374)
        Me.txtCalcium.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtCalcium.Name = "txtCalcium"
        Me.txtCalcium.Size = New System.Drawing.Size(55, 20)
        Me.txtCalcium.TabIndex = 55
        Me.ToolTip1.SetToolTip(Me.txtCalcium, resources.GetString("txtCalcium.ToolTip"))
        '
        'txtDensite
        '
        Me.txtDensite.Location = New System.Drawing.Point(163, 340)
        Me.txtDensite.Maximum = New Decimal(New Integer() {1100, 0, 0, 0})
        Me.txtDensite.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtDensite.Name = "txtDensite"
        Me.txtDensite.Size = New System.Drawing.Size(55, 20)
        Me.txtDensite.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.txtDensite, "La densité est exprimée en Kg/m3 ou en g/L"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Valeurs "& _ 
        "Recommandées :"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Valeur minimum : 1020 g/L"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Valeur maximum : 1026 g/L"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Valeur optimale "& _ 
        ": 1023-1024 g/L"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Milieu naturel : 1023-1025 g/L")
        Me.txtDensite.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'txtTemp
        '
        Me.txtTemp.DecimalPlaces = 2
        Me.txtTemp.Location = New System.Drawing.Point(163, 49)
        Me.txtTemp.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.txtTemp.Name = "txtTemp"
        Me.txtTemp.Size = New System.Drawing.Size(55, 20)
        Me.txtTemp.TabIndex = 4
        '
        'txtO2
        '
        Me.txtO2.DecimalPlaces = 2
        Me.txtO2.Location = New System.Drawing.Point(163, 169)
        Me.txtO2.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.txtO2.Name = "txtO2"
        Me.txtO2.Size = New System.Drawing.Size(55, 20)
        Me.txtO2.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.txtO2, resources.GetString("txtO2.ToolTip"))
        '
        'lblDate
        '
        Me.lblDate.AutoSize = true
        Me.lblDate.Location = New System.Drawing.Point(6, 25)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(36, 13)
        Me.lblDate.TabIndex = 0
        Me.lblDate.Text = "Date :"
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(48, 21)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(200, 20)
        Me.dtpDate.TabIndex = 1
        '
        'txtNO3
        '
        Me.txtNO3.DecimalPlaces = 2
        Me.txtNO3.Location = New System.Drawing.Point(437, 169)
        Me.txtNO3.Name = "txtNO3"
        Me.txtNO3.Size = New System.Drawing.Size(55, 20)
        Me.txtNO3.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.txtNO3, resources.GetString("txtNO3.ToolTip"))
        '
        'txtFe
        '
        Me.txtFe.DecimalPlaces = 2
        Me.txtFe.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.txtFe.Location = New System.Drawing.Point(163, 236)
        Me.txtFe.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.txtFe.Name = "txtFe"
        Me.txtFe.Size = New System.Drawing.Size(55, 20)
        Me.txtFe.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.txtFe, resources.GetString("txtFe.ToolTip"))
        '
        'lblTemp
        '
        Me.lblTemp.AutoSize = true
        Me.lblTemp.Location = New System.Drawing.Point(216, 52)
        Me.lblTemp.Name = "lblTemp"
        Me.lblTemp.Size = New System.Drawing.Size(18, 13)
        Me.lblTemp.TabIndex = 5
        Me.lblTemp.Text = "°C"
        '
        'lblCommentaires
        '
        Me.lblCommentaires.AutoSize = true
        Me.lblCommentaires.Location = New System.Drawing.Point(165, 506)
        Me.lblCommentaires.Name = "lblCommentaires"
        Me.lblCommentaires.Size = New System.Drawing.Size(79, 13)
        Me.lblCommentaires.TabIndex = 1
        Me.lblCommentaires.Text = "Commentaires :"
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Image = My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.Location = New System.Drawing.Point(539, 581)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(85, 30)
        Me.btnEnregistrer.TabIndex = 3
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = true
        '
        'btnQuitter
        '
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(630, 581)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 4
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = true
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'UcCommentaires
        '
        Me.UcCommentaires.Location = New System.Drawing.Point(250, 503)
        Me.UcCommentaires.Name = "UcCommentaires"
        Me.UcCommentaires.Size = New System.Drawing.Size(444, 72)
        Me.UcCommentaires.TabIndex = 2
        '
        'FrmParametresEauDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"),System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(700, 643)
        Me.Controls.Add(Me.UcCommentaires)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblCommentaires)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = true
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "FrmParametresEauDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Paramètres de l'eau"
        Me.Controls.SetChildIndex(Me.lblCommentaires, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.btnEnregistrer, 0)
        Me.Controls.SetChildIndex(Me.UcCommentaires, 0)
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        CType(Me.txtRedox,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPotassium,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChlore,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtBore,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtIode,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtStrontium,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSalinite,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPH,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNO2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNH3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSilicate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtConductivite,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMagnesium,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtCO2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtCuivre,System.ComponentModel.ISupportInitialize).EndInit
        Me.gbxDurete.ResumeLayout(false)
        Me.gbxDurete.PerformLayout
        CType(Me.txtKH,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtGH,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPO4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAlcalin,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtCalcium,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDensite,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTemp,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtO2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNO3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFe,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
