<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPlantes
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Me.SplitContainerl = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageMotCle = New System.Windows.Forms.TabPage()
        Me.lblRechercherDans = New System.Windows.Forms.Label()
        Me.cbxCriteresPlante = New System.Windows.Forms.ComboBox()
        Me.lblRecherche = New System.Windows.Forms.Label()
        Me.txtRecherchePlante = New System.Windows.Forms.TextBox()
        Me.TabPageParamEau = New System.Windows.Forms.TabPage()
        Me.BtnRechercherMultiCriteres = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.txtTaille = New System.Windows.Forms.TextBox()
        Me.txtDurete = New System.Windows.Forms.TextBox()
        Me.txtTemp = New System.Windows.Forms.TextBox()
        Me.txtAcidite = New System.Windows.Forms.TextBox()
        Me.lblTailleMax = New System.Windows.Forms.Label()
        Me.lblDurete = New System.Windows.Forms.Label()
        Me.lblAciditePH = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CriteresRecherchePlantes = New System.Windows.Forms.GroupBox()
        Me.LstPlantes = New System.Windows.Forms.ListBox()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.richText = New System.Windows.Forms.RichTextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblMax = New System.Windows.Forms.Label()
        Me.lblMin = New System.Windows.Forms.Label()
        Me.txtTailleFemelle = New System.Windows.Forms.TextBox()
        Me.txtTailleMale = New System.Windows.Forms.TextBox()
        Me.lblMaximum = New System.Windows.Forms.Label()
        Me.lblMinimum = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtGHMax = New System.Windows.Forms.TextBox()
        Me.txtGHMin = New System.Windows.Forms.TextBox()
        Me.gbxPH = New System.Windows.Forms.GroupBox()
        Me.txtPHMax = New System.Windows.Forms.TextBox()
        Me.txtPHMin = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtTempMax = New System.Windows.Forms.TextBox()
        Me.txtTempMin = New System.Windows.Forms.TextBox()
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.SplitContainerl.Panel1.SuspendLayout()
        Me.SplitContainerl.Panel2.SuspendLayout()
        Me.SplitContainerl.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageMotCle.SuspendLayout()
        Me.TabPageParamEau.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.gbxPH.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerl
        '
        Me.SplitContainerl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerl.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerl.IsSplitterFixed = True
        Me.SplitContainerl.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerl.Name = "SplitContainerl"
        '
        'SplitContainerl.Panel1
        '
        Me.SplitContainerl.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainerl.Panel2
        '
        Me.SplitContainerl.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainerl.Size = New System.Drawing.Size(794, 652)
        Me.SplitContainerl.SplitterDistance = 305
        Me.SplitContainerl.TabIndex = 19
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TabControl1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.CriteresRecherchePlantes)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.LstPlantes)
        Me.SplitContainer2.Size = New System.Drawing.Size(305, 652)
        Me.SplitContainer2.SplitterDistance = 200
        Me.SplitContainer2.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageMotCle)
        Me.TabControl1.Controls.Add(Me.TabPageParamEau)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(305, 200)
        Me.TabControl1.TabIndex = 19
        '
        'TabPageMotCle
        '
        Me.TabPageMotCle.Controls.Add(Me.lblRechercherDans)
        Me.TabPageMotCle.Controls.Add(Me.cbxCriteresPlante)
        Me.TabPageMotCle.Controls.Add(Me.lblRecherche)
        Me.TabPageMotCle.Controls.Add(Me.txtRecherchePlante)
        Me.TabPageMotCle.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMotCle.Name = "TabPageMotCle"
        Me.TabPageMotCle.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMotCle.Size = New System.Drawing.Size(297, 174)
        Me.TabPageMotCle.TabIndex = 0
        Me.TabPageMotCle.Text = "Recherche par mot clé"
        Me.TabPageMotCle.UseVisualStyleBackColor = True
        '
        'lblRechercherDans
        '
        Me.lblRechercherDans.AutoSize = True
        Me.lblRechercherDans.Location = New System.Drawing.Point(149, 58)
        Me.lblRechercherDans.Name = "lblRechercherDans"
        Me.lblRechercherDans.Size = New System.Drawing.Size(101, 13)
        Me.lblRechercherDans.TabIndex = 12
        Me.lblRechercherDans.Text = "Rechercher dans   :"
        '
        'cbxCriteresPlante
        '
        Me.cbxCriteresPlante.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCriteresPlante.FormattingEnabled = True
        Me.cbxCriteresPlante.Items.AddRange(New Object() {"Nom Scientifique", "Nom Commun", "Origine", "Substrat", "Eclairage", "Croissance", "Emplacement", "Reproduction", "Température", "pH", "GH", "Tous"})
        Me.cbxCriteresPlante.Location = New System.Drawing.Point(152, 74)
        Me.cbxCriteresPlante.Name = "cbxCriteresPlante"
        Me.cbxCriteresPlante.Size = New System.Drawing.Size(140, 21)
        Me.cbxCriteresPlante.TabIndex = 1
        '
        'lblRecherche
        '
        Me.lblRecherche.AutoSize = True
        Me.lblRecherche.Location = New System.Drawing.Point(3, 58)
        Me.lblRecherche.Name = "lblRecherche"
        Me.lblRecherche.Size = New System.Drawing.Size(69, 13)
        Me.lblRecherche.TabIndex = 11
        Me.lblRecherche.Text = "Recherche  :"
        '
        'txtRecherchePlante
        '
        Me.txtRecherchePlante.Location = New System.Drawing.Point(6, 74)
        Me.txtRecherchePlante.Name = "txtRecherchePlante"
        Me.txtRecherchePlante.Size = New System.Drawing.Size(140, 20)
        Me.txtRecherchePlante.TabIndex = 0
        '
        'TabPageParamEau
        '
        Me.TabPageParamEau.Controls.Add(Me.BtnRechercherMultiCriteres)
        Me.TabPageParamEau.Controls.Add(Me.ProgressBar1)
        Me.TabPageParamEau.Controls.Add(Me.txtTaille)
        Me.TabPageParamEau.Controls.Add(Me.txtDurete)
        Me.TabPageParamEau.Controls.Add(Me.txtTemp)
        Me.TabPageParamEau.Controls.Add(Me.txtAcidite)
        Me.TabPageParamEau.Controls.Add(Me.lblTailleMax)
        Me.TabPageParamEau.Controls.Add(Me.lblDurete)
        Me.TabPageParamEau.Controls.Add(Me.lblAciditePH)
        Me.TabPageParamEau.Controls.Add(Me.Label3)
        Me.TabPageParamEau.Location = New System.Drawing.Point(4, 22)
        Me.TabPageParamEau.Name = "TabPageParamEau"
        Me.TabPageParamEau.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageParamEau.Size = New System.Drawing.Size(297, 174)
        Me.TabPageParamEau.TabIndex = 1
        Me.TabPageParamEau.Text = "Recherche par paramètres de l'eau"
        Me.TabPageParamEau.UseVisualStyleBackColor = True
        '
        'BtnRechercherMultiCriteres
        '
        Me.BtnRechercherMultiCriteres.Location = New System.Drawing.Point(6, 148)
        Me.BtnRechercherMultiCriteres.Name = "BtnRechercherMultiCriteres"
        Me.BtnRechercherMultiCriteres.Size = New System.Drawing.Size(285, 23)
        Me.BtnRechercherMultiCriteres.TabIndex = 6
        Me.BtnRechercherMultiCriteres.Text = "&Rechercher"
        Me.BtnRechercherMultiCriteres.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(6, 148)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(285, 23)
        Me.ProgressBar1.TabIndex = 5
        Me.ProgressBar1.Visible = False
        '
        'txtTaille
        '
        Me.txtTaille.Location = New System.Drawing.Point(145, 116)
        Me.txtTaille.Name = "txtTaille"
        Me.txtTaille.Size = New System.Drawing.Size(69, 20)
        Me.txtTaille.TabIndex = 3
        '
        'txtDurete
        '
        Me.txtDurete.Location = New System.Drawing.Point(145, 90)
        Me.txtDurete.Name = "txtDurete"
        Me.txtDurete.Size = New System.Drawing.Size(69, 20)
        Me.txtDurete.TabIndex = 2
        '
        'txtTemp
        '
        Me.txtTemp.Location = New System.Drawing.Point(145, 38)
        Me.txtTemp.Name = "txtTemp"
        Me.txtTemp.Size = New System.Drawing.Size(69, 20)
        Me.txtTemp.TabIndex = 0
        '
        'txtAcidite
        '
        Me.txtAcidite.Location = New System.Drawing.Point(145, 64)
        Me.txtAcidite.Name = "txtAcidite"
        Me.txtAcidite.Size = New System.Drawing.Size(69, 20)
        Me.txtAcidite.TabIndex = 1
        '
        'lblTailleMax
        '
        Me.lblTailleMax.AutoSize = True
        Me.lblTailleMax.Location = New System.Drawing.Point(53, 119)
        Me.lblTailleMax.Name = "lblTailleMax"
        Me.lblTailleMax.Size = New System.Drawing.Size(61, 13)
        Me.lblTailleMax.TabIndex = 4
        Me.lblTailleMax.Text = "Taille (cm) :"
        '
        'lblDurete
        '
        Me.lblDurete.AutoSize = True
        Me.lblDurete.Location = New System.Drawing.Point(53, 93)
        Me.lblDurete.Name = "lblDurete"
        Me.lblDurete.Size = New System.Drawing.Size(80, 13)
        Me.lblDurete.TabIndex = 3
        Me.lblDurete.Text = "Dureté (°GH) : :"
        '
        'lblAciditePH
        '
        Me.lblAciditePH.AutoSize = True
        Me.lblAciditePH.Location = New System.Drawing.Point(53, 67)
        Me.lblAciditePH.Name = "lblAciditePH"
        Me.lblAciditePH.Size = New System.Drawing.Size(62, 13)
        Me.lblAciditePH.TabIndex = 2
        Me.lblAciditePH.Text = "Acidité pH :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(55, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Temp. (°C) :"
        '
        'CriteresRecherchePlantes
        '
        Me.CriteresRecherchePlantes.Location = New System.Drawing.Point(3, 3)
        Me.CriteresRecherchePlantes.Name = "CriteresRecherchePlantes"
        Me.CriteresRecherchePlantes.Size = New System.Drawing.Size(299, 63)
        Me.CriteresRecherchePlantes.TabIndex = 17
        Me.CriteresRecherchePlantes.TabStop = False
        Me.CriteresRecherchePlantes.Text = "Critères de recherche"
        '
        'LstPlantes
        '
        Me.LstPlantes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstPlantes.FormattingEnabled = True
        Me.LstPlantes.Location = New System.Drawing.Point(0, 0)
        Me.LstPlantes.Name = "LstPlantes"
        Me.LstPlantes.Size = New System.Drawing.Size(305, 448)
        Me.LstPlantes.TabIndex = 18
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.richText)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer3.Size = New System.Drawing.Size(485, 652)
        Me.SplitContainer3.SplitterDistance = 200
        Me.SplitContainer3.TabIndex = 0
        '
        'richText
        '
        Me.richText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.richText.Location = New System.Drawing.Point(0, 0)
        Me.richText.Name = "richText"
        Me.richText.ReadOnly = True
        Me.richText.Size = New System.Drawing.Size(485, 200)
        Me.richText.TabIndex = 20
        Me.richText.Text = ""
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblMaximum)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblMinimum)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.gbxPH)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox)
        Me.SplitContainer1.Size = New System.Drawing.Size(485, 448)
        Me.SplitContainer1.SplitterDistance = 95
        Me.SplitContainer1.TabIndex = 33
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblMax)
        Me.GroupBox1.Controls.Add(Me.lblMin)
        Me.GroupBox1.Controls.Add(Me.txtTailleFemelle)
        Me.GroupBox1.Controls.Add(Me.txtTailleMale)
        Me.GroupBox1.Location = New System.Drawing.Point(332, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(111, 73)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Taille (cm)"
        '
        'lblMax
        '
        Me.lblMax.AutoSize = True
        Me.lblMax.Location = New System.Drawing.Point(16, 44)
        Me.lblMax.Name = "lblMax"
        Me.lblMax.Size = New System.Drawing.Size(27, 13)
        Me.lblMax.TabIndex = 11
        Me.lblMax.Text = "Max"
        '
        'lblMin
        '
        Me.lblMin.AutoSize = True
        Me.lblMin.Location = New System.Drawing.Point(19, 19)
        Me.lblMin.Name = "lblMin"
        Me.lblMin.Size = New System.Drawing.Size(24, 13)
        Me.lblMin.TabIndex = 10
        Me.lblMin.Text = "Min"
        '
        'txtTailleFemelle
        '
        Me.txtTailleFemelle.Location = New System.Drawing.Point(55, 41)
        Me.txtTailleFemelle.Name = "txtTailleFemelle"
        Me.txtTailleFemelle.ReadOnly = True
        Me.txtTailleFemelle.Size = New System.Drawing.Size(45, 20)
        Me.txtTailleFemelle.TabIndex = 9
        '
        'txtTailleMale
        '
        Me.txtTailleMale.Location = New System.Drawing.Point(55, 16)
        Me.txtTailleMale.Name = "txtTailleMale"
        Me.txtTailleMale.ReadOnly = True
        Me.txtTailleMale.Size = New System.Drawing.Size(45, 20)
        Me.txtTailleMale.TabIndex = 8
        '
        'lblMaximum
        '
        Me.lblMaximum.AutoSize = True
        Me.lblMaximum.Location = New System.Drawing.Point(40, 61)
        Me.lblMaximum.Name = "lblMaximum"
        Me.lblMaximum.Size = New System.Drawing.Size(51, 13)
        Me.lblMaximum.TabIndex = 37
        Me.lblMaximum.Text = "Maximum"
        '
        'lblMinimum
        '
        Me.lblMinimum.AutoSize = True
        Me.lblMinimum.Location = New System.Drawing.Point(40, 35)
        Me.lblMinimum.Name = "lblMinimum"
        Me.lblMinimum.Size = New System.Drawing.Size(48, 13)
        Me.lblMinimum.TabIndex = 36
        Me.lblMinimum.Text = "Minimum"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtGHMax)
        Me.GroupBox3.Controls.Add(Me.txtGHMin)
        Me.GroupBox3.Location = New System.Drawing.Point(248, 13)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(78, 73)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dureté (GH)"
        '
        'txtGHMax
        '
        Me.txtGHMax.Location = New System.Drawing.Point(17, 45)
        Me.txtGHMax.Name = "txtGHMax"
        Me.txtGHMax.ReadOnly = True
        Me.txtGHMax.Size = New System.Drawing.Size(45, 20)
        Me.txtGHMax.TabIndex = 10
        '
        'txtGHMin
        '
        Me.txtGHMin.Location = New System.Drawing.Point(17, 19)
        Me.txtGHMin.Name = "txtGHMin"
        Me.txtGHMin.ReadOnly = True
        Me.txtGHMin.Size = New System.Drawing.Size(45, 20)
        Me.txtGHMin.TabIndex = 9
        '
        'gbxPH
        '
        Me.gbxPH.Controls.Add(Me.txtPHMax)
        Me.gbxPH.Controls.Add(Me.txtPHMin)
        Me.gbxPH.Location = New System.Drawing.Point(185, 13)
        Me.gbxPH.Name = "gbxPH"
        Me.gbxPH.Size = New System.Drawing.Size(57, 73)
        Me.gbxPH.TabIndex = 34
        Me.gbxPH.TabStop = False
        Me.gbxPH.Text = "PH"
        '
        'txtPHMax
        '
        Me.txtPHMax.Location = New System.Drawing.Point(6, 45)
        Me.txtPHMax.Name = "txtPHMax"
        Me.txtPHMax.ReadOnly = True
        Me.txtPHMax.Size = New System.Drawing.Size(45, 20)
        Me.txtPHMax.TabIndex = 10
        '
        'txtPHMin
        '
        Me.txtPHMin.Location = New System.Drawing.Point(6, 19)
        Me.txtPHMin.Name = "txtPHMin"
        Me.txtPHMin.ReadOnly = True
        Me.txtPHMin.Size = New System.Drawing.Size(45, 20)
        Me.txtPHMin.TabIndex = 9
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtTempMax)
        Me.GroupBox2.Controls.Add(Me.txtTempMin)
        Me.GroupBox2.Location = New System.Drawing.Point(117, 13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(62, 73)
        Me.GroupBox2.TabIndex = 33
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Temp °C"
        '
        'txtTempMax
        '
        Me.txtTempMax.Location = New System.Drawing.Point(8, 45)
        Me.txtTempMax.Name = "txtTempMax"
        Me.txtTempMax.ReadOnly = True
        Me.txtTempMax.Size = New System.Drawing.Size(45, 20)
        Me.txtTempMax.TabIndex = 7
        '
        'txtTempMin
        '
        Me.txtTempMin.Location = New System.Drawing.Point(8, 19)
        Me.txtTempMin.Name = "txtTempMin"
        Me.txtTempMin.ReadOnly = True
        Me.txtTempMin.Size = New System.Drawing.Size(45, 20)
        Me.txtTempMin.TabIndex = 6
        '
        'PictureBox
        '
        Me.PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(485, 349)
        Me.PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox.TabIndex = 35
        Me.PictureBox.TabStop = False
        '
        'ucPlantes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerl)
        Me.Name = "ucPlantes"
        Me.Size = New System.Drawing.Size(794, 652)
        Me.SplitContainerl.Panel1.ResumeLayout(False)
        Me.SplitContainerl.Panel2.ResumeLayout(False)
        Me.SplitContainerl.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageMotCle.ResumeLayout(False)
        Me.TabPageMotCle.PerformLayout()
        Me.TabPageParamEau.ResumeLayout(False)
        Me.TabPageParamEau.PerformLayout()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.gbxPH.ResumeLayout(False)
        Me.gbxPH.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerl As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents CriteresRecherchePlantes As System.Windows.Forms.GroupBox
    Friend WithEvents lblRecherche As System.Windows.Forms.Label
    Friend WithEvents cbxCriteresPlante As System.Windows.Forms.ComboBox
    Friend WithEvents txtRecherchePlante As System.Windows.Forms.TextBox
    Friend WithEvents LstPlantes As System.Windows.Forms.ListBox
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents richText As System.Windows.Forms.RichTextBox
    Friend WithEvents lblRechercherDans As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents lblMin As System.Windows.Forms.Label
    Friend WithEvents txtTailleFemelle As System.Windows.Forms.TextBox
    Friend WithEvents txtTailleMale As System.Windows.Forms.TextBox
    Friend WithEvents lblMaximum As System.Windows.Forms.Label
    Friend WithEvents lblMinimum As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtGHMax As System.Windows.Forms.TextBox
    Friend WithEvents txtGHMin As System.Windows.Forms.TextBox
    Friend WithEvents gbxPH As System.Windows.Forms.GroupBox
    Friend WithEvents txtPHMax As System.Windows.Forms.TextBox
    Friend WithEvents txtPHMin As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTempMax As System.Windows.Forms.TextBox
    Friend WithEvents txtTempMin As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageMotCle As System.Windows.Forms.TabPage
    Friend WithEvents TabPageParamEau As System.Windows.Forms.TabPage
    Friend WithEvents txtTaille As System.Windows.Forms.TextBox
    Friend WithEvents txtDurete As System.Windows.Forms.TextBox
    Friend WithEvents txtTemp As System.Windows.Forms.TextBox
    Friend WithEvents txtAcidite As System.Windows.Forms.TextBox
    Friend WithEvents lblTailleMax As System.Windows.Forms.Label
    Friend WithEvents lblDurete As System.Windows.Forms.Label
    Friend WithEvents lblAciditePH As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents BtnRechercherMultiCriteres As System.Windows.Forms.Button

End Class
