<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRecapitulatif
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRecapitulatif))
        Me.btnAquaSvt = New System.Windows.Forms.Button()
        Me.btnAquaPrc = New System.Windows.Forms.Button()
        Me.gbxAquarium = New System.Windows.Forms.GroupBox()
        Me.btnListeAxolotls = New System.Windows.Forms.Button()
        Me.lblNbAxolotls = New System.Windows.Forms.Label()
        Me.btnListeInvertebres = New System.Windows.Forms.Button()
        Me.lblNbInvertebres = New System.Windows.Forms.Label()
        Me.btnListeCoraux = New System.Windows.Forms.Button()
        Me.lblNbCoraux = New System.Windows.Forms.Label()
        Me.btnModifierAqua = New System.Windows.Forms.Button()
        Me.btnListeCrustaces = New System.Windows.Forms.Button()
        Me.btnListeEscargots = New System.Windows.Forms.Button()
        Me.btnListePlantes = New System.Windows.Forms.Button()
        Me.btnListePoissons = New System.Windows.Forms.Button()
        Me.lblVolume = New System.Windows.Forms.Label()
        Me.lblNbCrustaces = New System.Windows.Forms.Label()
        Me.lblNbEscargots = New System.Windows.Forms.Label()
        Me.lblNbPlantes = New System.Windows.Forms.Label()
        Me.lblPourcentagePopulation = New System.Windows.Forms.Label()
        Me.lblNbPoissons = New System.Windows.Forms.Label()
        Me.UcBlocNotes = New Obmetor.Common.UcRichTextBox()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.lblBlocNotes = New System.Windows.Forms.Label()
        Me.lblNomAqua = New System.Windows.Forms.Label()
        Me.PictureBoxAqua = New System.Windows.Forms.PictureBox()
        Me.gbxEntretienDerniers = New System.Windows.Forms.GroupBox()
        Me.lblTraitement = New System.Windows.Forms.Label()
        Me.lblJardinage = New System.Windows.Forms.Label()
        Me.btnEntretiensListe = New System.Windows.Forms.Button()
        Me.lblChangementEau = New System.Windows.Forms.Label()
        Me.lblNettoyageComplet = New System.Windows.Forms.Label()
        Me.lblNettoyage = New System.Windows.Forms.Label()
        Me.lblNettoyageGravier = New System.Windows.Forms.Label()
        Me.lblNettoyageVitre = New System.Windows.Forms.Label()
        Me.gbxMateriel = New System.Windows.Forms.GroupBox()
        Me.txtMateriel = New System.Windows.Forms.TextBox()
        Me.lblMateriel = New System.Windows.Forms.Label()
        Me.btnMaterielListe = New System.Windows.Forms.Button()
        Me.gbxAnalyse = New System.Windows.Forms.GroupBox()
        Me.lblSalinite = New System.Windows.Forms.Label()
        Me.lblAlcalin = New System.Windows.Forms.Label()
        Me.lblCalciumConductivite = New System.Windows.Forms.Label()
        Me.lblDensiteCuivre = New System.Windows.Forms.Label()
        Me.btnParametresEau = New System.Windows.Forms.Button()
        Me.lblPO4 = New System.Windows.Forms.Label()
        Me.lblFe = New System.Windows.Forms.Label()
        Me.lblCO2 = New System.Windows.Forms.Label()
        Me.lblO2 = New System.Windows.Forms.Label()
        Me.lblNO3 = New System.Windows.Forms.Label()
        Me.lblNO2 = New System.Windows.Forms.Label()
        Me.lblNH3 = New System.Windows.Forms.Label()
        Me.lblGH = New System.Windows.Forms.Label()
        Me.lblKH = New System.Windows.Forms.Label()
        Me.lblPH = New System.Windows.Forms.Label()
        Me.lblTemp = New System.Windows.Forms.Label()
        Me.lblDateDerniereAnalyse = New System.Windows.Forms.Label()
        Me.txtEntretiensVenir = New System.Windows.Forms.RichTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbxProchainsEntretiens = New System.Windows.Forms.GroupBox()
        Me.btnEntretiensListe2 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.gbxAquarium.SuspendLayout()
        CType(Me.PictureBoxAqua, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxEntretienDerniers.SuspendLayout()
        Me.gbxMateriel.SuspendLayout()
        Me.gbxAnalyse.SuspendLayout()
        Me.gbxProchainsEntretiens.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAquaSvt
        '
        Me.btnAquaSvt.Image = My.Resources.FlecheForward
        Me.btnAquaSvt.Location = New System.Drawing.Point(718, 9)
        Me.btnAquaSvt.Name = "btnAquaSvt"
        Me.btnAquaSvt.Size = New System.Drawing.Size(36, 30)
        Me.btnAquaSvt.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.btnAquaSvt, "Aquarium suivant")
        Me.btnAquaSvt.UseVisualStyleBackColor = True
        Me.btnAquaSvt.Visible = False
        '
        'btnAquaPrc
        '
        Me.btnAquaPrc.Image = My.Resources.FlecheBack
        Me.btnAquaPrc.Location = New System.Drawing.Point(676, 9)
        Me.btnAquaPrc.Name = "btnAquaPrc"
        Me.btnAquaPrc.Size = New System.Drawing.Size(36, 30)
        Me.btnAquaPrc.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btnAquaPrc, "Aquarium précédent")
        Me.btnAquaPrc.UseVisualStyleBackColor = True
        Me.btnAquaPrc.Visible = False
        '
        'gbxAquarium
        '
        Me.gbxAquarium.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxAquarium.Controls.Add(Me.btnListeAxolotls)
        Me.gbxAquarium.Controls.Add(Me.lblNbAxolotls)
        Me.gbxAquarium.Controls.Add(Me.btnListeInvertebres)
        Me.gbxAquarium.Controls.Add(Me.lblNbInvertebres)
        Me.gbxAquarium.Controls.Add(Me.btnListeCoraux)
        Me.gbxAquarium.Controls.Add(Me.lblNbCoraux)
        Me.gbxAquarium.Controls.Add(Me.btnModifierAqua)
        Me.gbxAquarium.Controls.Add(Me.btnListeCrustaces)
        Me.gbxAquarium.Controls.Add(Me.btnListeEscargots)
        Me.gbxAquarium.Controls.Add(Me.btnListePlantes)
        Me.gbxAquarium.Controls.Add(Me.btnListePoissons)
        Me.gbxAquarium.Controls.Add(Me.lblVolume)
        Me.gbxAquarium.Controls.Add(Me.lblNbCrustaces)
        Me.gbxAquarium.Controls.Add(Me.lblNbEscargots)
        Me.gbxAquarium.Controls.Add(Me.lblNbPlantes)
        Me.gbxAquarium.Controls.Add(Me.lblPourcentagePopulation)
        Me.gbxAquarium.Controls.Add(Me.lblNbPoissons)
        Me.gbxAquarium.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic)
        Me.gbxAquarium.ForeColor = System.Drawing.Color.Blue
        Me.gbxAquarium.Location = New System.Drawing.Point(3, 458)
        Me.gbxAquarium.Name = "gbxAquarium"
        Me.gbxAquarium.Size = New System.Drawing.Size(343, 266)
        Me.gbxAquarium.TabIndex = 1
        Me.gbxAquarium.TabStop = False
        Me.gbxAquarium.Text = "Aquarium"
        '
        'btnListeAxolotls
        '
        Me.btnListeAxolotls.Image = My.Resources.modifier
        Me.btnListeAxolotls.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnListeAxolotls.Location = New System.Drawing.Point(221, 244)
        Me.btnListeAxolotls.Name = "btnListeAxolotls"
        Me.btnListeAxolotls.Size = New System.Drawing.Size(24, 24)
        Me.btnListeAxolotls.TabIndex = 39
        Me.btnListeAxolotls.UseVisualStyleBackColor = True
        '
        'lblNbAxolotls
        '
        Me.lblNbAxolotls.AutoSize = True
        Me.lblNbAxolotls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNbAxolotls.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNbAxolotls.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNbAxolotls.Location = New System.Drawing.Point(52, 250)
        Me.lblNbAxolotls.Name = "lblNbAxolotls"
        Me.lblNbAxolotls.Size = New System.Drawing.Size(105, 13)
        Me.lblNbAxolotls.TabIndex = 38
        Me.lblNbAxolotls.Text = "Nombre d'axolotls : 0"
        '
        'btnListeInvertebres
        '
        Me.btnListeInvertebres.Image = My.Resources.modifier
        Me.btnListeInvertebres.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnListeInvertebres.Location = New System.Drawing.Point(221, 215)
        Me.btnListeInvertebres.Name = "btnListeInvertebres"
        Me.btnListeInvertebres.Size = New System.Drawing.Size(24, 24)
        Me.btnListeInvertebres.TabIndex = 37
        Me.btnListeInvertebres.UseVisualStyleBackColor = True
        '
        'lblNbInvertebres
        '
        Me.lblNbInvertebres.AutoSize = True
        Me.lblNbInvertebres.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNbInvertebres.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNbInvertebres.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNbInvertebres.Location = New System.Drawing.Point(52, 221)
        Me.lblNbInvertebres.Name = "lblNbInvertebres"
        Me.lblNbInvertebres.Size = New System.Drawing.Size(155, 13)
        Me.lblNbInvertebres.TabIndex = 36
        Me.lblNbInvertebres.Text = "Nombre d'invertébrés marins : 0"
        '
        'btnListeCoraux
        '
        Me.btnListeCoraux.Image = My.Resources.modifier
        Me.btnListeCoraux.Location = New System.Drawing.Point(221, 188)
        Me.btnListeCoraux.Name = "btnListeCoraux"
        Me.btnListeCoraux.Size = New System.Drawing.Size(24, 24)
        Me.btnListeCoraux.TabIndex = 35
        Me.btnListeCoraux.UseVisualStyleBackColor = True
        '
        'lblNbCoraux
        '
        Me.lblNbCoraux.AutoSize = True
        Me.lblNbCoraux.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNbCoraux.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNbCoraux.Location = New System.Drawing.Point(52, 194)
        Me.lblNbCoraux.Name = "lblNbCoraux"
        Me.lblNbCoraux.Size = New System.Drawing.Size(109, 13)
        Me.lblNbCoraux.TabIndex = 34
        Me.lblNbCoraux.Text = "Nombre de coraux : 0"
        '
        'btnModifierAqua
        '
        Me.btnModifierAqua.Image = My.Resources.modifier
        Me.btnModifierAqua.Location = New System.Drawing.Point(221, 35)
        Me.btnModifierAqua.Name = "btnModifierAqua"
        Me.btnModifierAqua.Size = New System.Drawing.Size(24, 24)
        Me.btnModifierAqua.TabIndex = 1
        Me.btnModifierAqua.UseVisualStyleBackColor = True
        '
        'btnListeCrustaces
        '
        Me.btnListeCrustaces.Image = My.Resources.modifier
        Me.btnListeCrustaces.Location = New System.Drawing.Point(221, 135)
        Me.btnListeCrustaces.Name = "btnListeCrustaces"
        Me.btnListeCrustaces.Size = New System.Drawing.Size(24, 24)
        Me.btnListeCrustaces.TabIndex = 9
        Me.btnListeCrustaces.UseVisualStyleBackColor = True
        '
        'btnListeEscargots
        '
        Me.btnListeEscargots.Image = My.Resources.modifier
        Me.btnListeEscargots.Location = New System.Drawing.Point(221, 110)
        Me.btnListeEscargots.Name = "btnListeEscargots"
        Me.btnListeEscargots.Size = New System.Drawing.Size(24, 24)
        Me.btnListeEscargots.TabIndex = 7
        Me.btnListeEscargots.UseVisualStyleBackColor = True
        '
        'btnListePlantes
        '
        Me.btnListePlantes.Image = My.Resources.modifier
        Me.btnListePlantes.Location = New System.Drawing.Point(221, 85)
        Me.btnListePlantes.Name = "btnListePlantes"
        Me.btnListePlantes.Size = New System.Drawing.Size(24, 24)
        Me.btnListePlantes.TabIndex = 5
        Me.btnListePlantes.UseVisualStyleBackColor = True
        '
        'btnListePoissons
        '
        Me.btnListePoissons.Image = My.Resources.modifier
        Me.btnListePoissons.Location = New System.Drawing.Point(221, 60)
        Me.btnListePoissons.Name = "btnListePoissons"
        Me.btnListePoissons.Size = New System.Drawing.Size(24, 24)
        Me.btnListePoissons.TabIndex = 3
        Me.btnListePoissons.UseVisualStyleBackColor = True
        '
        'lblVolume
        '
        Me.lblVolume.AutoSize = True
        Me.lblVolume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblVolume.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVolume.Location = New System.Drawing.Point(52, 41)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Size = New System.Drawing.Size(57, 13)
        Me.lblVolume.TabIndex = 0
        Me.lblVolume.Text = "Volume : 0"
        '
        'lblNbCrustaces
        '
        Me.lblNbCrustaces.AutoSize = True
        Me.lblNbCrustaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNbCrustaces.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNbCrustaces.Location = New System.Drawing.Point(52, 141)
        Me.lblNbCrustaces.Name = "lblNbCrustaces"
        Me.lblNbCrustaces.Size = New System.Drawing.Size(123, 13)
        Me.lblNbCrustaces.TabIndex = 8
        Me.lblNbCrustaces.Text = "Nombre de crustacés : 0"
        '
        'lblNbEscargots
        '
        Me.lblNbEscargots.AutoSize = True
        Me.lblNbEscargots.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNbEscargots.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNbEscargots.Location = New System.Drawing.Point(52, 116)
        Me.lblNbEscargots.Name = "lblNbEscargots"
        Me.lblNbEscargots.Size = New System.Drawing.Size(116, 13)
        Me.lblNbEscargots.TabIndex = 6
        Me.lblNbEscargots.Text = "Nombre d'escargots : 0"
        '
        'lblNbPlantes
        '
        Me.lblNbPlantes.AutoSize = True
        Me.lblNbPlantes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNbPlantes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNbPlantes.Location = New System.Drawing.Point(52, 91)
        Me.lblNbPlantes.Name = "lblNbPlantes"
        Me.lblNbPlantes.Size = New System.Drawing.Size(111, 13)
        Me.lblNbPlantes.TabIndex = 4
        Me.lblNbPlantes.Text = "Nombre de plantes : 0"
        '
        'lblPourcentagePopulation
        '
        Me.lblPourcentagePopulation.AutoSize = True
        Me.lblPourcentagePopulation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblPourcentagePopulation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPourcentagePopulation.Location = New System.Drawing.Point(52, 165)
        Me.lblPourcentagePopulation.Name = "lblPourcentagePopulation"
        Me.lblPourcentagePopulation.Size = New System.Drawing.Size(88, 13)
        Me.lblPourcentagePopulation.TabIndex = 10
        Me.lblPourcentagePopulation.Text = "Bac remplit à 0 %"
        Me.ToolTip1.SetToolTip(Me.lblPourcentagePopulation, resources.GetString("lblPourcentagePopulation.ToolTip"))
        '
        'lblNbPoissons
        '
        Me.lblNbPoissons.AutoSize = True
        Me.lblNbPoissons.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNbPoissons.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNbPoissons.Location = New System.Drawing.Point(52, 66)
        Me.lblNbPoissons.Name = "lblNbPoissons"
        Me.lblNbPoissons.Size = New System.Drawing.Size(118, 13)
        Me.lblNbPoissons.TabIndex = 2
        Me.lblNbPoissons.Text = "Nombre de poissons : 0"
        '
        'UcBlocNotes
        '
        Me.UcBlocNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcBlocNotes.Location = New System.Drawing.Point(0, 0)
        Me.UcBlocNotes.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UcBlocNotes.Name = "UcBlocNotes"
        Me.UcBlocNotes.Size = New System.Drawing.Size(519, 449)
        Me.UcBlocNotes.TabIndex = 46
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.AutoSize = True
        Me.btnEnregistrer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnEnregistrer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnEnregistrer.Image = My.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.Location = New System.Drawing.Point(83, 9)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(23, 23)
        Me.btnEnregistrer.TabIndex = 31
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'lblBlocNotes
        '
        Me.lblBlocNotes.AutoSize = True
        Me.lblBlocNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblBlocNotes.Location = New System.Drawing.Point(5, 12)
        Me.lblBlocNotes.Name = "lblBlocNotes"
        Me.lblBlocNotes.Size = New System.Drawing.Size(71, 16)
        Me.lblBlocNotes.TabIndex = 12
        Me.lblBlocNotes.Text = "Bloc-notes"
        '
        'lblNomAqua
        '
        Me.lblNomAqua.AutoSize = True
        Me.lblNomAqua.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblNomAqua.ForeColor = System.Drawing.Color.Blue
        Me.lblNomAqua.Location = New System.Drawing.Point(3, 9)
        Me.lblNomAqua.Name = "lblNomAqua"
        Me.lblNomAqua.Size = New System.Drawing.Size(106, 24)
        Me.lblNomAqua.TabIndex = 0
        Me.lblNomAqua.Text = "Aquarium "
        '
        'PictureBoxAqua
        '
        Me.PictureBoxAqua.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxAqua.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxAqua.Location = New System.Drawing.Point(0, 36)
        Me.PictureBoxAqua.Name = "PictureBoxAqua"
        Me.PictureBoxAqua.Size = New System.Drawing.Size(343, 410)
        Me.PictureBoxAqua.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxAqua.TabIndex = 8
        Me.PictureBoxAqua.TabStop = False
        '
        'gbxEntretienDerniers
        '
        Me.gbxEntretienDerniers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxEntretienDerniers.Controls.Add(Me.lblTraitement)
        Me.gbxEntretienDerniers.Controls.Add(Me.lblJardinage)
        Me.gbxEntretienDerniers.Controls.Add(Me.btnEntretiensListe)
        Me.gbxEntretienDerniers.Controls.Add(Me.lblChangementEau)
        Me.gbxEntretienDerniers.Controls.Add(Me.lblNettoyageComplet)
        Me.gbxEntretienDerniers.Controls.Add(Me.lblNettoyage)
        Me.gbxEntretienDerniers.Controls.Add(Me.lblNettoyageGravier)
        Me.gbxEntretienDerniers.Controls.Add(Me.lblNettoyageVitre)
        Me.gbxEntretienDerniers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic)
        Me.gbxEntretienDerniers.ForeColor = System.Drawing.Color.Blue
        Me.gbxEntretienDerniers.Location = New System.Drawing.Point(0, 6)
        Me.gbxEntretienDerniers.Name = "gbxEntretienDerniers"
        Me.gbxEntretienDerniers.Size = New System.Drawing.Size(285, 232)
        Me.gbxEntretienDerniers.TabIndex = 2
        Me.gbxEntretienDerniers.TabStop = False
        Me.gbxEntretienDerniers.Text = "Derniers entretiens"
        '
        'lblTraitement
        '
        Me.lblTraitement.AutoSize = True
        Me.lblTraitement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblTraitement.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTraitement.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTraitement.Location = New System.Drawing.Point(17, 158)
        Me.lblTraitement.Name = "lblTraitement"
        Me.lblTraitement.Size = New System.Drawing.Size(57, 13)
        Me.lblTraitement.TabIndex = 7
        Me.lblTraitement.Text = "Traitement"
        '
        'lblJardinage
        '
        Me.lblJardinage.AutoSize = True
        Me.lblJardinage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblJardinage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJardinage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblJardinage.Location = New System.Drawing.Point(18, 131)
        Me.lblJardinage.Name = "lblJardinage"
        Me.lblJardinage.Size = New System.Drawing.Size(53, 13)
        Me.lblJardinage.TabIndex = 6
        Me.lblJardinage.Text = "Jardinage"
        '
        'btnEntretiensListe
        '
        Me.btnEntretiensListe.Image = My.Resources.modifier
        Me.btnEntretiensListe.Location = New System.Drawing.Point(131, 0)
        Me.btnEntretiensListe.Name = "btnEntretiensListe"
        Me.btnEntretiensListe.Size = New System.Drawing.Size(24, 24)
        Me.btnEntretiensListe.TabIndex = 0
        Me.btnEntretiensListe.UseVisualStyleBackColor = True
        '
        'lblChangementEau
        '
        Me.lblChangementEau.AutoSize = True
        Me.lblChangementEau.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblChangementEau.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblChangementEau.Location = New System.Drawing.Point(18, 27)
        Me.lblChangementEau.Name = "lblChangementEau"
        Me.lblChangementEau.Size = New System.Drawing.Size(88, 13)
        Me.lblChangementEau.TabIndex = 1
        Me.lblChangementEau.Text = "Changement eau"
        '
        'lblNettoyageComplet
        '
        Me.lblNettoyageComplet.AutoSize = True
        Me.lblNettoyageComplet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNettoyageComplet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNettoyageComplet.Location = New System.Drawing.Point(18, 182)
        Me.lblNettoyageComplet.Name = "lblNettoyageComplet"
        Me.lblNettoyageComplet.Size = New System.Drawing.Size(96, 13)
        Me.lblNettoyageComplet.TabIndex = 5
        Me.lblNettoyageComplet.Text = "Nettoyage complet"
        '
        'lblNettoyage
        '
        Me.lblNettoyage.AutoSize = True
        Me.lblNettoyage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNettoyage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNettoyage.Location = New System.Drawing.Point(18, 53)
        Me.lblNettoyage.Name = "lblNettoyage"
        Me.lblNettoyage.Size = New System.Drawing.Size(56, 13)
        Me.lblNettoyage.TabIndex = 2
        Me.lblNettoyage.Text = "Nettoyage"
        '
        'lblNettoyageGravier
        '
        Me.lblNettoyageGravier.AutoSize = True
        Me.lblNettoyageGravier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNettoyageGravier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNettoyageGravier.Location = New System.Drawing.Point(18, 105)
        Me.lblNettoyageGravier.Name = "lblNettoyageGravier"
        Me.lblNettoyageGravier.Size = New System.Drawing.Size(91, 13)
        Me.lblNettoyageGravier.TabIndex = 4
        Me.lblNettoyageGravier.Text = "Nettoyage gravier"
        '
        'lblNettoyageVitre
        '
        Me.lblNettoyageVitre.AutoSize = True
        Me.lblNettoyageVitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNettoyageVitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNettoyageVitre.Location = New System.Drawing.Point(18, 78)
        Me.lblNettoyageVitre.Name = "lblNettoyageVitre"
        Me.lblNettoyageVitre.Size = New System.Drawing.Size(79, 13)
        Me.lblNettoyageVitre.TabIndex = 3
        Me.lblNettoyageVitre.Text = "Nettoyage vitre"
        '
        'gbxMateriel
        '
        Me.gbxMateriel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxMateriel.Controls.Add(Me.txtMateriel)
        Me.gbxMateriel.Controls.Add(Me.lblMateriel)
        Me.gbxMateriel.Controls.Add(Me.btnMaterielListe)
        Me.gbxMateriel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic)
        Me.gbxMateriel.ForeColor = System.Drawing.Color.Blue
        Me.gbxMateriel.Location = New System.Drawing.Point(643, 458)
        Me.gbxMateriel.Name = "gbxMateriel"
        Me.gbxMateriel.Size = New System.Drawing.Size(519, 266)
        Me.gbxMateriel.TabIndex = 4
        Me.gbxMateriel.TabStop = False
        Me.gbxMateriel.Text = "Materiel"
        '
        'txtMateriel
        '
        Me.txtMateriel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMateriel.BackColor = System.Drawing.Color.LightBlue
        Me.txtMateriel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMateriel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txtMateriel.Location = New System.Drawing.Point(12, 26)
        Me.txtMateriel.Multiline = True
        Me.txtMateriel.Name = "txtMateriel"
        Me.txtMateriel.ReadOnly = True
        Me.txtMateriel.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMateriel.Size = New System.Drawing.Size(498, 234)
        Me.txtMateriel.TabIndex = 2
        '
        'lblMateriel
        '
        Me.lblMateriel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMateriel.BackColor = System.Drawing.Color.Transparent
        Me.lblMateriel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMateriel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMateriel.Location = New System.Drawing.Point(12, 27)
        Me.lblMateriel.Name = "lblMateriel"
        Me.lblMateriel.Size = New System.Drawing.Size(234, 221)
        Me.lblMateriel.TabIndex = 1
        Me.lblMateriel.Text = "Pompe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Résistance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eclai" & _
            "rage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bonbonne CO2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Autre" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "essai" & _
            ""
        '
        'btnMaterielListe
        '
        Me.btnMaterielListe.Image = My.Resources.modifier
        Me.btnMaterielListe.Location = New System.Drawing.Point(83, 0)
        Me.btnMaterielListe.Name = "btnMaterielListe"
        Me.btnMaterielListe.Size = New System.Drawing.Size(24, 24)
        Me.btnMaterielListe.TabIndex = 0
        Me.btnMaterielListe.UseVisualStyleBackColor = True
        '
        'gbxAnalyse
        '
        Me.gbxAnalyse.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxAnalyse.Controls.Add(Me.lblSalinite)
        Me.gbxAnalyse.Controls.Add(Me.lblAlcalin)
        Me.gbxAnalyse.Controls.Add(Me.lblCalciumConductivite)
        Me.gbxAnalyse.Controls.Add(Me.lblDensiteCuivre)
        Me.gbxAnalyse.Controls.Add(Me.btnParametresEau)
        Me.gbxAnalyse.Controls.Add(Me.lblPO4)
        Me.gbxAnalyse.Controls.Add(Me.lblFe)
        Me.gbxAnalyse.Controls.Add(Me.lblCO2)
        Me.gbxAnalyse.Controls.Add(Me.lblO2)
        Me.gbxAnalyse.Controls.Add(Me.lblNO3)
        Me.gbxAnalyse.Controls.Add(Me.lblNO2)
        Me.gbxAnalyse.Controls.Add(Me.lblNH3)
        Me.gbxAnalyse.Controls.Add(Me.lblGH)
        Me.gbxAnalyse.Controls.Add(Me.lblKH)
        Me.gbxAnalyse.Controls.Add(Me.lblPH)
        Me.gbxAnalyse.Controls.Add(Me.lblTemp)
        Me.gbxAnalyse.Controls.Add(Me.lblDateDerniereAnalyse)
        Me.gbxAnalyse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic)
        Me.gbxAnalyse.ForeColor = System.Drawing.Color.Blue
        Me.gbxAnalyse.Location = New System.Drawing.Point(352, 458)
        Me.gbxAnalyse.Name = "gbxAnalyse"
        Me.gbxAnalyse.Size = New System.Drawing.Size(285, 266)
        Me.gbxAnalyse.TabIndex = 3
        Me.gbxAnalyse.TabStop = False
        Me.gbxAnalyse.Text = "Dernière analyse de l'eau"
        '
        'lblSalinite
        '
        Me.lblSalinite.AutoSize = True
        Me.lblSalinite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblSalinite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSalinite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSalinite.Location = New System.Drawing.Point(135, 234)
        Me.lblSalinite.Name = "lblSalinite"
        Me.lblSalinite.Size = New System.Drawing.Size(50, 13)
        Me.lblSalinite.TabIndex = 16
        Me.lblSalinite.Text = "Salinité : "
        '
        'lblAlcalin
        '
        Me.lblAlcalin.AutoSize = True
        Me.lblAlcalin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAlcalin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlcalin.Location = New System.Drawing.Point(19, 234)
        Me.lblAlcalin.Name = "lblAlcalin"
        Me.lblAlcalin.Size = New System.Drawing.Size(58, 13)
        Me.lblAlcalin.TabIndex = 15
        Me.lblAlcalin.Text = "Alcalinité : "
        '
        'lblCalciumConductivite
        '
        Me.lblCalciumConductivite.AutoSize = True
        Me.lblCalciumConductivite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblCalciumConductivite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalciumConductivite.Location = New System.Drawing.Point(135, 208)
        Me.lblCalciumConductivite.Name = "lblCalciumConductivite"
        Me.lblCalciumConductivite.Size = New System.Drawing.Size(116, 13)
        Me.lblCalciumConductivite.TabIndex = 14
        Me.lblCalciumConductivite.Text = "Calcium/conductivité : "
        '
        'lblDensiteCuivre
        '
        Me.lblDensiteCuivre.AutoSize = True
        Me.lblDensiteCuivre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDensiteCuivre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDensiteCuivre.Location = New System.Drawing.Point(19, 208)
        Me.lblDensiteCuivre.Name = "lblDensiteCuivre"
        Me.lblDensiteCuivre.Size = New System.Drawing.Size(86, 13)
        Me.lblDensiteCuivre.TabIndex = 13
        Me.lblDensiteCuivre.Text = "Densité/cuivre : "
        '
        'btnParametresEau
        '
        Me.btnParametresEau.Image = My.Resources.modifier
        Me.btnParametresEau.Location = New System.Drawing.Point(172, 0)
        Me.btnParametresEau.Name = "btnParametresEau"
        Me.btnParametresEau.Size = New System.Drawing.Size(24, 24)
        Me.btnParametresEau.TabIndex = 0
        Me.btnParametresEau.UseVisualStyleBackColor = True
        '
        'lblPO4
        '
        Me.lblPO4.AutoSize = True
        Me.lblPO4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblPO4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPO4.Location = New System.Drawing.Point(136, 182)
        Me.lblPO4.Name = "lblPO4"
        Me.lblPO4.Size = New System.Drawing.Size(37, 13)
        Me.lblPO4.TabIndex = 12
        Me.lblPO4.Text = "PO4 : "
        '
        'lblFe
        '
        Me.lblFe.AutoSize = True
        Me.lblFe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblFe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFe.Location = New System.Drawing.Point(135, 156)
        Me.lblFe.Name = "lblFe"
        Me.lblFe.Size = New System.Drawing.Size(28, 13)
        Me.lblFe.TabIndex = 11
        Me.lblFe.Text = "Fe : "
        '
        'lblCO2
        '
        Me.lblCO2.AutoSize = True
        Me.lblCO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblCO2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCO2.Location = New System.Drawing.Point(135, 131)
        Me.lblCO2.Name = "lblCO2"
        Me.lblCO2.Size = New System.Drawing.Size(37, 13)
        Me.lblCO2.TabIndex = 10
        Me.lblCO2.Text = "CO2 : "
        '
        'lblO2
        '
        Me.lblO2.AutoSize = True
        Me.lblO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblO2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblO2.Location = New System.Drawing.Point(135, 105)
        Me.lblO2.Name = "lblO2"
        Me.lblO2.Size = New System.Drawing.Size(30, 13)
        Me.lblO2.TabIndex = 9
        Me.lblO2.Text = "O2 : "
        '
        'lblNO3
        '
        Me.lblNO3.AutoSize = True
        Me.lblNO3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNO3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNO3.Location = New System.Drawing.Point(135, 78)
        Me.lblNO3.Name = "lblNO3"
        Me.lblNO3.Size = New System.Drawing.Size(38, 13)
        Me.lblNO3.TabIndex = 8
        Me.lblNO3.Text = "NO3 : "
        '
        'lblNO2
        '
        Me.lblNO2.AutoSize = True
        Me.lblNO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNO2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNO2.Location = New System.Drawing.Point(19, 182)
        Me.lblNO2.Name = "lblNO2"
        Me.lblNO2.Size = New System.Drawing.Size(38, 13)
        Me.lblNO2.TabIndex = 7
        Me.lblNO2.Text = "NO2 : "
        '
        'lblNH3
        '
        Me.lblNH3.AutoSize = True
        Me.lblNH3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblNH3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNH3.Location = New System.Drawing.Point(19, 156)
        Me.lblNH3.Name = "lblNH3"
        Me.lblNH3.Size = New System.Drawing.Size(38, 13)
        Me.lblNH3.TabIndex = 6
        Me.lblNH3.Text = "NH3 : "
        '
        'lblGH
        '
        Me.lblGH.AutoSize = True
        Me.lblGH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblGH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGH.Location = New System.Drawing.Point(19, 105)
        Me.lblGH.Name = "lblGH"
        Me.lblGH.Size = New System.Drawing.Size(29, 13)
        Me.lblGH.TabIndex = 4
        Me.lblGH.Text = "GH :"
        '
        'lblKH
        '
        Me.lblKH.AutoSize = True
        Me.lblKH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblKH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKH.Location = New System.Drawing.Point(19, 131)
        Me.lblKH.Name = "lblKH"
        Me.lblKH.Size = New System.Drawing.Size(28, 13)
        Me.lblKH.TabIndex = 5
        Me.lblKH.Text = "KH :"
        '
        'lblPH
        '
        Me.lblPH.AutoSize = True
        Me.lblPH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblPH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPH.Location = New System.Drawing.Point(19, 78)
        Me.lblPH.Name = "lblPH"
        Me.lblPH.Size = New System.Drawing.Size(27, 13)
        Me.lblPH.TabIndex = 3
        Me.lblPH.Text = "pH :"
        '
        'lblTemp
        '
        Me.lblTemp.AutoSize = True
        Me.lblTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemp.Location = New System.Drawing.Point(19, 53)
        Me.lblTemp.Name = "lblTemp"
        Me.lblTemp.Size = New System.Drawing.Size(76, 13)
        Me.lblTemp.TabIndex = 2
        Me.lblTemp.Text = "Température : "
        '
        'lblDateDerniereAnalyse
        '
        Me.lblDateDerniereAnalyse.AutoSize = True
        Me.lblDateDerniereAnalyse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDateDerniereAnalyse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDateDerniereAnalyse.Location = New System.Drawing.Point(19, 27)
        Me.lblDateDerniereAnalyse.Name = "lblDateDerniereAnalyse"
        Me.lblDateDerniereAnalyse.Size = New System.Drawing.Size(145, 13)
        Me.lblDateDerniereAnalyse.TabIndex = 1
        Me.lblDateDerniereAnalyse.Text = "Date de la dernière analyse : "
        '
        'txtEntretiensVenir
        '
        Me.txtEntretiensVenir.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEntretiensVenir.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEntretiensVenir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txtEntretiensVenir.Location = New System.Drawing.Point(6, 30)
        Me.txtEntretiensVenir.Name = "txtEntretiensVenir"
        Me.txtEntretiensVenir.ReadOnly = True
        Me.txtEntretiensVenir.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtEntretiensVenir.Size = New System.Drawing.Size(273, 169)
        Me.txtEntretiensVenir.TabIndex = 17
        Me.txtEntretiensVenir.Text = ""
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'gbxProchainsEntretiens
        '
        Me.gbxProchainsEntretiens.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxProchainsEntretiens.Controls.Add(Me.txtEntretiensVenir)
        Me.gbxProchainsEntretiens.Controls.Add(Me.btnEntretiensListe2)
        Me.gbxProchainsEntretiens.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic)
        Me.gbxProchainsEntretiens.ForeColor = System.Drawing.Color.Blue
        Me.gbxProchainsEntretiens.Location = New System.Drawing.Point(3, 241)
        Me.gbxProchainsEntretiens.Name = "gbxProchainsEntretiens"
        Me.gbxProchainsEntretiens.Size = New System.Drawing.Size(285, 205)
        Me.gbxProchainsEntretiens.TabIndex = 11
        Me.gbxProchainsEntretiens.TabStop = False
        Me.gbxProchainsEntretiens.Text = "Entretiens à venir"
        '
        'btnEntretiensListe2
        '
        Me.btnEntretiensListe2.Image = My.Resources.modifier
        Me.btnEntretiensListe2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnEntretiensListe2.Location = New System.Drawing.Point(131, 0)
        Me.btnEntretiensListe2.Name = "btnEntretiensListe2"
        Me.btnEntretiensListe2.Size = New System.Drawing.Size(24, 24)
        Me.btnEntretiensListe2.TabIndex = 0
        Me.btnEntretiensListe2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gbxAnalyse, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.gbxAquarium, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.gbxMateriel, 2, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.58597!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.41403!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1165, 727)
        Me.TableLayoutPanel1.TabIndex = 12
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.gbxEntretienDerniers)
        Me.Panel2.Controls.Add(Me.gbxProchainsEntretiens)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(352, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(285, 449)
        Me.Panel2.TabIndex = 13
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UcBlocNotes)
        Me.Panel1.Controls.Add(Me.lblBlocNotes)
        Me.Panel1.Controls.Add(Me.btnEnregistrer)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(643, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(519, 449)
        Me.Panel1.TabIndex = 47
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblNomAqua)
        Me.Panel3.Controls.Add(Me.PictureBoxAqua)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(343, 449)
        Me.Panel3.TabIndex = 48
        '
        'FrmRecapitulatif
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1165, 751)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.btnAquaSvt)
        Me.Controls.Add(Me.btnAquaPrc)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmRecapitulatif"
        Me.StatusBar = False
        Me.Text = "Récapitulatif"
        Me.Controls.SetChildIndex(Me.btnAquaPrc, 0)
        Me.Controls.SetChildIndex(Me.btnAquaSvt, 0)
        Me.Controls.SetChildIndex(Me.TableLayoutPanel1, 0)
        Me.gbxAquarium.ResumeLayout(False)
        Me.gbxAquarium.PerformLayout()
        CType(Me.PictureBoxAqua, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxEntretienDerniers.ResumeLayout(False)
        Me.gbxEntretienDerniers.PerformLayout()
        Me.gbxMateriel.ResumeLayout(False)
        Me.gbxMateriel.PerformLayout()
        Me.gbxAnalyse.ResumeLayout(False)
        Me.gbxAnalyse.PerformLayout()
        Me.gbxProchainsEntretiens.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gbxAquarium As GroupBox
    Friend WithEvents lblNbPlantes As Label
    Friend WithEvents lblPourcentagePopulation As Label
    Friend WithEvents lblNbPoissons As Label
    Friend WithEvents lblChangementEau As Label
    Friend WithEvents lblNettoyage As Label
    Friend WithEvents lblNettoyageVitre As Label
    Friend WithEvents lblNettoyageGravier As Label
    Friend WithEvents lblNettoyageComplet As Label
    Friend WithEvents gbxEntretienDerniers As GroupBox
    Friend WithEvents lblNbCrustaces As Label
    Friend WithEvents lblNbEscargots As Label
    Friend WithEvents lblVolume As Label
    Friend WithEvents gbxAnalyse As GroupBox
    Friend WithEvents lblNO3 As Label
    Friend WithEvents lblNO2 As Label
    Friend WithEvents lblNH3 As Label
    Friend WithEvents lblGH As Label
    Friend WithEvents lblKH As Label
    Friend WithEvents lblPH As Label
    Friend WithEvents lblTemp As Label
    Friend WithEvents lblDateDerniereAnalyse As Label
    Friend WithEvents lblFe As Label
    Friend WithEvents lblCO2 As Label
    Friend WithEvents lblO2 As Label
    Friend WithEvents lblPO4 As Label
    Friend WithEvents PictureBoxAqua As PictureBox
    Friend WithEvents lblNomAqua As Label
    Friend WithEvents btnModifierAqua As Button
    Friend WithEvents btnListeCrustaces As Button
    Friend WithEvents btnListeEscargots As Button
    Friend WithEvents btnListePlantes As Button
    Friend WithEvents btnListePoissons As Button
    Friend WithEvents btnParametresEau As Button
    Friend WithEvents btnEntretiensListe As Button
    Friend WithEvents gbxMateriel As GroupBox
    Friend WithEvents btnMaterielListe As Button
    Friend WithEvents lblMateriel As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents lblAlcalin As Label
    Friend WithEvents lblCalciumConductivite As Label
    Friend WithEvents lblDensiteCuivre As Label
    Friend WithEvents lblBlocNotes As Label
    Friend WithEvents btnEnregistrer As Button
    Friend WithEvents btnListeCoraux As Button
    Friend WithEvents lblNbCoraux As Label
    Friend WithEvents btnAquaSvt As Button
    Friend WithEvents btnAquaPrc As Button
    Friend WithEvents btnListeInvertebres As Button
    Friend WithEvents lblNbInvertebres As Label
    Friend WithEvents lblTraitement As Label
    Friend WithEvents lblJardinage As Label
    Friend WithEvents lblSalinite As Label
    Friend WithEvents UcBlocNotes As Obmetor.Common.UcRichTextBox
    Friend WithEvents txtMateriel As TextBox
    Friend WithEvents gbxProchainsEntretiens As GroupBox
    Friend WithEvents btnEntretiensListe2 As Button
    Friend WithEvents txtEntretiensVenir As RichTextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents btnListeAxolotls As Button
    Friend WithEvents lblNbAxolotls As Label
End Class
