<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReproductionDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReproductionDetail))
        Me.lblCommentaires = New System.Windows.Forms.Label()
        Me.cbxAquarium = New System.Windows.Forms.ComboBox()
        Me.lblAquarium = New System.Windows.Forms.Label()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.lblVivants = New System.Windows.Forms.Label()
        Me.txtVivants = New System.Windows.Forms.NumericUpDown()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.gbxMale = New System.Windows.Forms.GroupBox()
        Me.cbxMale = New System.Windows.Forms.ComboBox()
        Me.gbxFemelle = New System.Windows.Forms.GroupBox()
        Me.cbxFemelle = New System.Windows.Forms.ComboBox()
        Me.dtpDateDebut = New System.Windows.Forms.DateTimePicker()
        Me.lblDateDebut = New System.Windows.Forms.Label()
        Me.dtpDateFin = New System.Windows.Forms.DateTimePicker()
        Me.lblDateFin = New System.Windows.Forms.Label()
        Me.gbxNbNaissances = New System.Windows.Forms.GroupBox()
        Me.btnCreerAlevins = New System.Windows.Forms.Button()
        Me.btnListeAlevins = New System.Windows.Forms.Button()
        Me.txtMorts = New System.Windows.Forms.NumericUpDown()
        Me.lblMorts = New System.Windows.Forms.Label()
        Me.linkGoogleImage = New System.Windows.Forms.LinkLabel()
        Me.gbxPhoto = New System.Windows.Forms.GroupBox()
        Me.btnPhoto = New System.Windows.Forms.Button()
        Me.ofdPhoto = New System.Windows.Forms.OpenFileDialog()
        Me.UcCommentaires = New Obmetor.Common.UcRichTextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVivants, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxMale.SuspendLayout()
        Me.gbxFemelle.SuspendLayout()
        Me.gbxNbNaissances.SuspendLayout()
        CType(Me.txtMorts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxPhoto.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCommentaires
        '
        Me.lblCommentaires.AutoSize = True
        Me.lblCommentaires.Location = New System.Drawing.Point(162, 249)
        Me.lblCommentaires.Name = "lblCommentaires"
        Me.lblCommentaires.Size = New System.Drawing.Size(79, 13)
        Me.lblCommentaires.TabIndex = 9
        Me.lblCommentaires.Text = "Commentaires :"
        '
        'cbxAquarium
        '
        Me.cbxAquarium.DisplayMember = "numIdAqua"
        Me.cbxAquarium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAquarium.FormattingEnabled = True
        Me.cbxAquarium.Location = New System.Drawing.Point(230, 9)
        Me.cbxAquarium.Name = "cbxAquarium"
        Me.cbxAquarium.Size = New System.Drawing.Size(268, 21)
        Me.cbxAquarium.TabIndex = 1
        Me.cbxAquarium.ValueMember = "numIdAqua"
        '
        'lblAquarium
        '
        Me.lblAquarium.AutoSize = True
        Me.lblAquarium.Location = New System.Drawing.Point(162, 12)
        Me.lblAquarium.Name = "lblAquarium"
        Me.lblAquarium.Size = New System.Drawing.Size(57, 13)
        Me.lblAquarium.TabIndex = 0
        Me.lblAquarium.Text = "Aquarium :"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Image = Global.PrideLio.My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.Location = New System.Drawing.Point(642, 344)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(85, 30)
        Me.btnEnregistrer.TabIndex = 12
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = Global.PrideLio.My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(733, 344)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 13
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'lblVivants
        '
        Me.lblVivants.AutoSize = True
        Me.lblVivants.Location = New System.Drawing.Point(9, 21)
        Me.lblVivants.Name = "lblVivants"
        Me.lblVivants.Size = New System.Drawing.Size(48, 13)
        Me.lblVivants.TabIndex = 0
        Me.lblVivants.Text = "Vivants :"
        '
        'txtVivants
        '
        Me.txtVivants.Location = New System.Drawing.Point(63, 19)
        Me.txtVivants.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtVivants.Name = "txtVivants"
        Me.txtVivants.Size = New System.Drawing.Size(69, 20)
        Me.txtVivants.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 382)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PrideLio.My.Resources.Resources.reproductions
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'gbxMale
        '
        Me.gbxMale.Controls.Add(Me.cbxMale)
        Me.gbxMale.Location = New System.Drawing.Point(165, 96)
        Me.gbxMale.Name = "gbxMale"
        Me.gbxMale.Size = New System.Drawing.Size(200, 56)
        Me.gbxMale.TabIndex = 6
        Me.gbxMale.TabStop = False
        Me.gbxMale.Text = "Mâle"
        '
        'cbxMale
        '
        Me.cbxMale.DisplayMember = "numIdPoisson"
        Me.cbxMale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMale.FormattingEnabled = True
        Me.cbxMale.Location = New System.Drawing.Point(6, 20)
        Me.cbxMale.Name = "cbxMale"
        Me.cbxMale.Size = New System.Drawing.Size(188, 21)
        Me.cbxMale.TabIndex = 0
        Me.cbxMale.ValueMember = "numIdPoisson"
        '
        'gbxFemelle
        '
        Me.gbxFemelle.Controls.Add(Me.cbxFemelle)
        Me.gbxFemelle.Location = New System.Drawing.Point(371, 96)
        Me.gbxFemelle.Name = "gbxFemelle"
        Me.gbxFemelle.Size = New System.Drawing.Size(200, 56)
        Me.gbxFemelle.TabIndex = 7
        Me.gbxFemelle.TabStop = False
        Me.gbxFemelle.Text = "Femelle"
        '
        'cbxFemelle
        '
        Me.cbxFemelle.DisplayMember = "numIdPoisson"
        Me.cbxFemelle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFemelle.FormattingEnabled = True
        Me.cbxFemelle.Location = New System.Drawing.Point(6, 20)
        Me.cbxFemelle.Name = "cbxFemelle"
        Me.cbxFemelle.Size = New System.Drawing.Size(188, 21)
        Me.cbxFemelle.TabIndex = 0
        Me.cbxFemelle.ValueMember = "numIdPoisson"
        '
        'dtpDateDebut
        '
        Me.dtpDateDebut.Location = New System.Drawing.Point(249, 36)
        Me.dtpDateDebut.Name = "dtpDateDebut"
        Me.dtpDateDebut.Size = New System.Drawing.Size(200, 20)
        Me.dtpDateDebut.TabIndex = 3
        '
        'lblDateDebut
        '
        Me.lblDateDebut.AutoSize = True
        Me.lblDateDebut.Location = New System.Drawing.Point(162, 39)
        Me.lblDateDebut.Name = "lblDateDebut"
        Me.lblDateDebut.Size = New System.Drawing.Size(81, 13)
        Me.lblDateDebut.TabIndex = 2
        Me.lblDateDebut.Text = "Date de début :"
        '
        'dtpDateFin
        '
        Me.dtpDateFin.Location = New System.Drawing.Point(249, 62)
        Me.dtpDateFin.Name = "dtpDateFin"
        Me.dtpDateFin.Size = New System.Drawing.Size(200, 20)
        Me.dtpDateFin.TabIndex = 5
        '
        'lblDateFin
        '
        Me.lblDateFin.AutoSize = True
        Me.lblDateFin.Location = New System.Drawing.Point(162, 65)
        Me.lblDateFin.Name = "lblDateFin"
        Me.lblDateFin.Size = New System.Drawing.Size(65, 13)
        Me.lblDateFin.TabIndex = 4
        Me.lblDateFin.Text = "Date de fin :"
        '
        'gbxNbNaissances
        '
        Me.gbxNbNaissances.Controls.Add(Me.btnCreerAlevins)
        Me.gbxNbNaissances.Controls.Add(Me.btnListeAlevins)
        Me.gbxNbNaissances.Controls.Add(Me.txtMorts)
        Me.gbxNbNaissances.Controls.Add(Me.lblMorts)
        Me.gbxNbNaissances.Controls.Add(Me.txtVivants)
        Me.gbxNbNaissances.Controls.Add(Me.lblVivants)
        Me.gbxNbNaissances.Location = New System.Drawing.Point(165, 158)
        Me.gbxNbNaissances.Name = "gbxNbNaissances"
        Me.gbxNbNaissances.Size = New System.Drawing.Size(406, 78)
        Me.gbxNbNaissances.TabIndex = 8
        Me.gbxNbNaissances.TabStop = False
        Me.gbxNbNaissances.Text = "Nombre de naissances"
        '
        'btnCreerAlevins
        '
        Me.btnCreerAlevins.Image = Global.PrideLio.My.Resources.Resources.ajouter
        Me.btnCreerAlevins.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCreerAlevins.Location = New System.Drawing.Point(142, 26)
        Me.btnCreerAlevins.Name = "btnCreerAlevins"
        Me.btnCreerAlevins.Size = New System.Drawing.Size(112, 30)
        Me.btnCreerAlevins.TabIndex = 4
        Me.btnCreerAlevins.Text = "&Créer les alevins"
        Me.btnCreerAlevins.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCreerAlevins.UseVisualStyleBackColor = True
        '
        'btnListeAlevins
        '
        Me.btnListeAlevins.Image = Global.PrideLio.My.Resources.Resources.alevins16
        Me.btnListeAlevins.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnListeAlevins.Location = New System.Drawing.Point(260, 26)
        Me.btnListeAlevins.Name = "btnListeAlevins"
        Me.btnListeAlevins.Size = New System.Drawing.Size(112, 30)
        Me.btnListeAlevins.TabIndex = 5
        Me.btnListeAlevins.Text = "&Liste des alevins"
        Me.btnListeAlevins.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnListeAlevins.UseVisualStyleBackColor = True
        '
        'txtMorts
        '
        Me.txtMorts.Location = New System.Drawing.Point(63, 45)
        Me.txtMorts.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtMorts.Name = "txtMorts"
        Me.txtMorts.Size = New System.Drawing.Size(69, 20)
        Me.txtMorts.TabIndex = 3
        '
        'lblMorts
        '
        Me.lblMorts.AutoSize = True
        Me.lblMorts.Location = New System.Drawing.Point(9, 47)
        Me.lblMorts.Name = "lblMorts"
        Me.lblMorts.Size = New System.Drawing.Size(39, 13)
        Me.lblMorts.TabIndex = 2
        Me.lblMorts.Text = "Morts :"
        '
        'linkGoogleImage
        '
        Me.linkGoogleImage.AutoSize = True
        Me.linkGoogleImage.Location = New System.Drawing.Point(44, 0)
        Me.linkGoogleImage.Name = "linkGoogleImage"
        Me.linkGoogleImage.Size = New System.Drawing.Size(78, 13)
        Me.linkGoogleImage.TabIndex = 0
        Me.linkGoogleImage.TabStop = True
        Me.linkGoogleImage.Text = "Google Images"
        '
        'gbxPhoto
        '
        Me.gbxPhoto.Controls.Add(Me.linkGoogleImage)
        Me.gbxPhoto.Controls.Add(Me.btnPhoto)
        Me.gbxPhoto.Location = New System.Drawing.Point(579, 9)
        Me.gbxPhoto.Name = "gbxPhoto"
        Me.gbxPhoto.Size = New System.Drawing.Size(220, 185)
        Me.gbxPhoto.TabIndex = 11
        Me.gbxPhoto.TabStop = False
        Me.gbxPhoto.Text = "Photo"
        '
        'btnPhoto
        '
        Me.btnPhoto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPhoto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPhoto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPhoto.Location = New System.Drawing.Point(3, 16)
        Me.btnPhoto.Name = "btnPhoto"
        Me.btnPhoto.Size = New System.Drawing.Size(214, 166)
        Me.btnPhoto.TabIndex = 1
        Me.btnPhoto.Text = "Cliquez pour ajouter ou modifier une photo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Si vous n'avez pas de photo, cl" &
    "iquez sur Google Images et vous pourrez sélectionner une photo sur Internet"
        Me.btnPhoto.UseVisualStyleBackColor = True
        '
        'ofdPhoto
        '
        Me.ofdPhoto.FileName = "OpenFileDialog1"
        '
        'UcCommentaires
        '
        Me.UcCommentaires.Location = New System.Drawing.Point(247, 246)
        Me.UcCommentaires.Name = "UcCommentaires"
        Me.UcCommentaires.Size = New System.Drawing.Size(547, 83)
        Me.UcCommentaires.TabIndex = 10
        '
        'ToolTip
        '
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'frmReproductionDetail
        '
        Me.AcceptButton = Me.btnEnregistrer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(811, 406)
        Me.Controls.Add(Me.UcCommentaires)
        Me.Controls.Add(Me.gbxPhoto)
        Me.Controls.Add(Me.gbxNbNaissances)
        Me.Controls.Add(Me.lblDateFin)
        Me.Controls.Add(Me.dtpDateFin)
        Me.Controls.Add(Me.lblDateDebut)
        Me.Controls.Add(Me.dtpDateDebut)
        Me.Controls.Add(Me.gbxFemelle)
        Me.Controls.Add(Me.gbxMale)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.lblAquarium)
        Me.Controls.Add(Me.cbxAquarium)
        Me.Controls.Add(Me.lblCommentaires)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReproductionDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Reproductions"
        Me.Controls.SetChildIndex(Me.lblCommentaires, 0)
        Me.Controls.SetChildIndex(Me.cbxAquarium, 0)
        Me.Controls.SetChildIndex(Me.lblAquarium, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.btnEnregistrer, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.gbxMale, 0)
        Me.Controls.SetChildIndex(Me.gbxFemelle, 0)
        Me.Controls.SetChildIndex(Me.dtpDateDebut, 0)
        Me.Controls.SetChildIndex(Me.lblDateDebut, 0)
        Me.Controls.SetChildIndex(Me.dtpDateFin, 0)
        Me.Controls.SetChildIndex(Me.lblDateFin, 0)
        Me.Controls.SetChildIndex(Me.gbxNbNaissances, 0)
        Me.Controls.SetChildIndex(Me.gbxPhoto, 0)
        Me.Controls.SetChildIndex(Me.UcCommentaires, 0)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVivants, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxMale.ResumeLayout(False)
        Me.gbxFemelle.ResumeLayout(False)
        Me.gbxNbNaissances.ResumeLayout(False)
        Me.gbxNbNaissances.PerformLayout()
        CType(Me.txtMorts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxPhoto.ResumeLayout(False)
        Me.gbxPhoto.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCommentaires As System.Windows.Forms.Label
    Friend WithEvents cbxAquarium As System.Windows.Forms.ComboBox
    Friend WithEvents lblAquarium As System.Windows.Forms.Label
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents btnEnregistrer As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ofdPhoto As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtVivants As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblVivants As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDateFin As System.Windows.Forms.Label
    Friend WithEvents dtpDateFin As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDateDebut As System.Windows.Forms.Label
    Friend WithEvents dtpDateDebut As System.Windows.Forms.DateTimePicker
    Friend WithEvents gbxFemelle As System.Windows.Forms.GroupBox
    Friend WithEvents cbxFemelle As System.Windows.Forms.ComboBox
    Friend WithEvents gbxMale As System.Windows.Forms.GroupBox
    Friend WithEvents cbxMale As System.Windows.Forms.ComboBox
    Friend WithEvents gbxNbNaissances As System.Windows.Forms.GroupBox
    Friend WithEvents txtMorts As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMorts As System.Windows.Forms.Label
    Friend WithEvents gbxPhoto As System.Windows.Forms.GroupBox
    Friend WithEvents linkGoogleImage As System.Windows.Forms.LinkLabel
    Friend WithEvents btnPhoto As System.Windows.Forms.Button
    Friend WithEvents btnListeAlevins As System.Windows.Forms.Button
    Friend WithEvents btnCreerAlevins As System.Windows.Forms.Button
    Friend WithEvents UcCommentaires As Obmetor.Common.UcRichTextBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
