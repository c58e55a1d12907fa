<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmParametresEauConduiteDetail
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
    'Ne la modifiez pas à l'aide de l'éditeur.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmParametresEauConduiteDetail))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblValeursCalculees = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblUnitePotassium = New System.Windows.Forms.Label()
        Me.txtPotassium = New System.Windows.Forms.NumericUpDown()
        Me.potassium = New System.Windows.Forms.CheckBox()
        Me.lblUniteChlore = New System.Windows.Forms.Label()
        Me.txtChlore = New System.Windows.Forms.NumericUpDown()
        Me.chlore = New System.Windows.Forms.CheckBox()
        Me.txtPH = New System.Windows.Forms.NumericUpDown()
        Me.lblUniteMagnesium = New System.Windows.Forms.Label()
        Me.lblUniteSilicate = New System.Windows.Forms.Label()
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
        Me.txtPO4 = New System.Windows.Forms.NumericUpDown()
        Me.Fe = New System.Windows.Forms.CheckBox()
        Me.CO2 = New System.Windows.Forms.CheckBox()
        Me.O2 = New System.Windows.Forms.CheckBox()
        Me.NO3 = New System.Windows.Forms.CheckBox()
        Me.NO2 = New System.Windows.Forms.CheckBox()
        Me.NH3 = New System.Windows.Forms.CheckBox()
        Me.PH = New System.Windows.Forms.CheckBox()
        Me.txtO2 = New System.Windows.Forms.NumericUpDown()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.txtNO3 = New System.Windows.Forms.NumericUpDown()
        Me.txtFe = New System.Windows.Forms.NumericUpDown()
        Me.lblCommentaires = New System.Windows.Forms.Label()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.UcCommentaires = New Obmetor.Common.UcRichTextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtPotassium, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChlore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNO2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSilicate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConductivite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMagnesium, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCO2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCuivre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxDurete.SuspendLayout()
        CType(Me.txtKH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPO4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtO2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNO3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.lblValeursCalculees)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 491)
        Me.Panel1.TabIndex = 0
        '
        'lblValeursCalculees
        '
        Me.lblValeursCalculees.AutoSize = True
        Me.lblValeursCalculees.Location = New System.Drawing.Point(12, 218)
        Me.lblValeursCalculees.Name = "lblValeursCalculees"
        Me.lblValeursCalculees.Size = New System.Drawing.Size(0, 13)
        Me.lblValeursCalculees.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.lblValeursCalculees, resources.GetString("lblValeursCalculees.ToolTip"))
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PrideLio.My.Resources.Resources.analyseEauRobinet
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblUnitePotassium)
        Me.GroupBox1.Controls.Add(Me.txtPotassium)
        Me.GroupBox1.Controls.Add(Me.potassium)
        Me.GroupBox1.Controls.Add(Me.lblUniteChlore)
        Me.GroupBox1.Controls.Add(Me.txtChlore)
        Me.GroupBox1.Controls.Add(Me.chlore)
        Me.GroupBox1.Controls.Add(Me.txtPH)
        Me.GroupBox1.Controls.Add(Me.lblUniteMagnesium)
        Me.GroupBox1.Controls.Add(Me.lblUniteSilicate)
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
        Me.GroupBox1.Controls.Add(Me.txtPO4)
        Me.GroupBox1.Controls.Add(Me.Fe)
        Me.GroupBox1.Controls.Add(Me.CO2)
        Me.GroupBox1.Controls.Add(Me.O2)
        Me.GroupBox1.Controls.Add(Me.NO3)
        Me.GroupBox1.Controls.Add(Me.NO2)
        Me.GroupBox1.Controls.Add(Me.NH3)
        Me.GroupBox1.Controls.Add(Me.PH)
        Me.GroupBox1.Controls.Add(Me.txtO2)
        Me.GroupBox1.Controls.Add(Me.lblDate)
        Me.GroupBox1.Controls.Add(Me.dtpDate)
        Me.GroupBox1.Controls.Add(Me.txtNO3)
        Me.GroupBox1.Controls.Add(Me.txtFe)
        Me.GroupBox1.Location = New System.Drawing.Point(159, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(535, 354)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Paramètres de l'eau"
        '
        'lblUnitePotassium
        '
        Me.lblUnitePotassium.AutoSize = True
        Me.lblUnitePotassium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUnitePotassium.Location = New System.Drawing.Point(493, 323)
        Me.lblUnitePotassium.Name = "lblUnitePotassium"
        Me.lblUnitePotassium.Size = New System.Drawing.Size(32, 13)
        Me.lblUnitePotassium.TabIndex = 68
        Me.lblUnitePotassium.Text = "mg/L"
        '
        'txtPotassium
        '
        Me.txtPotassium.Location = New System.Drawing.Point(439, 319)
        Me.txtPotassium.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.txtPotassium.Name = "txtPotassium"
        Me.txtPotassium.Size = New System.Drawing.Size(55, 20)
        Me.txtPotassium.TabIndex = 67
        '
        'potassium
        '
        Me.potassium.AutoSize = True
        Me.potassium.Checked = True
        Me.potassium.CheckState = System.Windows.Forms.CheckState.Checked
        Me.potassium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.potassium.Location = New System.Drawing.Point(293, 320)
        Me.potassium.Name = "potassium"
        Me.potassium.Size = New System.Drawing.Size(90, 17)
        Me.potassium.TabIndex = 66
        Me.potassium.Text = "K (Potassium)"
        Me.potassium.UseVisualStyleBackColor = True
        '
        'lblUniteChlore
        '
        Me.lblUniteChlore.AutoSize = True
        Me.lblUniteChlore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUniteChlore.Location = New System.Drawing.Point(218, 283)
        Me.lblUniteChlore.Name = "lblUniteChlore"
        Me.lblUniteChlore.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteChlore.TabIndex = 41
        Me.lblUniteChlore.Text = "mg/L"
        '
        'txtChlore
        '
        Me.txtChlore.DecimalPlaces = 2
        Me.txtChlore.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtChlore.Location = New System.Drawing.Point(163, 280)
        Me.txtChlore.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtChlore.Name = "txtChlore"
        Me.txtChlore.Size = New System.Drawing.Size(55, 20)
        Me.txtChlore.TabIndex = 40
        '
        'chlore
        '
        Me.chlore.AutoSize = True
        Me.chlore.Checked = True
        Me.chlore.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chlore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chlore.Location = New System.Drawing.Point(15, 281)
        Me.chlore.Name = "chlore"
        Me.chlore.Size = New System.Drawing.Size(80, 17)
        Me.chlore.TabIndex = 39
        Me.chlore.Text = "Cl2 (Chlore)"
        Me.chlore.UseVisualStyleBackColor = True
        '
        'txtPH
        '
        Me.txtPH.DecimalPlaces = 2
        Me.txtPH.Location = New System.Drawing.Point(439, 63)
        Me.txtPH.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.txtPH.Name = "txtPH"
        Me.txtPH.Size = New System.Drawing.Size(55, 20)
        Me.txtPH.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txtPH, resources.GetString("txtPH.ToolTip"))
        '
        'lblUniteMagnesium
        '
        Me.lblUniteMagnesium.AutoSize = True
        Me.lblUniteMagnesium.Location = New System.Drawing.Point(218, 323)
        Me.lblUniteMagnesium.Name = "lblUniteMagnesium"
        Me.lblUniteMagnesium.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteMagnesium.TabIndex = 53
        Me.lblUniteMagnesium.Text = "mg/L"
        '
        'lblUniteSilicate
        '
        Me.lblUniteSilicate.AutoSize = True
        Me.lblUniteSilicate.Location = New System.Drawing.Point(494, 287)
        Me.lblUniteSilicate.Name = "lblUniteSilicate"
        Me.lblUniteSilicate.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteSilicate.TabIndex = 38
        Me.lblUniteSilicate.Text = "mg/L"
        '
        'lblUniteConductivite
        '
        Me.lblUniteConductivite.AutoSize = True
        Me.lblUniteConductivite.Location = New System.Drawing.Point(494, 254)
        Me.lblUniteConductivite.Name = "lblUniteConductivite"
        Me.lblUniteConductivite.Size = New System.Drawing.Size(13, 13)
        Me.lblUniteConductivite.TabIndex = 32
        Me.lblUniteConductivite.Text = "_"
        '
        'txtNO2
        '
        Me.txtNO2.DecimalPlaces = 2
        Me.txtNO2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.txtNO2.Location = New System.Drawing.Point(439, 144)
        Me.txtNO2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtNO2.Name = "txtNO2"
        Me.txtNO2.Size = New System.Drawing.Size(55, 20)
        Me.txtNO2.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.txtNO2, "Valeur maximale recommandée : 0,1 mg/l de nitrite en eau douce" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Valeurs Recommandées en eau de me" & _
        "r:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Valeur maximum : 0,01 mg/L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Valeur optimale : 0 mg/L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Milieu naturel : 0,002 mg/L")
        '
        'txtNH3
        '
        Me.txtNH3.DecimalPlaces = 2
        Me.txtNH3.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.txtNH3.Location = New System.Drawing.Point(439, 105)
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
        Me.txtSilicate.Location = New System.Drawing.Point(439, 285)
        Me.txtSilicate.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSilicate.Name = "txtSilicate"
        Me.txtSilicate.Size = New System.Drawing.Size(55, 20)
        Me.txtSilicate.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.txtSilicate, resources.GetString("txtSilicate.ToolTip"))
        '
        'silicate
        '
        Me.silicate.AutoSize = True
        Me.silicate.Checked = True
        Me.silicate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.silicate.Location = New System.Drawing.Point(292, 286)
        Me.silicate.Name = "silicate"
        Me.silicate.Size = New System.Drawing.Size(92, 17)
        Me.silicate.TabIndex = 36
        Me.silicate.Text = "SiO2 (Silicate)"
        Me.silicate.UseVisualStyleBackColor = True
        '
        'lblUnitePO4
        '
        Me.lblUnitePO4.AutoSize = True
        Me.lblUnitePO4.Location = New System.Drawing.Point(494, 218)
        Me.lblUnitePO4.Name = "lblUnitePO4"
        Me.lblUnitePO4.Size = New System.Drawing.Size(32, 13)
        Me.lblUnitePO4.TabIndex = 26
        Me.lblUnitePO4.Text = "mg/L"
        '
        'txtConductivite
        '
        Me.txtConductivite.DecimalPlaces = 2
        Me.txtConductivite.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtConductivite.Location = New System.Drawing.Point(439, 250)
        Me.txtConductivite.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.txtConductivite.Name = "txtConductivite"
        Me.txtConductivite.Size = New System.Drawing.Size(55, 20)
        Me.txtConductivite.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.txtConductivite, "de 10 à 2000 µS/cm en eau douce" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de 20 à 80 mS/cm en eau de mer (valeur optimale 50mS/cm à 25°C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txtMagnesium
        '
        Me.txtMagnesium.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtMagnesium.Location = New System.Drawing.Point(163, 319)
        Me.txtMagnesium.Maximum = New Decimal(New Integer() {1600, 0, 0, 0})
        Me.txtMagnesium.Name = "txtMagnesium"
        Me.txtMagnesium.Size = New System.Drawing.Size(55, 20)
        Me.txtMagnesium.TabIndex = 52
        Me.ToolTip1.SetToolTip(Me.txtMagnesium, resources.GetString("txtMagnesium.ToolTip"))
        '
        'conductivite
        '
        Me.conductivite.AutoSize = True
        Me.conductivite.Checked = True
        Me.conductivite.CheckState = System.Windows.Forms.CheckState.Checked
        Me.conductivite.Location = New System.Drawing.Point(293, 251)
        Me.conductivite.Name = "conductivite"
        Me.conductivite.Size = New System.Drawing.Size(85, 17)
        Me.conductivite.TabIndex = 30
        Me.conductivite.Text = "Conductivité"
        Me.conductivite.UseVisualStyleBackColor = True
        '
        'magnesium
        '
        Me.magnesium.AutoSize = True
        Me.magnesium.Checked = True
        Me.magnesium.CheckState = System.Windows.Forms.CheckState.Checked
        Me.magnesium.Location = New System.Drawing.Point(15, 320)
        Me.magnesium.Name = "magnesium"
        Me.magnesium.Size = New System.Drawing.Size(104, 17)
        Me.magnesium.TabIndex = 51
        Me.magnesium.Text = "Mg (Magnésium)"
        Me.magnesium.UseVisualStyleBackColor = True
        '
        'lblUniteCuivre
        '
        Me.lblUniteCuivre.AutoSize = True
        Me.lblUniteCuivre.Location = New System.Drawing.Point(218, 249)
        Me.lblUniteCuivre.Name = "lblUniteCuivre"
        Me.lblUniteCuivre.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteCuivre.TabIndex = 35
        Me.lblUniteCuivre.Text = "mg/L"
        '
        'lblUniteFe
        '
        Me.lblUniteFe.AutoSize = True
        Me.lblUniteFe.Location = New System.Drawing.Point(218, 214)
        Me.lblUniteFe.Name = "lblUniteFe"
        Me.lblUniteFe.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteFe.TabIndex = 29
        Me.lblUniteFe.Text = "mg/L"
        '
        'lblUniteCO2
        '
        Me.lblUniteCO2.AutoSize = True
        Me.lblUniteCO2.Location = New System.Drawing.Point(218, 179)
        Me.lblUniteCO2.Name = "lblUniteCO2"
        Me.lblUniteCO2.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteCO2.TabIndex = 23
        Me.lblUniteCO2.Text = "mg/L"
        '
        'lblUniteO2
        '
        Me.lblUniteO2.AutoSize = True
        Me.lblUniteO2.Location = New System.Drawing.Point(218, 147)
        Me.lblUniteO2.Name = "lblUniteO2"
        Me.lblUniteO2.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteO2.TabIndex = 17
        Me.lblUniteO2.Text = "mg/L"
        '
        'lblUniteNO3
        '
        Me.lblUniteNO3.AutoSize = True
        Me.lblUniteNO3.Location = New System.Drawing.Point(494, 186)
        Me.lblUniteNO3.Name = "lblUniteNO3"
        Me.lblUniteNO3.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteNO3.TabIndex = 20
        Me.lblUniteNO3.Text = "mg/L"
        '
        'txtCO2
        '
        Me.txtCO2.DecimalPlaces = 2
        Me.txtCO2.Location = New System.Drawing.Point(163, 176)
        Me.txtCO2.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtCO2.Name = "txtCO2"
        Me.txtCO2.Size = New System.Drawing.Size(55, 20)
        Me.txtCO2.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.txtCO2, "Le taux de CO2 optimal en aquarium d’eau douce est de 20-25 mg/L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Valeurs Recommandées en eau de mer :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Valeur minimum : 0,06 mg" & _
        "/L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Valeur maximum : 4,5 mg/L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Valeur optimale : 1,7 mg/L")
        '
        'lblUniteNO2
        '
        Me.lblUniteNO2.AutoSize = True
        Me.lblUniteNO2.Location = New System.Drawing.Point(494, 147)
        Me.lblUniteNO2.Name = "lblUniteNO2"
        Me.lblUniteNO2.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteNO2.TabIndex = 14
        Me.lblUniteNO2.Text = "mg/L"
        '
        'lblUniteNH3
        '
        Me.lblUniteNH3.AutoSize = True
        Me.lblUniteNH3.Location = New System.Drawing.Point(494, 108)
        Me.lblUniteNH3.Name = "lblUniteNH3"
        Me.lblUniteNH3.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteNH3.TabIndex = 11
        Me.lblUniteNH3.Text = "mg/L"
        '
        'txtCuivre
        '
        Me.txtCuivre.DecimalPlaces = 2
        Me.txtCuivre.Increment = New Decimal(New Integer() {10, 0, 0, 131072})
        Me.txtCuivre.Location = New System.Drawing.Point(163, 246)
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
        Me.gbxDurete.Location = New System.Drawing.Point(9, 50)
        Me.gbxDurete.Name = "gbxDurete"
        Me.gbxDurete.Size = New System.Drawing.Size(267, 88)
        Me.gbxDurete.TabIndex = 8
        Me.gbxDurete.TabStop = False
        Me.gbxDurete.Text = "Dureté"
        '
        'cbxUnitKH
        '
        Me.cbxUnitKH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUnitKH.FormattingEnabled = True
        Me.cbxUnitKH.Location = New System.Drawing.Point(212, 54)
        Me.cbxUnitKH.Name = "cbxUnitKH"
        Me.cbxUnitKH.Size = New System.Drawing.Size(50, 21)
        Me.cbxUnitKH.TabIndex = 5
        '
        'cbxUnitGH
        '
        Me.cbxUnitGH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxUnitGH.FormattingEnabled = True
        Me.cbxUnitGH.Location = New System.Drawing.Point(212, 17)
        Me.cbxUnitGH.Name = "cbxUnitGH"
        Me.cbxUnitGH.Size = New System.Drawing.Size(50, 21)
        Me.cbxUnitGH.TabIndex = 2
        '
        'GH
        '
        Me.GH.AutoSize = True
        Me.GH.Checked = True
        Me.GH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GH.Location = New System.Drawing.Point(6, 19)
        Me.GH.Name = "GH"
        Me.GH.Size = New System.Drawing.Size(120, 17)
        Me.GH.TabIndex = 0
        Me.GH.Text = "GH (Dureté globale)"
        Me.GH.UseVisualStyleBackColor = True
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
        Me.ToolTip1.SetToolTip(Me.txtGH, "Pour les aquariums d'eau douce, la dureté totale doit être comprise entre 5 et 20" & _
        "°dGH et pour les bassins de jardins au moins entre 8 et 10°dGH")
        '
        'KH
        '
        Me.KH.AutoSize = True
        Me.KH.Checked = True
        Me.KH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.KH.Location = New System.Drawing.Point(6, 56)
        Me.KH.Name = "KH"
        Me.KH.Size = New System.Drawing.Size(139, 17)
        Me.KH.TabIndex = 3
        Me.KH.Text = "KH (Dureté carbonatée)"
        Me.KH.UseVisualStyleBackColor = True
        '
        'cuivre
        '
        Me.cuivre.AutoSize = True
        Me.cuivre.Checked = True
        Me.cuivre.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cuivre.Location = New System.Drawing.Point(15, 247)
        Me.cuivre.Name = "cuivre"
        Me.cuivre.Size = New System.Drawing.Size(78, 17)
        Me.cuivre.TabIndex = 33
        Me.cuivre.Text = "Cu (Cuivre)"
        Me.cuivre.UseVisualStyleBackColor = True
        '
        'PO4
        '
        Me.PO4.AutoSize = True
        Me.PO4.Checked = True
        Me.PO4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PO4.Location = New System.Drawing.Point(293, 216)
        Me.PO4.Name = "PO4"
        Me.PO4.Size = New System.Drawing.Size(107, 17)
        Me.PO4.TabIndex = 24
        Me.PO4.Text = "PO4 (Phosphate)"
        Me.PO4.UseVisualStyleBackColor = True
        '
        'chkToutCocher
        '
        Me.chkToutCocher.AutoSize = True
        Me.chkToutCocher.Checked = True
        Me.chkToutCocher.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkToutCocher.Location = New System.Drawing.Point(254, 22)
        Me.chkToutCocher.Name = "chkToutCocher"
        Me.chkToutCocher.Size = New System.Drawing.Size(84, 17)
        Me.chkToutCocher.TabIndex = 2
        Me.chkToutCocher.Text = "Tout cocher"
        Me.chkToutCocher.UseVisualStyleBackColor = True
        '
        'txtPO4
        '
        Me.txtPO4.DecimalPlaces = 2
        Me.txtPO4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtPO4.Location = New System.Drawing.Point(439, 215)
        Me.txtPO4.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtPO4.Name = "txtPO4"
        Me.txtPO4.Size = New System.Drawing.Size(55, 20)
        Me.txtPO4.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.txtPO4, resources.GetString("txtPO4.ToolTip"))
        '
        'Fe
        '
        Me.Fe.AutoSize = True
        Me.Fe.Checked = True
        Me.Fe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Fe.Location = New System.Drawing.Point(15, 212)
        Me.Fe.Name = "Fe"
        Me.Fe.Size = New System.Drawing.Size(62, 17)
        Me.Fe.TabIndex = 27
        Me.Fe.Text = "Fe (Fer)"
        Me.Fe.UseVisualStyleBackColor = True
        '
        'CO2
        '
        Me.CO2.AutoSize = True
        Me.CO2.Checked = True
        Me.CO2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CO2.Location = New System.Drawing.Point(15, 177)
        Me.CO2.Name = "CO2"
        Me.CO2.Size = New System.Drawing.Size(151, 17)
        Me.CO2.TabIndex = 21
        Me.CO2.Text = "CO2 (Dioxyde de carbone)"
        Me.CO2.UseVisualStyleBackColor = True
        '
        'O2
        '
        Me.O2.AutoSize = True
        Me.O2.Checked = True
        Me.O2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.O2.Location = New System.Drawing.Point(15, 145)
        Me.O2.Name = "O2"
        Me.O2.Size = New System.Drawing.Size(91, 17)
        Me.O2.TabIndex = 15
        Me.O2.Text = "O2 (Oxygène)"
        Me.O2.UseVisualStyleBackColor = True
        '
        'NO3
        '
        Me.NO3.AutoSize = True
        Me.NO3.Checked = True
        Me.NO3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NO3.Location = New System.Drawing.Point(293, 184)
        Me.NO3.Name = "NO3"
        Me.NO3.Size = New System.Drawing.Size(88, 17)
        Me.NO3.TabIndex = 18
        Me.NO3.Text = "NO3 (Nitrate)"
        Me.NO3.UseVisualStyleBackColor = True
        '
        'NO2
        '
        Me.NO2.AutoSize = True
        Me.NO2.Checked = True
        Me.NO2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NO2.Location = New System.Drawing.Point(293, 145)
        Me.NO2.Name = "NO2"
        Me.NO2.Size = New System.Drawing.Size(87, 17)
        Me.NO2.TabIndex = 12
        Me.NO2.Text = "NO2- (Nitrite)"
        Me.NO2.UseVisualStyleBackColor = True
        '
        'NH3
        '
        Me.NH3.AutoSize = True
        Me.NH3.Checked = True
        Me.NH3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NH3.Location = New System.Drawing.Point(293, 101)
        Me.NH3.Name = "NH3"
        Me.NH3.Size = New System.Drawing.Size(149, 30)
        Me.NH3.TabIndex = 9
        Me.NH3.Text = "NH4+/NH3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ammonium/Ammoniaque)"
        Me.NH3.UseVisualStyleBackColor = True
        '
        'PH
        '
        Me.PH.AutoSize = True
        Me.PH.Checked = True
        Me.PH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PH.Location = New System.Drawing.Point(293, 64)
        Me.PH.Name = "PH"
        Me.PH.Size = New System.Drawing.Size(143, 17)
        Me.PH.TabIndex = 6
        Me.PH.Text = "pH (Potentiel hydrogène)"
        Me.PH.UseVisualStyleBackColor = True
        '
        'txtO2
        '
        Me.txtO2.DecimalPlaces = 2
        Me.txtO2.Location = New System.Drawing.Point(163, 144)
        Me.txtO2.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.txtO2.Name = "txtO2"
        Me.txtO2.Size = New System.Drawing.Size(55, 20)
        Me.txtO2.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.txtO2, resources.GetString("txtO2.ToolTip"))
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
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
        Me.txtNO3.Location = New System.Drawing.Point(439, 183)
        Me.txtNO3.Name = "txtNO3"
        Me.txtNO3.Size = New System.Drawing.Size(55, 20)
        Me.txtNO3.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.txtNO3, resources.GetString("txtNO3.ToolTip"))
        '
        'txtFe
        '
        Me.txtFe.DecimalPlaces = 2
        Me.txtFe.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.txtFe.Location = New System.Drawing.Point(163, 211)
        Me.txtFe.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.txtFe.Name = "txtFe"
        Me.txtFe.Size = New System.Drawing.Size(55, 20)
        Me.txtFe.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.txtFe, resources.GetString("txtFe.ToolTip"))
        '
        'lblCommentaires
        '
        Me.lblCommentaires.AutoSize = True
        Me.lblCommentaires.Location = New System.Drawing.Point(165, 375)
        Me.lblCommentaires.Name = "lblCommentaires"
        Me.lblCommentaires.Size = New System.Drawing.Size(79, 13)
        Me.lblCommentaires.TabIndex = 1
        Me.lblCommentaires.Text = "Commentaires :"
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Image = Global.PrideLio.My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.Location = New System.Drawing.Point(539, 450)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(85, 30)
        Me.btnEnregistrer.TabIndex = 3
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = Global.PrideLio.My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(630, 450)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 4
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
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
        Me.UcCommentaires.Location = New System.Drawing.Point(250, 372)
        Me.UcCommentaires.Name = "UcCommentaires"
        Me.UcCommentaires.Size = New System.Drawing.Size(444, 72)
        Me.UcCommentaires.TabIndex = 2
        '
        'FrmParametresEauConduiteDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(700, 515)
        Me.Controls.Add(Me.UcCommentaires)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblCommentaires)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmParametresEauConduiteDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Paramètres de l'eau de conduite"
        Me.Controls.SetChildIndex(Me.lblCommentaires, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.btnEnregistrer, 0)
        Me.Controls.SetChildIndex(Me.UcCommentaires, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtPotassium, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChlore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNO2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNH3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSilicate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConductivite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMagnesium, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCO2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCuivre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxDurete.ResumeLayout(False)
        Me.gbxDurete.PerformLayout()
        CType(Me.txtKH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPO4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtO2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNO3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblCommentaires As System.Windows.Forms.Label
    Friend WithEvents txtPH As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtGH As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtKH As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtCO2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtNO3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtNO2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtPO4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtNH3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtFe As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnEnregistrer As System.Windows.Forms.Button
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents txtO2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblValeursCalculees As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PO4 As System.Windows.Forms.CheckBox
    Friend WithEvents Fe As System.Windows.Forms.CheckBox
    Friend WithEvents CO2 As System.Windows.Forms.CheckBox
    Friend WithEvents O2 As System.Windows.Forms.CheckBox
    Friend WithEvents NO3 As System.Windows.Forms.CheckBox
    Friend WithEvents NO2 As System.Windows.Forms.CheckBox
    Friend WithEvents NH3 As System.Windows.Forms.CheckBox
    Friend WithEvents KH As System.Windows.Forms.CheckBox
    Friend WithEvents GH As System.Windows.Forms.CheckBox
    Friend WithEvents PH As System.Windows.Forms.CheckBox
    Friend WithEvents chkToutCocher As System.Windows.Forms.CheckBox
    Friend WithEvents txtConductivite As System.Windows.Forms.NumericUpDown
    Friend WithEvents conductivite As System.Windows.Forms.CheckBox
    Friend WithEvents txtCuivre As System.Windows.Forms.NumericUpDown
    Friend WithEvents cuivre As System.Windows.Forms.CheckBox
    Friend WithEvents txtSilicate As System.Windows.Forms.NumericUpDown
    Friend WithEvents silicate As System.Windows.Forms.CheckBox
    Friend WithEvents txtMagnesium As System.Windows.Forms.NumericUpDown
    Friend WithEvents magnesium As System.Windows.Forms.CheckBox
    Friend WithEvents lblUniteCuivre As System.Windows.Forms.Label
    Friend WithEvents lblUniteFe As System.Windows.Forms.Label
    Friend WithEvents lblUniteCO2 As System.Windows.Forms.Label
    Friend WithEvents lblUniteO2 As System.Windows.Forms.Label
    Friend WithEvents lblUniteNO3 As System.Windows.Forms.Label
    Friend WithEvents lblUniteNO2 As System.Windows.Forms.Label
    Friend WithEvents lblUniteNH3 As System.Windows.Forms.Label
    Friend WithEvents gbxDurete As System.Windows.Forms.GroupBox
    Friend WithEvents lblUnitePO4 As System.Windows.Forms.Label
    Friend WithEvents lblUniteConductivite As System.Windows.Forms.Label
    Friend WithEvents lblUniteMagnesium As System.Windows.Forms.Label
    Friend WithEvents lblUniteSilicate As System.Windows.Forms.Label
    Friend WithEvents cbxUnitKH As System.Windows.Forms.ComboBox
    Friend WithEvents cbxUnitGH As System.Windows.Forms.ComboBox
    Friend WithEvents UcCommentaires As Obmetor.Common.UcRichTextBox
    Friend WithEvents txtChlore As System.Windows.Forms.NumericUpDown
    Friend WithEvents chlore As System.Windows.Forms.CheckBox
    Friend WithEvents lblUniteChlore As System.Windows.Forms.Label
    Friend WithEvents lblUnitePotassium As System.Windows.Forms.Label
    Friend WithEvents txtPotassium As System.Windows.Forms.NumericUpDown
    Friend WithEvents potassium As System.Windows.Forms.CheckBox
End Class
