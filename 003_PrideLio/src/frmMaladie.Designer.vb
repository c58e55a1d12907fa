Imports PrideLio.Presentation

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMaladie
    Inherits FormBase

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaladie))
        Me.PanelGauche = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnReinitialiser = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnRechercherMaladie = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.PanelHaut = New System.Windows.Forms.Panel()
        Me.gbxSymptome = New System.Windows.Forms.GroupBox()
        Me.gbxComportement = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.gbxDivers = New System.Windows.Forms.GroupBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.gbxTete = New System.Windows.Forms.GroupBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.gbxOeil = New System.Windows.Forms.GroupBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.gbxTaches = New System.Windows.Forms.GroupBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.gbxPoints = New System.Windows.Forms.GroupBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.gbxVers = New System.Windows.Forms.GroupBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.gbxNageoires = New System.Windows.Forms.GroupBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PanelDetailMaladie = New System.Windows.Forms.Panel()
        Me.richText = New System.Windows.Forms.RichTextBox()
        Me.PanelDgvMaladies = New System.Windows.Forms.Panel()
        Me.dgvMaladie = New System.Windows.Forms.DataGridView()
        Me.colNom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFiabilite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnDetails = New System.Windows.Forms.Button()
        Me.PanelGauche.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHaut.SuspendLayout()
        Me.gbxSymptome.SuspendLayout()
        Me.gbxComportement.SuspendLayout()
        Me.gbxDivers.SuspendLayout()
        Me.gbxTete.SuspendLayout()
        Me.gbxOeil.SuspendLayout()
        Me.gbxTaches.SuspendLayout()
        Me.gbxPoints.SuspendLayout()
        Me.gbxVers.SuspendLayout()
        Me.gbxNageoires.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.PanelDetailMaladie.SuspendLayout()
        Me.PanelDgvMaladies.SuspendLayout()
        CType(Me.dgvMaladie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelGauche
        '
        Me.PanelGauche.BackColor = System.Drawing.Color.CornflowerBlue
        Me.PanelGauche.Controls.Add(Me.Label1)
        Me.PanelGauche.Controls.Add(Me.btnReinitialiser)
        Me.PanelGauche.Controls.Add(Me.PictureBox1)
        Me.PanelGauche.Controls.Add(Me.btnRechercherMaladie)
        Me.PanelGauche.Controls.Add(Me.btnQuitter)
        Me.PanelGauche.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelGauche.Location = New System.Drawing.Point(0, 0)
        Me.PanelGauche.Name = "PanelGauche"
        Me.PanelGauche.Size = New System.Drawing.Size(153, 594)
        Me.PanelGauche.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 344)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 240)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'btnReinitialiser
        '
        Me.btnReinitialiser.Image = Global.PrideLio.My.Resources.Resources.Refresh
        Me.btnReinitialiser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReinitialiser.Location = New System.Drawing.Point(53, 186)
        Me.btnReinitialiser.Name = "btnReinitialiser"
        Me.btnReinitialiser.Size = New System.Drawing.Size(88, 30)
        Me.btnReinitialiser.TabIndex = 47
        Me.btnReinitialiser.Text = "&Ré&initialiser"
        Me.btnReinitialiser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReinitialiser.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PrideLio.My.Resources.Resources.Medic
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'btnRechercherMaladie
        '
        Me.btnRechercherMaladie.Image = Global.PrideLio.My.Resources.Resources.rechercher_loupe
        Me.btnRechercherMaladie.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRechercherMaladie.Location = New System.Drawing.Point(53, 153)
        Me.btnRechercherMaladie.Name = "btnRechercherMaladie"
        Me.btnRechercherMaladie.Size = New System.Drawing.Size(88, 30)
        Me.btnRechercherMaladie.TabIndex = 38
        Me.btnRechercherMaladie.Text = "&Rechercher"
        Me.btnRechercherMaladie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRechercherMaladie.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = Global.PrideLio.My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(53, 272)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(88, 30)
        Me.btnQuitter.TabIndex = 1
        Me.btnQuitter.Text = "&Quitter     "
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'PanelHaut
        '
        Me.PanelHaut.Controls.Add(Me.gbxSymptome)
        Me.PanelHaut.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHaut.Location = New System.Drawing.Point(153, 0)
        Me.PanelHaut.Name = "PanelHaut"
        Me.PanelHaut.Size = New System.Drawing.Size(966, 315)
        Me.PanelHaut.TabIndex = 80
        '
        'gbxSymptome
        '
        Me.gbxSymptome.Controls.Add(Me.gbxComportement)
        Me.gbxSymptome.Controls.Add(Me.gbxDivers)
        Me.gbxSymptome.Controls.Add(Me.gbxTete)
        Me.gbxSymptome.Controls.Add(Me.gbxOeil)
        Me.gbxSymptome.Controls.Add(Me.gbxTaches)
        Me.gbxSymptome.Controls.Add(Me.gbxPoints)
        Me.gbxSymptome.Controls.Add(Me.gbxVers)
        Me.gbxSymptome.Controls.Add(Me.gbxNageoires)
        Me.gbxSymptome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxSymptome.Location = New System.Drawing.Point(0, 0)
        Me.gbxSymptome.Name = "gbxSymptome"
        Me.gbxSymptome.Size = New System.Drawing.Size(966, 315)
        Me.gbxSymptome.TabIndex = 0
        Me.gbxSymptome.TabStop = False
        Me.gbxSymptome.Text = "Symptômes"
        '
        'gbxComportement
        '
        Me.gbxComportement.Controls.Add(Me.CheckBox1)
        Me.gbxComportement.Controls.Add(Me.CheckBox15)
        Me.gbxComportement.Controls.Add(Me.CheckBox24)
        Me.gbxComportement.Controls.Add(Me.CheckBox14)
        Me.gbxComportement.Controls.Add(Me.CheckBox2)
        Me.gbxComportement.Controls.Add(Me.CheckBox27)
        Me.gbxComportement.Location = New System.Drawing.Point(12, 19)
        Me.gbxComportement.Name = "gbxComportement"
        Me.gbxComportement.Size = New System.Drawing.Size(229, 158)
        Me.gbxComportement.TabIndex = 46
        Me.gbxComportement.TabStop = False
        Me.gbxComportement.Text = "Comportement"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(17, 19)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(108, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Le poisson s'isole"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(17, 42)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(118, 17)
        Me.CheckBox15.TabIndex = 15
        Me.CheckBox15.Text = "Le poisson se frotte"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(17, 65)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(169, 17)
        Me.CheckBox24.TabIndex = 25
        Me.CheckBox24.Text = "Le poisson saute hors de l'eau"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(17, 134)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox14.TabIndex = 14
        Me.CheckBox14.Text = "Troubles respiratoires"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(17, 111)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox2.TabIndex = 24
        Me.CheckBox2.Text = "Troubles de la nage"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(17, 88)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(201, 17)
        Me.CheckBox27.TabIndex = 28
        Me.CheckBox27.Text = "Le poisson happe de l'air à la surface"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'gbxDivers
        '
        Me.gbxDivers.Controls.Add(Me.CheckBox31)
        Me.gbxDivers.Controls.Add(Me.CheckBox30)
        Me.gbxDivers.Controls.Add(Me.CheckBox18)
        Me.gbxDivers.Controls.Add(Me.CheckBox5)
        Me.gbxDivers.Controls.Add(Me.CheckBox6)
        Me.gbxDivers.Controls.Add(Me.CheckBox28)
        Me.gbxDivers.Controls.Add(Me.CheckBox7)
        Me.gbxDivers.Controls.Add(Me.CheckBox17)
        Me.gbxDivers.Controls.Add(Me.CheckBox23)
        Me.gbxDivers.Controls.Add(Me.CheckBox29)
        Me.gbxDivers.Controls.Add(Me.CheckBox25)
        Me.gbxDivers.Location = New System.Drawing.Point(738, 19)
        Me.gbxDivers.Name = "gbxDivers"
        Me.gbxDivers.Size = New System.Drawing.Size(219, 285)
        Me.gbxDivers.TabIndex = 45
        Me.gbxDivers.TabStop = False
        Me.gbxDivers.Text = "Divers"
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(16, 249)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(57, 17)
        Me.CheckBox31.TabIndex = 32
        Me.CheckBox31.Text = "Kystes"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(16, 226)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(115, 17)
        Me.CheckBox30.TabIndex = 31
        Me.CheckBox30.Text = "Excréments blancs"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(16, 19)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(109, 17)
        Me.CheckBox18.TabIndex = 18
        Me.CheckBox18.Text = "Ecailles hérissées"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(16, 42)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox5.TabIndex = 5
        Me.CheckBox5.Text = "Perte de couleur, assombrissement"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(16, 65)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(94, 17)
        Me.CheckBox6.TabIndex = 6
        Me.CheckBox6.Text = "Perte d'appétit"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(16, 88)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox28.TabIndex = 29
        Me.CheckBox28.Text = "Gonflement"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(16, 157)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(145, 17)
        Me.CheckBox7.TabIndex = 7
        Me.CheckBox7.Text = "Ulcères, cratères, bosses"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(16, 203)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox17.TabIndex = 17
        Me.CheckBox17.Text = "Sécrétion de mucus"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(16, 180)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(137, 17)
        Me.CheckBox23.TabIndex = 23
        Me.CheckBox23.Text = "Rougeurs, saignements"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(16, 134)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox29.TabIndex = 30
        Me.CheckBox29.Text = "Ventre creux"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(16, 111)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox25.TabIndex = 26
        Me.CheckBox25.Text = "Amaigrissement"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'gbxTete
        '
        Me.gbxTete.Controls.Add(Me.CheckBox12)
        Me.gbxTete.Controls.Add(Me.CheckBox11)
        Me.gbxTete.Controls.Add(Me.CheckBox26)
        Me.gbxTete.Location = New System.Drawing.Point(247, 138)
        Me.gbxTete.Name = "gbxTete"
        Me.gbxTete.Size = New System.Drawing.Size(268, 94)
        Me.gbxTete.TabIndex = 43
        Me.gbxTete.TabStop = False
        Me.gbxTete.Text = "Tête"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(18, 19)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(235, 17)
        Me.CheckBox12.TabIndex = 12
        Me.CheckBox12.Text = "Revêtement cotonneux autour de la bouche"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(18, 42)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox11.TabIndex = 11
        Me.CheckBox11.Text = "Erosion de la bouche"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(18, 65)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(136, 17)
        Me.CheckBox26.TabIndex = 27
        Me.CheckBox26.Text = "Petits trous dans la tête"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'gbxOeil
        '
        Me.gbxOeil.Controls.Add(Me.CheckBox3)
        Me.gbxOeil.Controls.Add(Me.CheckBox4)
        Me.gbxOeil.Location = New System.Drawing.Point(521, 138)
        Me.gbxOeil.Name = "gbxOeil"
        Me.gbxOeil.Size = New System.Drawing.Size(214, 94)
        Me.gbxOeil.TabIndex = 44
        Me.gbxOeil.TabStop = False
        Me.gbxOeil.Text = "Oeil"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(16, 19)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(118, 17)
        Me.CheckBox3.TabIndex = 3
        Me.CheckBox3.Text = "Gonflement de l'oeil"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(16, 42)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(195, 17)
        Me.CheckBox4.TabIndex = 4
        Me.CheckBox4.Text = "Oeil saillant et à l'extérieur de l'orbite"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'gbxTaches
        '
        Me.gbxTaches.Controls.Add(Me.CheckBox8)
        Me.gbxTaches.Controls.Add(Me.CheckBox9)
        Me.gbxTaches.Controls.Add(Me.CheckBox10)
        Me.gbxTaches.Controls.Add(Me.CheckBox21)
        Me.gbxTaches.Location = New System.Drawing.Point(13, 183)
        Me.gbxTaches.Name = "gbxTaches"
        Me.gbxTaches.Size = New System.Drawing.Size(228, 121)
        Me.gbxTaches.TabIndex = 42
        Me.gbxTaches.TabStop = False
        Me.gbxTaches.Text = "Taches"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(16, 19)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(138, 17)
        Me.CheckBox8.TabIndex = 8
        Me.CheckBox8.Text = "Taches grises blanches"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(16, 42)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(153, 17)
        Me.CheckBox9.TabIndex = 9
        Me.CheckBox9.Text = "Boule blanche cotonneuse"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(16, 65)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(137, 17)
        Me.CheckBox10.TabIndex = 10
        Me.CheckBox10.Text = "Revêtement cotonneux"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(16, 88)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(192, 17)
        Me.CheckBox21.TabIndex = 21
        Me.CheckBox21.Text = "Voile terne blanchâtre voire grisâtre"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'gbxPoints
        '
        Me.gbxPoints.Controls.Add(Me.CheckBox16)
        Me.gbxPoints.Controls.Add(Me.CheckBox19)
        Me.gbxPoints.Controls.Add(Me.CheckBox20)
        Me.gbxPoints.Controls.Add(Me.CheckBox34)
        Me.gbxPoints.Location = New System.Drawing.Point(247, 19)
        Me.gbxPoints.Name = "gbxPoints"
        Me.gbxPoints.Size = New System.Drawing.Size(150, 113)
        Me.gbxPoints.TabIndex = 41
        Me.gbxPoints.TabStop = False
        Me.gbxPoints.Text = "Points sur le corps"
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(16, 19)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox16.TabIndex = 16
        Me.CheckBox16.Text = "Points blancs"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(16, 65)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox19.TabIndex = 19
        Me.CheckBox19.Text = "Points noirs"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(16, 88)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox20.TabIndex = 20
        Me.CheckBox20.Text = "Bulles blanches"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(16, 42)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox34.TabIndex = 35
        Me.CheckBox34.Text = "Points noirs en relief"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'gbxVers
        '
        Me.gbxVers.Controls.Add(Me.CheckBox33)
        Me.gbxVers.Controls.Add(Me.CheckBox32)
        Me.gbxVers.Location = New System.Drawing.Point(247, 238)
        Me.gbxVers.Name = "gbxVers"
        Me.gbxVers.Size = New System.Drawing.Size(485, 66)
        Me.gbxVers.TabIndex = 40
        Me.gbxVers.TabStop = False
        Me.gbxVers.Text = "Présence de vers"
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(15, 42)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(229, 17)
        Me.CheckBox33.TabIndex = 34
        Me.CheckBox33.Text = "Présence d'un ver rouge accroché à l'anus"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(15, 19)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(372, 17)
        Me.CheckBox32.TabIndex = 33
        Me.CheckBox32.Text = "Présence d'un ver blanc se terminant en fourche accroché aux branchies"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'gbxNageoires
        '
        Me.gbxNageoires.Controls.Add(Me.CheckBox35)
        Me.gbxNageoires.Controls.Add(Me.CheckBox13)
        Me.gbxNageoires.Controls.Add(Me.CheckBox36)
        Me.gbxNageoires.Controls.Add(Me.CheckBox22)
        Me.gbxNageoires.Location = New System.Drawing.Point(403, 19)
        Me.gbxNageoires.Name = "gbxNageoires"
        Me.gbxNageoires.Size = New System.Drawing.Size(329, 113)
        Me.gbxNageoires.TabIndex = 39
        Me.gbxNageoires.TabStop = False
        Me.gbxNageoires.Text = "Nageoires"
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(19, 19)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(151, 17)
        Me.CheckBox35.TabIndex = 36
        Me.CheckBox35.Text = "Les nageoires s'effilochent"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(19, 88)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(140, 17)
        Me.CheckBox13.TabIndex = 13
        Me.CheckBox13.Text = "Pourriture des nageoires"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(19, 42)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(266, 17)
        Me.CheckBox36.TabIndex = 37
        Me.CheckBox36.Text = "Les nageoires se recouvrent d'un dépôt blanchâtre"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(19, 65)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox22.TabIndex = 22
        Me.CheckBox22.Text = "Nageoires collées"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.PanelDetailMaladie)
        Me.Panel3.Controls.Add(Me.PanelDgvMaladies)
        Me.Panel3.Controls.Add(Me.btnDetails)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(153, 315)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(966, 279)
        Me.Panel3.TabIndex = 81
        '
        'PanelDetailMaladie
        '
        Me.PanelDetailMaladie.Controls.Add(Me.richText)
        Me.PanelDetailMaladie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDetailMaladie.Location = New System.Drawing.Point(352, 0)
        Me.PanelDetailMaladie.Name = "PanelDetailMaladie"
        Me.PanelDetailMaladie.Size = New System.Drawing.Size(614, 279)
        Me.PanelDetailMaladie.TabIndex = 36
        '
        'richText
        '
        Me.richText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.richText.Location = New System.Drawing.Point(0, 0)
        Me.richText.Name = "richText"
        Me.richText.ReadOnly = True
        Me.richText.Size = New System.Drawing.Size(614, 279)
        Me.richText.TabIndex = 33
        Me.richText.Text = ""
        '
        'PanelDgvMaladies
        '
        Me.PanelDgvMaladies.Controls.Add(Me.dgvMaladie)
        Me.PanelDgvMaladies.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelDgvMaladies.Location = New System.Drawing.Point(0, 0)
        Me.PanelDgvMaladies.Name = "PanelDgvMaladies"
        Me.PanelDgvMaladies.Size = New System.Drawing.Size(352, 279)
        Me.PanelDgvMaladies.TabIndex = 35
        '
        'dgvMaladie
        '
        Me.dgvMaladie.AllowUserToAddRows = False
        Me.dgvMaladie.AllowUserToDeleteRows = False
        Me.dgvMaladie.AllowUserToResizeRows = False
        Me.dgvMaladie.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMaladie.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colNom, Me.colFiabilite})
        Me.dgvMaladie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMaladie.Location = New System.Drawing.Point(0, 0)
        Me.dgvMaladie.MultiSelect = False
        Me.dgvMaladie.Name = "dgvMaladie"
        Me.dgvMaladie.ReadOnly = True
        Me.dgvMaladie.RowHeadersVisible = False
        Me.dgvMaladie.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvMaladie.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMaladie.Size = New System.Drawing.Size(352, 279)
        Me.dgvMaladie.TabIndex = 34
        '
        'colNom
        '
        Me.colNom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colNom.HeaderText = "Maladie"
        Me.colNom.Name = "colNom"
        Me.colNom.ReadOnly = True
        '
        'colFiabilite
        '
        Me.colFiabilite.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.colFiabilite.HeaderText = "Fiabilité"
        Me.colFiabilite.Name = "colFiabilite"
        Me.colFiabilite.ReadOnly = True
        Me.colFiabilite.Width = 67
        '
        'btnDetails
        '
        Me.btnDetails.Image = Global.PrideLio.My.Resources.Resources.Eye
        Me.btnDetails.Location = New System.Drawing.Point(348, 246)
        Me.btnDetails.Name = "btnDetails"
        Me.btnDetails.Size = New System.Drawing.Size(25, 23)
        Me.btnDetails.TabIndex = 32
        Me.btnDetails.UseVisualStyleBackColor = True
        Me.btnDetails.Visible = False
        '
        'frmMaladie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(1119, 618)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PanelHaut)
        Me.Controls.Add(Me.PanelGauche)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMaladie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Diagnostic de maladies poissons"
        Me.Controls.SetChildIndex(Me.PanelGauche, 0)
        Me.Controls.SetChildIndex(Me.PanelHaut, 0)
        Me.Controls.SetChildIndex(Me.Panel3, 0)
        Me.PanelGauche.ResumeLayout(False)
        Me.PanelGauche.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHaut.ResumeLayout(False)
        Me.gbxSymptome.ResumeLayout(False)
        Me.gbxComportement.ResumeLayout(False)
        Me.gbxComportement.PerformLayout()
        Me.gbxDivers.ResumeLayout(False)
        Me.gbxDivers.PerformLayout()
        Me.gbxTete.ResumeLayout(False)
        Me.gbxTete.PerformLayout()
        Me.gbxOeil.ResumeLayout(False)
        Me.gbxOeil.PerformLayout()
        Me.gbxTaches.ResumeLayout(False)
        Me.gbxTaches.PerformLayout()
        Me.gbxPoints.ResumeLayout(False)
        Me.gbxPoints.PerformLayout()
        Me.gbxVers.ResumeLayout(False)
        Me.gbxVers.PerformLayout()
        Me.gbxNageoires.ResumeLayout(False)
        Me.gbxNageoires.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.PanelDetailMaladie.ResumeLayout(False)
        Me.PanelDgvMaladies.ResumeLayout(False)
        CType(Me.dgvMaladie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PanelGauche As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btnQuitter As Button
    Friend WithEvents PanelHaut As Panel
    Friend WithEvents gbxSymptome As GroupBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents btnDetails As Button
    Friend WithEvents richText As RichTextBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents CheckBox11 As CheckBox
    Friend WithEvents CheckBox12 As CheckBox
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents CheckBox14 As CheckBox
    Friend WithEvents CheckBox15 As CheckBox
    Friend WithEvents CheckBox16 As CheckBox
    Friend WithEvents CheckBox17 As CheckBox
    Friend WithEvents CheckBox18 As CheckBox
    Friend WithEvents CheckBox19 As CheckBox
    Friend WithEvents CheckBox20 As CheckBox
    Friend WithEvents CheckBox21 As CheckBox
    Friend WithEvents CheckBox22 As CheckBox
    Friend WithEvents CheckBox23 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox24 As CheckBox
    Friend WithEvents CheckBox25 As CheckBox
    Friend WithEvents CheckBox26 As CheckBox
    Friend WithEvents CheckBox27 As CheckBox
    Friend WithEvents CheckBox28 As CheckBox
    Friend WithEvents CheckBox29 As CheckBox
    Friend WithEvents CheckBox32 As CheckBox
    Friend WithEvents CheckBox33 As CheckBox
    Friend WithEvents CheckBox34 As CheckBox
    Friend WithEvents CheckBox35 As CheckBox
    Friend WithEvents CheckBox36 As CheckBox
    Friend WithEvents dgvMaladie As DataGridView
    Friend WithEvents colNom As DataGridViewTextBoxColumn
    Friend WithEvents colFiabilite As DataGridViewTextBoxColumn
    Friend WithEvents btnRechercherMaladie As Button
    Friend WithEvents gbxComportement As GroupBox
    Friend WithEvents gbxDivers As GroupBox
    Friend WithEvents gbxTete As GroupBox
    Friend WithEvents gbxOeil As GroupBox
    Friend WithEvents gbxTaches As GroupBox
    Friend WithEvents gbxPoints As GroupBox
    Friend WithEvents gbxVers As GroupBox
    Friend WithEvents gbxNageoires As GroupBox
    Friend WithEvents btnReinitialiser As Button
    Friend WithEvents CheckBox30 As CheckBox
    Friend WithEvents CheckBox31 As CheckBox
    Friend WithEvents PanelDetailMaladie As Panel
    Friend WithEvents PanelDgvMaladies As Panel
    Friend WithEvents Label1 As Label
End Class
