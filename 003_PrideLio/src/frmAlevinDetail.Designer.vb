<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlevinDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlevinDetail))
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblCommentaires = New System.Windows.Forms.Label()
        Me.lblNom = New System.Windows.Forms.Label()
        Me.txtNom = New System.Windows.Forms.TextBox()
        Me.cbxAquarium = New System.Windows.Forms.ComboBox()
        Me.lblAquarium = New System.Windows.Forms.Label()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.gbxPhoto = New System.Windows.Forms.GroupBox()
        Me.linkGoogleImage = New System.Windows.Forms.LinkLabel()
        Me.btnPhoto = New System.Windows.Forms.Button()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.cbxSexe = New System.Windows.Forms.ComboBox()
        Me.txtTaille = New System.Windows.Forms.NumericUpDown()
        Me.lblCm = New System.Windows.Forms.Label()
        Me.lblQuantite = New System.Windows.Forms.Label()
        Me.txtQuantite = New System.Windows.Forms.NumericUpDown()
        Me.lblNomSci = New System.Windows.Forms.Label()
        Me.cbxNomSci = New System.Windows.Forms.ComboBox()
        Me.btnRechercherNomSciSuivant = New System.Windows.Forms.Button()
        Me.txtNomCommun = New System.Windows.Forms.TextBox()
        Me.lblNomCommun = New System.Windows.Forms.Label()
        Me.lblSexe = New System.Windows.Forms.Label()
        Me.lblTaille = New System.Windows.Forms.Label()
        Me.btnRechercherNomSciPrecedent = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnDetails = New System.Windows.Forms.Button()
        Me.cbxMere = New System.Windows.Forms.ComboBox()
        Me.cbxPere = New System.Windows.Forms.ComboBox()
        Me.lblPere = New System.Windows.Forms.Label()
        Me.lblMere = New System.Windows.Forms.Label()
        Me.btnPere = New System.Windows.Forms.Button()
        Me.btnMere = New System.Windows.Forms.Button()
        Me.ofdPhoto = New System.Windows.Forms.OpenFileDialog()
        Me.UcCommentaires = New Obmetor.Common.UcRichTextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxPhoto.SuspendLayout()
        CType(Me.txtTaille, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQuantite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(252, 228)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(200, 20)
        Me.dtpDate.TabIndex = 25
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDate.Location = New System.Drawing.Point(165, 232)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(87, 13)
        Me.lblDate.TabIndex = 24
        Me.lblDate.Text = "Date naissance :"
        '
        'lblCommentaires
        '
        Me.lblCommentaires.AutoSize = True
        Me.lblCommentaires.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCommentaires.Location = New System.Drawing.Point(162, 286)
        Me.lblCommentaires.Name = "lblCommentaires"
        Me.lblCommentaires.Size = New System.Drawing.Size(79, 13)
        Me.lblCommentaires.TabIndex = 26
        Me.lblCommentaires.Text = "Commentaires :"
        '
        'lblNom
        '
        Me.lblNom.AutoSize = True
        Me.lblNom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNom.Location = New System.Drawing.Point(165, 15)
        Me.lblNom.Name = "lblNom"
        Me.lblNom.Size = New System.Drawing.Size(35, 13)
        Me.lblNom.TabIndex = 0
        Me.lblNom.Text = "Nom :"
        '
        'txtNom
        '
        Me.txtNom.Location = New System.Drawing.Point(233, 12)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(268, 20)
        Me.txtNom.TabIndex = 1
        '
        'cbxAquarium
        '
        Me.cbxAquarium.DisplayMember = "numIdAqua"
        Me.cbxAquarium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAquarium.FormattingEnabled = True
        Me.cbxAquarium.Location = New System.Drawing.Point(252, 92)
        Me.cbxAquarium.Name = "cbxAquarium"
        Me.cbxAquarium.Size = New System.Drawing.Size(249, 21)
        Me.cbxAquarium.TabIndex = 12
        Me.cbxAquarium.ValueMember = "numIdAqua"
        '
        'lblAquarium
        '
        Me.lblAquarium.AutoSize = True
        Me.lblAquarium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAquarium.Location = New System.Drawing.Point(165, 95)
        Me.lblAquarium.Name = "lblAquarium"
        Me.lblAquarium.Size = New System.Drawing.Size(57, 13)
        Me.lblAquarium.TabIndex = 11
        Me.lblAquarium.Text = "Aquarium :"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'gbxPhoto
        '
        Me.gbxPhoto.Controls.Add(Me.linkGoogleImage)
        Me.gbxPhoto.Controls.Add(Me.btnPhoto)
        Me.gbxPhoto.Location = New System.Drawing.Point(507, 92)
        Me.gbxPhoto.Name = "gbxPhoto"
        Me.gbxPhoto.Size = New System.Drawing.Size(220, 185)
        Me.gbxPhoto.TabIndex = 28
        Me.gbxPhoto.TabStop = False
        Me.gbxPhoto.Text = "Photo"
        '
        'linkGoogleImage
        '
        Me.linkGoogleImage.AutoSize = True
        Me.linkGoogleImage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.linkGoogleImage.Location = New System.Drawing.Point(44, 0)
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
        Me.btnPhoto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnPhoto.Location = New System.Drawing.Point(3, 16)
        Me.btnPhoto.Name = "btnPhoto"
        Me.btnPhoto.Size = New System.Drawing.Size(214, 166)
        Me.btnPhoto.TabIndex = 1
        Me.btnPhoto.Text = "Cliquez pour ajouter ou modifier une photo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Si vous n'avez" & _
    " pas de photo, cliquez sur Google Images et vous pourrez sélectionner une photo s" & _
    "ur Internet"
        Me.btnPhoto.UseVisualStyleBackColor = True
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Image = Global.PrideLio.My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnEnregistrer.Location = New System.Drawing.Point(569, 372)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(85, 30)
        Me.btnEnregistrer.TabIndex = 29
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = Global.PrideLio.My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQuitter.Location = New System.Drawing.Point(660, 372)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 30
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'cbxSexe
        '
        Me.cbxSexe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSexe.FormattingEnabled = True
        Me.cbxSexe.Location = New System.Drawing.Point(252, 175)
        Me.cbxSexe.Name = "cbxSexe"
        Me.cbxSexe.Size = New System.Drawing.Size(164, 21)
        Me.cbxSexe.TabIndex = 20
        '
        'txtTaille
        '
        Me.txtTaille.Location = New System.Drawing.Point(252, 202)
        Me.txtTaille.Name = "txtTaille"
        Me.txtTaille.Size = New System.Drawing.Size(69, 20)
        Me.txtTaille.TabIndex = 22
        '
        'lblCm
        '
        Me.lblCm.AutoSize = True
        Me.lblCm.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCm.Location = New System.Drawing.Point(329, 204)
        Me.lblCm.Name = "lblCm"
        Me.lblCm.Size = New System.Drawing.Size(21, 13)
        Me.lblCm.TabIndex = 23
        Me.lblCm.Text = "cm"
        '
        'lblQuantite
        '
        Me.lblQuantite.AutoSize = True
        Me.lblQuantite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblQuantite.Location = New System.Drawing.Point(599, 14)
        Me.lblQuantite.Name = "lblQuantite"
        Me.lblQuantite.Size = New System.Drawing.Size(53, 13)
        Me.lblQuantite.TabIndex = 2
        Me.lblQuantite.Text = "Quantité :"
        '
        'txtQuantite
        '
        Me.txtQuantite.Location = New System.Drawing.Point(658, 12)
        Me.txtQuantite.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtQuantite.Name = "txtQuantite"
        Me.txtQuantite.Size = New System.Drawing.Size(69, 20)
        Me.txtQuantite.TabIndex = 3
        Me.txtQuantite.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblNomSci
        '
        Me.lblNomSci.AutoSize = True
        Me.lblNomSci.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNomSci.Location = New System.Drawing.Point(165, 41)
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
        Me.cbxNomSci.Location = New System.Drawing.Point(295, 38)
        Me.cbxNomSci.Name = "cbxNomSci"
        Me.cbxNomSci.Size = New System.Drawing.Size(359, 21)
        Me.cbxNomSci.TabIndex = 6
        Me.cbxNomSci.ValueMember = "nomSci"
        '
        'btnRechercherNomSciSuivant
        '
        Me.btnRechercherNomSciSuivant.Image = Global.PrideLio.My.Resources.Resources.FlecheForward
        Me.btnRechercherNomSciSuivant.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRechercherNomSciSuivant.Location = New System.Drawing.Point(660, 37)
        Me.btnRechercherNomSciSuivant.Name = "btnRechercherNomSciSuivant"
        Me.btnRechercherNomSciSuivant.Size = New System.Drawing.Size(27, 23)
        Me.btnRechercherNomSciSuivant.TabIndex = 7
        Me.btnRechercherNomSciSuivant.UseVisualStyleBackColor = True
        '
        'txtNomCommun
        '
        Me.txtNomCommun.Enabled = False
        Me.txtNomCommun.Location = New System.Drawing.Point(252, 66)
        Me.txtNomCommun.Name = "txtNomCommun"
        Me.txtNomCommun.Size = New System.Drawing.Size(475, 20)
        Me.txtNomCommun.TabIndex = 10
        '
        'lblNomCommun
        '
        Me.lblNomCommun.AutoSize = True
        Me.lblNomCommun.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNomCommun.Location = New System.Drawing.Point(165, 69)
        Me.lblNomCommun.Name = "lblNomCommun"
        Me.lblNomCommun.Size = New System.Drawing.Size(78, 13)
        Me.lblNomCommun.TabIndex = 9
        Me.lblNomCommun.Text = "Nom commun :"
        '
        'lblSexe
        '
        Me.lblSexe.AutoSize = True
        Me.lblSexe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSexe.Location = New System.Drawing.Point(165, 178)
        Me.lblSexe.Name = "lblSexe"
        Me.lblSexe.Size = New System.Drawing.Size(37, 13)
        Me.lblSexe.TabIndex = 19
        Me.lblSexe.Text = "Sexe :"
        '
        'lblTaille
        '
        Me.lblTaille.AutoSize = True
        Me.lblTaille.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTaille.Location = New System.Drawing.Point(165, 204)
        Me.lblTaille.Name = "lblTaille"
        Me.lblTaille.Size = New System.Drawing.Size(38, 13)
        Me.lblTaille.TabIndex = 21
        Me.lblTaille.Text = "Taille :"
        '
        'btnRechercherNomSciPrecedent
        '
        Me.btnRechercherNomSciPrecedent.Image = Global.PrideLio.My.Resources.Resources.FlecheBack
        Me.btnRechercherNomSciPrecedent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRechercherNomSciPrecedent.Location = New System.Drawing.Point(262, 37)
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
        Me.Panel1.Size = New System.Drawing.Size(153, 406)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PrideLio.My.Resources.Resources.alevins
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'btnDetails
        '
        Me.btnDetails.Image = CType(resources.GetObject("btnDetails.Image"), System.Drawing.Image)
        Me.btnDetails.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnDetails.Location = New System.Drawing.Point(693, 37)
        Me.btnDetails.Name = "btnDetails"
        Me.btnDetails.Size = New System.Drawing.Size(25, 23)
        Me.btnDetails.TabIndex = 8
        Me.ToolTip.SetToolTip(Me.btnDetails, "Visualiser")
        Me.btnDetails.UseVisualStyleBackColor = True
        '
        'cbxMere
        '
        Me.cbxMere.DisplayMember = "numIdPoisson"
        Me.cbxMere.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMere.FormattingEnabled = True
        Me.cbxMere.Location = New System.Drawing.Point(252, 148)
        Me.cbxMere.Name = "cbxMere"
        Me.cbxMere.Size = New System.Drawing.Size(220, 21)
        Me.cbxMere.TabIndex = 17
        Me.cbxMere.ValueMember = "numIdPoisson"
        '
        'cbxPere
        '
        Me.cbxPere.DisplayMember = "numIdPoisson"
        Me.cbxPere.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPere.FormattingEnabled = True
        Me.cbxPere.Location = New System.Drawing.Point(252, 121)
        Me.cbxPere.Name = "cbxPere"
        Me.cbxPere.Size = New System.Drawing.Size(220, 21)
        Me.cbxPere.TabIndex = 14
        Me.cbxPere.ValueMember = "numIdPoisson"
        '
        'lblPere
        '
        Me.lblPere.AutoSize = True
        Me.lblPere.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPere.Location = New System.Drawing.Point(165, 124)
        Me.lblPere.Name = "lblPere"
        Me.lblPere.Size = New System.Drawing.Size(35, 13)
        Me.lblPere.TabIndex = 13
        Me.lblPere.Text = "Père :"
        '
        'lblMere
        '
        Me.lblMere.AutoSize = True
        Me.lblMere.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMere.Location = New System.Drawing.Point(165, 151)
        Me.lblMere.Name = "lblMere"
        Me.lblMere.Size = New System.Drawing.Size(37, 13)
        Me.lblMere.TabIndex = 16
        Me.lblMere.Text = "Mère :"
        '
        'btnPere
        '
        Me.btnPere.Image = Global.PrideLio.My.Resources.Resources.Eye
        Me.btnPere.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnPere.Location = New System.Drawing.Point(476, 119)
        Me.btnPere.Name = "btnPere"
        Me.btnPere.Size = New System.Drawing.Size(25, 23)
        Me.btnPere.TabIndex = 15
        Me.ToolTip.SetToolTip(Me.btnPere, "Visualiser")
        Me.btnPere.UseVisualStyleBackColor = True
        '
        'btnMere
        '
        Me.btnMere.Image = CType(resources.GetObject("btnMere.Image"), System.Drawing.Image)
        Me.btnMere.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMere.Location = New System.Drawing.Point(476, 146)
        Me.btnMere.Name = "btnMere"
        Me.btnMere.Size = New System.Drawing.Size(25, 23)
        Me.btnMere.TabIndex = 18
        Me.ToolTip.SetToolTip(Me.btnMere, "Visualiser")
        Me.btnMere.UseVisualStyleBackColor = True
        '
        'ofdPhoto
        '
        Me.ofdPhoto.FileName = "OpenFileDialog1"
        '
        'UcCommentaires
        '
        Me.UcCommentaires.Location = New System.Drawing.Point(247, 283)
        Me.UcCommentaires.Name = "UcCommentaires"
        Me.UcCommentaires.Size = New System.Drawing.Size(477, 83)
        Me.UcCommentaires.TabIndex = 27
        '
        'ToolTip
        '
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'frmAlevinDetail
        '
        Me.AcceptButton = Me.btnEnregistrer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(739, 430)
        Me.Controls.Add(Me.UcCommentaires)
        Me.Controls.Add(Me.btnMere)
        Me.Controls.Add(Me.btnPere)
        Me.Controls.Add(Me.lblMere)
        Me.Controls.Add(Me.lblPere)
        Me.Controls.Add(Me.cbxPere)
        Me.Controls.Add(Me.cbxMere)
        Me.Controls.Add(Me.btnDetails)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnRechercherNomSciPrecedent)
        Me.Controls.Add(Me.lblTaille)
        Me.Controls.Add(Me.lblSexe)
        Me.Controls.Add(Me.lblNomCommun)
        Me.Controls.Add(Me.txtNomCommun)
        Me.Controls.Add(Me.btnRechercherNomSciSuivant)
        Me.Controls.Add(Me.cbxNomSci)
        Me.Controls.Add(Me.lblNomSci)
        Me.Controls.Add(Me.txtQuantite)
        Me.Controls.Add(Me.lblQuantite)
        Me.Controls.Add(Me.lblCm)
        Me.Controls.Add(Me.txtTaille)
        Me.Controls.Add(Me.cbxSexe)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.gbxPhoto)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.lblAquarium)
        Me.Controls.Add(Me.cbxAquarium)
        Me.Controls.Add(Me.txtNom)
        Me.Controls.Add(Me.lblNom)
        Me.Controls.Add(Me.lblCommentaires)
        Me.Controls.Add(Me.lblDate)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAlevinDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Alevin"
        Me.Controls.SetChildIndex(Me.lblDate, 0)
        Me.Controls.SetChildIndex(Me.lblCommentaires, 0)
        Me.Controls.SetChildIndex(Me.lblNom, 0)
        Me.Controls.SetChildIndex(Me.txtNom, 0)
        Me.Controls.SetChildIndex(Me.cbxAquarium, 0)
        Me.Controls.SetChildIndex(Me.lblAquarium, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.btnEnregistrer, 0)
        Me.Controls.SetChildIndex(Me.gbxPhoto, 0)
        Me.Controls.SetChildIndex(Me.dtpDate, 0)
        Me.Controls.SetChildIndex(Me.cbxSexe, 0)
        Me.Controls.SetChildIndex(Me.txtTaille, 0)
        Me.Controls.SetChildIndex(Me.lblCm, 0)
        Me.Controls.SetChildIndex(Me.lblQuantite, 0)
        Me.Controls.SetChildIndex(Me.txtQuantite, 0)
        Me.Controls.SetChildIndex(Me.lblNomSci, 0)
        Me.Controls.SetChildIndex(Me.cbxNomSci, 0)
        Me.Controls.SetChildIndex(Me.btnRechercherNomSciSuivant, 0)
        Me.Controls.SetChildIndex(Me.txtNomCommun, 0)
        Me.Controls.SetChildIndex(Me.lblNomCommun, 0)
        Me.Controls.SetChildIndex(Me.lblSexe, 0)
        Me.Controls.SetChildIndex(Me.lblTaille, 0)
        Me.Controls.SetChildIndex(Me.btnRechercherNomSciPrecedent, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.btnDetails, 0)
        Me.Controls.SetChildIndex(Me.cbxMere, 0)
        Me.Controls.SetChildIndex(Me.cbxPere, 0)
        Me.Controls.SetChildIndex(Me.lblPere, 0)
        Me.Controls.SetChildIndex(Me.lblMere, 0)
        Me.Controls.SetChildIndex(Me.btnPere, 0)
        Me.Controls.SetChildIndex(Me.btnMere, 0)
        Me.Controls.SetChildIndex(Me.UcCommentaires, 0)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxPhoto.ResumeLayout(False)
        Me.gbxPhoto.PerformLayout()
        CType(Me.txtTaille, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQuantite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpDate As DateTimePicker
    Friend WithEvents lblDate As Label
    Friend WithEvents lblCommentaires As Label
    Friend WithEvents lblNom As Label
    Friend WithEvents txtNom As TextBox
    Friend WithEvents cbxAquarium As ComboBox
    Friend WithEvents lblAquarium As Label
    Friend WithEvents btnQuitter As Button
    Friend WithEvents btnEnregistrer As Button
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents gbxPhoto As GroupBox
    Friend WithEvents btnPhoto As Button
    Friend WithEvents ofdPhoto As OpenFileDialog
    Friend WithEvents cbxSexe As ComboBox
    Friend WithEvents lblCm As Label
    Friend WithEvents txtTaille As NumericUpDown
    Friend WithEvents txtQuantite As NumericUpDown
    Friend WithEvents lblQuantite As Label
    Friend WithEvents lblNomSci As Label
    Friend WithEvents cbxNomSci As ComboBox
    Friend WithEvents btnRechercherNomSciSuivant As Button
    Friend WithEvents lblNomCommun As Label
    Friend WithEvents txtNomCommun As TextBox
    Friend WithEvents lblTaille As Label
    Friend WithEvents lblSexe As Label
    Friend WithEvents btnRechercherNomSciPrecedent As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents linkGoogleImage As LinkLabel
    Friend WithEvents btnDetails As Button
    Friend WithEvents lblMere As Label
    Friend WithEvents lblPere As Label
    Friend WithEvents cbxPere As ComboBox
    Friend WithEvents cbxMere As ComboBox
    Friend WithEvents btnMere As Button
    Friend WithEvents btnPere As Button
    Friend WithEvents UcCommentaires As Obmetor.Common.UcRichTextBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
