<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainFormVelreTra
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainFormVelreTra))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.tsLbl = New System.Windows.Forms.ToolStripStatusLabel
        Me.tcOnglets = New System.Windows.Forms.TabControl
        Me.TabPagePoissons = New System.Windows.Forms.TabPage
        Me.TabPagePlantes = New System.Windows.Forms.TabPage
        Me.TabPageAlgues = New System.Windows.Forms.TabPage
        Me.TabPageEscargots = New System.Windows.Forms.TabPage
        Me.TabPageCrustaces = New System.Windows.Forms.TabPage
        Me.TabPageMaladies = New System.Windows.Forms.TabPage
        Me.TabPageClubs = New System.Windows.Forms.TabPage
        Me.TabPageProduits = New System.Windows.Forms.TabPage
        Me.TabPageLivres = New System.Windows.Forms.TabPage
        Me.TabPageMagasins = New System.Windows.Forms.TabPage
        Me.TabPageFabricants = New System.Windows.Forms.TabPage
        Me.TabPageCoraux = New System.Windows.Forms.TabPage
        Me.TabPageInvertebresMarins = New System.Windows.Forms.TabPage
        Me.TabPageAPropos = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblV10012 = New System.Windows.Forms.Label
        Me.lblV10011 = New System.Windows.Forms.Label
        Me.lblV10010 = New System.Windows.Forms.Label
        Me.lblV1008 = New System.Windows.Forms.Label
        Me.lblV1007 = New System.Windows.Forms.Label
        Me.lblV1006 = New System.Windows.Forms.Label
        Me.lblV1005 = New System.Windows.Forms.Label
        Me.lblV1004 = New System.Windows.Forms.Label
        Me.lblV1003 = New System.Windows.Forms.Label
        Me.lblV1002 = New System.Windows.Forms.Label
        Me.LabelMaj = New System.Windows.Forms.Label
        Me.ProgressBarTotale = New System.Windows.Forms.ProgressBar
        Me.btnTelecharger = New System.Windows.Forms.Button
        Me.PictureBoxSite = New System.Windows.Forms.PictureBox
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lblHttp = New System.Windows.Forms.Label
        Me.lblVisit = New System.Windows.Forms.Label
        Me.lblAPropos = New System.Windows.Forms.Label
        Me.PictureBoxHeader = New System.Windows.Forms.PictureBox
        Me.lblHttpAquaEauDouceDebutant = New System.Windows.Forms.Label
        Me.lblV1009 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.StatusStrip.SuspendLayout()
        Me.tcOnglets.SuspendLayout()
        Me.TabPageAPropos.SuspendLayout()
        CType(Me.PictureBoxSite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLbl})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 720)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(864, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'tsLbl
        '
        Me.tsLbl.Name = "tsLbl"
        Me.tsLbl.Size = New System.Drawing.Size(16, 17)
        Me.tsLbl.Text = "   "
        '
        'tcOnglets
        '
        Me.tcOnglets.Controls.Add(Me.TabPagePoissons)
        Me.tcOnglets.Controls.Add(Me.TabPagePlantes)
        Me.tcOnglets.Controls.Add(Me.TabPageAlgues)
        Me.tcOnglets.Controls.Add(Me.TabPageEscargots)
        Me.tcOnglets.Controls.Add(Me.TabPageCrustaces)
        Me.tcOnglets.Controls.Add(Me.TabPageMaladies)
        Me.tcOnglets.Controls.Add(Me.TabPageClubs)
        Me.tcOnglets.Controls.Add(Me.TabPageProduits)
        Me.tcOnglets.Controls.Add(Me.TabPageLivres)
        Me.tcOnglets.Controls.Add(Me.TabPageMagasins)
        Me.tcOnglets.Controls.Add(Me.TabPageFabricants)
        Me.tcOnglets.Controls.Add(Me.TabPageCoraux)
        Me.tcOnglets.Controls.Add(Me.TabPageInvertebresMarins)
        Me.tcOnglets.Controls.Add(Me.TabPageAPropos)
        Me.tcOnglets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcOnglets.Location = New System.Drawing.Point(0, 0)
        Me.tcOnglets.Name = "tcOnglets"
        Me.tcOnglets.SelectedIndex = 0
        Me.tcOnglets.Size = New System.Drawing.Size(864, 720)
        Me.tcOnglets.TabIndex = 10
        '
        'TabPagePoissons
        '
        Me.TabPagePoissons.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePoissons.Name = "TabPagePoissons"
        Me.TabPagePoissons.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePoissons.Size = New System.Drawing.Size(856, 694)
        Me.TabPagePoissons.TabIndex = 0
        Me.TabPagePoissons.Text = "Poissons"
        Me.TabPagePoissons.UseVisualStyleBackColor = True
        '
        'TabPagePlantes
        '
        Me.TabPagePlantes.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePlantes.Name = "TabPagePlantes"
        Me.TabPagePlantes.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePlantes.Size = New System.Drawing.Size(856, 694)
        Me.TabPagePlantes.TabIndex = 1
        Me.TabPagePlantes.Text = "Plantes"
        Me.TabPagePlantes.UseVisualStyleBackColor = True
        '
        'TabPageAlgues
        '
        Me.TabPageAlgues.Location = New System.Drawing.Point(4, 22)
        Me.TabPageAlgues.Name = "TabPageAlgues"
        Me.TabPageAlgues.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageAlgues.Size = New System.Drawing.Size(856, 694)
        Me.TabPageAlgues.TabIndex = 4
        Me.TabPageAlgues.Text = "Algues"
        Me.TabPageAlgues.UseVisualStyleBackColor = True
        '
        'TabPageEscargots
        '
        Me.TabPageEscargots.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEscargots.Name = "TabPageEscargots"
        Me.TabPageEscargots.Size = New System.Drawing.Size(856, 694)
        Me.TabPageEscargots.TabIndex = 7
        Me.TabPageEscargots.Text = "Escargots"
        Me.TabPageEscargots.UseVisualStyleBackColor = True
        '
        'TabPageCrustaces
        '
        Me.TabPageCrustaces.Location = New System.Drawing.Point(4, 22)
        Me.TabPageCrustaces.Name = "TabPageCrustaces"
        Me.TabPageCrustaces.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCrustaces.Size = New System.Drawing.Size(856, 694)
        Me.TabPageCrustaces.TabIndex = 6
        Me.TabPageCrustaces.Text = "Crustacés"
        Me.TabPageCrustaces.UseVisualStyleBackColor = True
        '
        'TabPageMaladies
        '
        Me.TabPageMaladies.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMaladies.Name = "TabPageMaladies"
        Me.TabPageMaladies.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMaladies.Size = New System.Drawing.Size(856, 694)
        Me.TabPageMaladies.TabIndex = 11
        Me.TabPageMaladies.Text = "Maladies"
        Me.TabPageMaladies.UseVisualStyleBackColor = True
        '
        'TabPageClubs
        '
        Me.TabPageClubs.Location = New System.Drawing.Point(4, 22)
        Me.TabPageClubs.Name = "TabPageClubs"
        Me.TabPageClubs.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageClubs.Size = New System.Drawing.Size(856, 694)
        Me.TabPageClubs.TabIndex = 5
        Me.TabPageClubs.Text = "Clubs"
        Me.TabPageClubs.UseVisualStyleBackColor = True
        '
        'TabPageProduits
        '
        Me.TabPageProduits.Location = New System.Drawing.Point(4, 22)
        Me.TabPageProduits.Name = "TabPageProduits"
        Me.TabPageProduits.Size = New System.Drawing.Size(856, 694)
        Me.TabPageProduits.TabIndex = 12
        Me.TabPageProduits.Text = "Produits"
        Me.TabPageProduits.UseVisualStyleBackColor = True
        '
        'TabPageLivres
        '
        Me.TabPageLivres.Location = New System.Drawing.Point(4, 22)
        Me.TabPageLivres.Name = "TabPageLivres"
        Me.TabPageLivres.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLivres.Size = New System.Drawing.Size(856, 694)
        Me.TabPageLivres.TabIndex = 9
        Me.TabPageLivres.Text = "Livres"
        Me.TabPageLivres.UseVisualStyleBackColor = True
        '
        'TabPageMagasins
        '
        Me.TabPageMagasins.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMagasins.Name = "TabPageMagasins"
        Me.TabPageMagasins.Size = New System.Drawing.Size(856, 694)
        Me.TabPageMagasins.TabIndex = 10
        Me.TabPageMagasins.Text = "Magasins"
        Me.TabPageMagasins.UseVisualStyleBackColor = True
        '
        'TabPageFabricants
        '
        Me.TabPageFabricants.Location = New System.Drawing.Point(4, 22)
        Me.TabPageFabricants.Name = "TabPageFabricants"
        Me.TabPageFabricants.Size = New System.Drawing.Size(856, 694)
        Me.TabPageFabricants.TabIndex = 8
        Me.TabPageFabricants.Text = "Fabricants"
        Me.TabPageFabricants.UseVisualStyleBackColor = True
        '
        'TabPageCoraux
        '
        Me.TabPageCoraux.Location = New System.Drawing.Point(4, 22)
        Me.TabPageCoraux.Name = "TabPageCoraux"
        Me.TabPageCoraux.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCoraux.Size = New System.Drawing.Size(856, 694)
        Me.TabPageCoraux.TabIndex = 13
        Me.TabPageCoraux.Text = "Coraux"
        Me.TabPageCoraux.UseVisualStyleBackColor = True
        '
        'TabPageInvertebresMarins
        '
        Me.TabPageInvertebresMarins.Location = New System.Drawing.Point(4, 22)
        Me.TabPageInvertebresMarins.Name = "TabPageInvertebresMarins"
        Me.TabPageInvertebresMarins.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageInvertebresMarins.Size = New System.Drawing.Size(856, 694)
        Me.TabPageInvertebresMarins.TabIndex = 14
        Me.TabPageInvertebresMarins.Text = "Invertébrés marins"
        Me.TabPageInvertebresMarins.UseVisualStyleBackColor = True
        '
        'TabPageAPropos
        '
        Me.TabPageAPropos.Controls.Add(Me.Label3)
        Me.TabPageAPropos.Controls.Add(Me.Label1)
        Me.TabPageAPropos.Controls.Add(Me.lblV10012)
        Me.TabPageAPropos.Controls.Add(Me.lblV10011)
        Me.TabPageAPropos.Controls.Add(Me.lblV10010)
        Me.TabPageAPropos.Controls.Add(Me.lblV1008)
        Me.TabPageAPropos.Controls.Add(Me.lblV1007)
        Me.TabPageAPropos.Controls.Add(Me.lblV1006)
        Me.TabPageAPropos.Controls.Add(Me.lblV1005)
        Me.TabPageAPropos.Controls.Add(Me.lblV1004)
        Me.TabPageAPropos.Controls.Add(Me.lblV1003)
        Me.TabPageAPropos.Controls.Add(Me.lblV1002)
        Me.TabPageAPropos.Controls.Add(Me.LabelMaj)
        Me.TabPageAPropos.Controls.Add(Me.ProgressBarTotale)
        Me.TabPageAPropos.Controls.Add(Me.btnTelecharger)
        Me.TabPageAPropos.Controls.Add(Me.PictureBoxSite)
        Me.TabPageAPropos.Controls.Add(Me.lblVersion)
        Me.TabPageAPropos.Controls.Add(Me.lblEmail)
        Me.TabPageAPropos.Controls.Add(Me.lblHttp)
        Me.TabPageAPropos.Controls.Add(Me.lblVisit)
        Me.TabPageAPropos.Controls.Add(Me.lblAPropos)
        Me.TabPageAPropos.Controls.Add(Me.PictureBoxHeader)
        Me.TabPageAPropos.Controls.Add(Me.lblHttpAquaEauDouceDebutant)
        Me.TabPageAPropos.Controls.Add(Me.lblV1009)
        Me.TabPageAPropos.Location = New System.Drawing.Point(4, 22)
        Me.TabPageAPropos.Name = "TabPageAPropos"
        Me.TabPageAPropos.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageAPropos.Size = New System.Drawing.Size(856, 694)
        Me.TabPageAPropos.TabIndex = 2
        Me.TabPageAPropos.Text = "A Propos"
        Me.TabPageAPropos.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 292)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(354, 16)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Version 2.13.9.0 : Ajout des invertébrés marins (25/09/2013)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 313)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(517, 16)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Version 2.12.1.0 : Nouvelle gestion de la base de données Aquabase.org (18/01/2012" & _
            ")"
        '
        'lblV10012
        '
        Me.lblV10012.AutoSize = True
        Me.lblV10012.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV10012.Location = New System.Drawing.Point(14, 335)
        Me.lblV10012.Name = "lblV10012"
        Me.lblV10012.Size = New System.Drawing.Size(641, 16)
        Me.lblV10012.TabIndex = 44
        Me.lblV10012.Text = "Version 1.0.0.12 : Correction bug sur la taille maximum des poissons. Merci Marc " & _
            "pour les tests (03/05/2010)"
        '
        'lblV10011
        '
        Me.lblV10011.AutoSize = True
        Me.lblV10011.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV10011.Location = New System.Drawing.Point(14, 358)
        Me.lblV10011.Name = "lblV10011"
        Me.lblV10011.Size = New System.Drawing.Size(668, 16)
        Me.lblV10011.TabIndex = 43
        Me.lblV10011.Text = "Version 1.0.0.11 : Recherche par onglet suivant un mot clé ou des paramètres sur l" & _
            "'eau. Merci Marc (30/04/2010)"
        '
        'lblV10010
        '
        Me.lblV10010.AutoSize = True
        Me.lblV10010.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV10010.Location = New System.Drawing.Point(14, 382)
        Me.lblV10010.Name = "lblV10010"
        Me.lblV10010.Size = New System.Drawing.Size(690, 16)
        Me.lblV10010.TabIndex = 42
        Me.lblV10010.Text = "Version 1.0.0.10 : Recherche sur la température, pH et GH pour les poissons et les" & _
            " plantes. Merci Marc (29/04/2010)"
        '
        'lblV1008
        '
        Me.lblV1008.AutoSize = True
        Me.lblV1008.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV1008.Location = New System.Drawing.Point(13, 439)
        Me.lblV1008.Name = "lblV1008"
        Me.lblV1008.Size = New System.Drawing.Size(754, 32)
        Me.lblV1008.TabIndex = 39
        Me.lblV1008.Text = resources.GetString("lblV1008.Text")
        '
        'lblV1007
        '
        Me.lblV1007.AutoSize = True
        Me.lblV1007.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV1007.Location = New System.Drawing.Point(13, 474)
        Me.lblV1007.Name = "lblV1007"
        Me.lblV1007.Size = New System.Drawing.Size(455, 16)
        Me.lblV1007.TabIndex = 38
        Me.lblV1007.Text = "Version 1.0.0.7 : Correction affichage des images des poissons (01/04/2009)"
        '
        'lblV1006
        '
        Me.lblV1006.AutoSize = True
        Me.lblV1006.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV1006.Location = New System.Drawing.Point(13, 496)
        Me.lblV1006.Name = "lblV1006"
        Me.lblV1006.Size = New System.Drawing.Size(647, 16)
        Me.lblV1006.TabIndex = 37
        Me.lblV1006.Text = "Version 1.0.0.6 : Grosse optimisation d'affichage des photos des poissons suite à " & _
            "des blocages intempestifs"
        '
        'lblV1005
        '
        Me.lblV1005.AutoSize = True
        Me.lblV1005.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV1005.Location = New System.Drawing.Point(13, 517)
        Me.lblV1005.Name = "lblV1005"
        Me.lblV1005.Size = New System.Drawing.Size(732, 16)
        Me.lblV1005.TabIndex = 36
        Me.lblV1005.Text = "Version 1.0.0.5 : Problème d'affichage des photos en mode recherche et optimisatio" & _
            "n d'affichage des photos des poissons"
        '
        'lblV1004
        '
        Me.lblV1004.AutoSize = True
        Me.lblV1004.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV1004.Location = New System.Drawing.Point(13, 539)
        Me.lblV1004.Name = "lblV1004"
        Me.lblV1004.Size = New System.Drawing.Size(400, 16)
        Me.lblV1004.TabIndex = 35
        Me.lblV1004.Text = "Version 1.0.0.4 : Optimisation d'affichage des photos des poissons"
        '
        'lblV1003
        '
        Me.lblV1003.AutoSize = True
        Me.lblV1003.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV1003.Location = New System.Drawing.Point(13, 561)
        Me.lblV1003.Name = "lblV1003"
        Me.lblV1003.Size = New System.Drawing.Size(601, 16)
        Me.lblV1003.TabIndex = 34
        Me.lblV1003.Text = "Version 1.0.0.3 : Ajout des photos pour chaque poisson grâce à un accès Internet vi" & _
            "a Google Images"
        '
        'lblV1002
        '
        Me.lblV1002.AutoSize = True
        Me.lblV1002.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV1002.Location = New System.Drawing.Point(13, 582)
        Me.lblV1002.Name = "lblV1002"
        Me.lblV1002.Size = New System.Drawing.Size(405, 16)
        Me.lblV1002.TabIndex = 33
        Me.lblV1002.Text = "Version 1.0.0.2 : Correction Chemin d'accès des bases de données"
        '
        'LabelMaj
        '
        Me.LabelMaj.AutoSize = True
        Me.LabelMaj.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMaj.Location = New System.Drawing.Point(13, 271)
        Me.LabelMaj.Name = "LabelMaj"
        Me.LabelMaj.Size = New System.Drawing.Size(236, 20)
        Me.LabelMaj.TabIndex = 31
        Me.LabelMaj.Text = "Historique des mises à jour :"
        '
        'ProgressBarTotale
        '
        Me.ProgressBarTotale.Location = New System.Drawing.Point(450, 659)
        Me.ProgressBarTotale.Maximum = 11
        Me.ProgressBarTotale.Name = "ProgressBarTotale"
        Me.ProgressBarTotale.Size = New System.Drawing.Size(324, 23)
        Me.ProgressBarTotale.TabIndex = 29
        Me.ProgressBarTotale.Visible = False
        '
        'btnTelecharger
        '
        Me.btnTelecharger.Location = New System.Drawing.Point(488, 630)
        Me.btnTelecharger.Name = "btnTelecharger"
        Me.btnTelecharger.Size = New System.Drawing.Size(248, 23)
        Me.btnTelecharger.TabIndex = 28
        Me.btnTelecharger.Text = "Télécharger les nouvelles bases de données"
        Me.btnTelecharger.UseVisualStyleBackColor = True
        Me.btnTelecharger.Visible = False
        '
        'PictureBoxSite
        '
        Me.PictureBoxSite.BackgroundImage = My.Resources.Resources.banniere
        Me.PictureBoxSite.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxSite.Location = New System.Drawing.Point(16, 601)
        Me.PictureBoxSite.Name = "PictureBoxSite"
        Me.PictureBoxSite.Size = New System.Drawing.Size(423, 106)
        Me.PictureBoxSite.TabIndex = 12
        Me.PictureBoxSite.TabStop = False
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(221, 16)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(55, 16)
        Me.lblVersion.TabIndex = 11
        Me.lblVersion.Text = "Label1"
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.ForeColor = System.Drawing.Color.Blue
        Me.lblEmail.Location = New System.Drawing.Point(552, 172)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(129, 15)
        Me.lblEmail.TabIndex = 6
        Me.lblEmail.Text = "obmetor@mail.example"
        '
        'lblHttp
        '
        Me.lblHttp.AutoSize = True
        Me.lblHttp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHttp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHttp.ForeColor = System.Drawing.Color.Blue
        Me.lblHttp.Location = New System.Drawing.Point(14, 247)
        Me.lblHttp.Name = "lblHttp"
        Me.lblHttp.Size = New System.Drawing.Size(161, 15)
        Me.lblHttp.TabIndex = 9
        Me.lblHttp.Text = "http://www.obmetor.example"
        '
        'lblVisit
        '
        Me.lblVisit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVisit.Location = New System.Drawing.Point(14, 212)
        Me.lblVisit.Name = "lblVisit"
        Me.lblVisit.Size = New System.Drawing.Size(765, 46)
        Me.lblVisit.TabIndex = 8
        Me.lblVisit.Text = "Label1"
        '
        'lblAPropos
        '
        Me.lblAPropos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAPropos.Location = New System.Drawing.Point(13, 109)
        Me.lblAPropos.Name = "lblAPropos"
        Me.lblAPropos.Size = New System.Drawing.Size(765, 123)
        Me.lblAPropos.TabIndex = 7
        Me.lblAPropos.Text = "Label2"
        '
        'PictureBoxHeader
        '
        Me.PictureBoxHeader.BackgroundImage = CType(resources.GetObject("PictureBoxHeader.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxHeader.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxHeader.Location = New System.Drawing.Point(17, 16)
        Me.PictureBoxHeader.Name = "PictureBoxHeader"
        Me.PictureBoxHeader.Size = New System.Drawing.Size(188, 80)
        Me.PictureBoxHeader.TabIndex = 10
        Me.PictureBoxHeader.TabStop = False
        '
        'lblHttpAquaEauDouceDebutant
        '
        Me.lblHttpAquaEauDouceDebutant.AutoSize = True
        Me.lblHttpAquaEauDouceDebutant.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHttpAquaEauDouceDebutant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHttpAquaEauDouceDebutant.ForeColor = System.Drawing.Color.Blue
        Me.lblHttpAquaEauDouceDebutant.Location = New System.Drawing.Point(203, 419)
        Me.lblHttpAquaEauDouceDebutant.Name = "lblHttpAquaEauDouceDebutant"
        Me.lblHttpAquaEauDouceDebutant.Size = New System.Drawing.Size(241, 15)
        Me.lblHttpAquaEauDouceDebutant.TabIndex = 41
        Me.lblHttpAquaEauDouceDebutant.Text = "http://site-ami.example"
        '
        'lblV1009
        '
        Me.lblV1009.AutoSize = True
        Me.lblV1009.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV1009.Location = New System.Drawing.Point(13, 404)
        Me.lblV1009.Name = "lblV1009"
        Me.lblV1009.Size = New System.Drawing.Size(754, 32)
        Me.lblV1009.TabIndex = 40
        Me.lblV1009.Text = resources.GetString("lblV1009.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Filtre  :"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Nom Sci", "Nom Commun", "Tous"})
        Me.ComboBox1.Location = New System.Drawing.Point(182, 35)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(139, 21)
        Me.ComboBox1.TabIndex = 10
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 35)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(170, 20)
        Me.TextBox1.TabIndex = 9
        '
        'mainFormVelreTra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(864, 742)
        Me.Controls.Add(Me.tcOnglets)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(810, 558)
        Me.Name = "mainFormVelreTra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VelreTra"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.tcOnglets.ResumeLayout(False)
        Me.TabPageAPropos.ResumeLayout(False)
        Me.TabPageAPropos.PerformLayout()
        CType(Me.PictureBoxSite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents tcOnglets As System.Windows.Forms.TabControl
    Friend WithEvents TabPagePoissons As System.Windows.Forms.TabPage
    Friend WithEvents TabPagePlantes As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPageAPropos As System.Windows.Forms.TabPage
    Friend WithEvents TabPageAlgues As System.Windows.Forms.TabPage
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblHttp As System.Windows.Forms.Label
    Friend WithEvents lblVisit As System.Windows.Forms.Label
    Friend WithEvents lblAPropos As System.Windows.Forms.Label
    Friend WithEvents PictureBoxHeader As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSite As System.Windows.Forms.PictureBox
    Friend WithEvents TabPageClubs As System.Windows.Forms.TabPage
    Friend WithEvents TabPageCrustaces As System.Windows.Forms.TabPage
    Friend WithEvents TabPageEscargots As System.Windows.Forms.TabPage
    Friend WithEvents TabPageFabricants As System.Windows.Forms.TabPage
    Friend WithEvents TabPageLivres As System.Windows.Forms.TabPage
    Friend WithEvents TabPageMagasins As System.Windows.Forms.TabPage
    Friend WithEvents TabPageMaladies As System.Windows.Forms.TabPage
    Friend WithEvents TabPageProduits As System.Windows.Forms.TabPage
    Friend WithEvents btnTelecharger As System.Windows.Forms.Button
    Friend WithEvents ProgressBarTotale As System.Windows.Forms.ProgressBar
    Friend WithEvents tsLbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LabelMaj As System.Windows.Forms.Label
    Friend WithEvents lblV1003 As System.Windows.Forms.Label
    Friend WithEvents lblV1002 As System.Windows.Forms.Label
    Friend WithEvents lblV1004 As System.Windows.Forms.Label
    Friend WithEvents lblV1005 As System.Windows.Forms.Label
    Friend WithEvents lblV1006 As System.Windows.Forms.Label
    Friend WithEvents lblV1007 As System.Windows.Forms.Label
    Friend WithEvents lblV1008 As System.Windows.Forms.Label
    Friend WithEvents lblV1009 As System.Windows.Forms.Label
    Friend WithEvents lblHttpAquaEauDouceDebutant As System.Windows.Forms.Label
    Friend WithEvents lblV10010 As System.Windows.Forms.Label
    Friend WithEvents lblV10011 As System.Windows.Forms.Label
    Friend WithEvents lblV10012 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPageCoraux As System.Windows.Forms.TabPage
    Friend WithEvents TabPageInvertebresMarins As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
