<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMagasinDetail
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
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMagasinDetail))
        Me.lblNotePerso = New System.Windows.Forms.Label()
        Me.cbxNotePerso = New System.Windows.Forms.ComboBox()
        Me.txtNom = New System.Windows.Forms.TextBox()
        Me.lblNom = New System.Windows.Forms.Label()
        Me.lblCommentaires = New System.Windows.Forms.Label()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblAdresse = New System.Windows.Forms.Label()
        Me.lblAdresseSuite = New System.Windows.Forms.Label()
        Me.txtAdresse = New System.Windows.Forms.TextBox()
        Me.txtAdresseSuite = New System.Windows.Forms.TextBox()
        Me.txtCodePostal = New System.Windows.Forms.TextBox()
        Me.txtVille = New System.Windows.Forms.TextBox()
        Me.lblCodePostal = New System.Windows.Forms.Label()
        Me.lblVille = New System.Windows.Forms.Label()
        Me.txtTelephone = New System.Windows.Forms.TextBox()
        Me.txtPays = New System.Windows.Forms.TextBox()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.lblTelephone = New System.Windows.Forms.Label()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.lblPays = New System.Windows.Forms.Label()
        Me.txtAdresseInternet = New System.Windows.Forms.TextBox()
        Me.lblAdresseInternet = New System.Windows.Forms.Label()
        Me.lblVenteParCorrespondance = New System.Windows.Forms.Label()
        Me.txtHoraires = New System.Windows.Forms.TextBox()
        Me.lblHoraires = New System.Windows.Forms.Label()
        Me.cbxVenteParCorrespondance = New System.Windows.Forms.ComboBox()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbFavoris = New System.Windows.Forms.PictureBox()
        Me.UcCommentaires = New Obmetor.Common.UcRichTextBox()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbFavoris, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNotePerso
        '
        Me.lblNotePerso.AutoSize = True
        Me.lblNotePerso.Location = New System.Drawing.Point(568, 15)
        Me.lblNotePerso.Name = "lblNotePerso"
        Me.lblNotePerso.Size = New System.Drawing.Size(93, 13)
        Me.lblNotePerso.TabIndex = 3
        Me.lblNotePerso.Text = "Note personnelle :"
        '
        'cbxNotePerso
        '
        Me.cbxNotePerso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxNotePerso.FormattingEnabled = True
        Me.cbxNotePerso.Items.AddRange(New Object() {"0/10", "1/10", "2/10", "3/10", "4/10", "5/10", "6/10", "7/10", "8/10", "9/10", "10/10"})
        Me.cbxNotePerso.Location = New System.Drawing.Point(667, 11)
        Me.cbxNotePerso.Name = "cbxNotePerso"
        Me.cbxNotePerso.Size = New System.Drawing.Size(63, 21)
        Me.cbxNotePerso.TabIndex = 4
        '
        'txtNom
        '
        Me.txtNom.Location = New System.Drawing.Point(250, 12)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(268, 20)
        Me.txtNom.TabIndex = 2
        '
        'lblNom
        '
        Me.lblNom.AutoSize = True
        Me.lblNom.Location = New System.Drawing.Point(168, 15)
        Me.lblNom.Name = "lblNom"
        Me.lblNom.Size = New System.Drawing.Size(35, 13)
        Me.lblNom.TabIndex = 1
        Me.lblNom.Text = "Nom :"
        '
        'lblCommentaires
        '
        Me.lblCommentaires.AutoSize = True
        Me.lblCommentaires.Location = New System.Drawing.Point(168, 302)
        Me.lblCommentaires.Name = "lblCommentaires"
        Me.lblCommentaires.Size = New System.Drawing.Size(79, 13)
        Me.lblCommentaires.TabIndex = 25
        Me.lblCommentaires.Text = "Commentaires :"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'lblAdresse
        '
        Me.lblAdresse.AutoSize = True
        Me.lblAdresse.Location = New System.Drawing.Point(168, 41)
        Me.lblAdresse.Name = "lblAdresse"
        Me.lblAdresse.Size = New System.Drawing.Size(51, 13)
        Me.lblAdresse.TabIndex = 5
        Me.lblAdresse.Text = "Adresse :"
        '
        'lblAdresseSuite
        '
        Me.lblAdresseSuite.AutoSize = True
        Me.lblAdresseSuite.Location = New System.Drawing.Point(168, 67)
        Me.lblAdresseSuite.Name = "lblAdresseSuite"
        Me.lblAdresseSuite.Size = New System.Drawing.Size(76, 13)
        Me.lblAdresseSuite.TabIndex = 7
        Me.lblAdresseSuite.Text = "Adresse suite :"
        '
        'txtAdresse
        '
        Me.txtAdresse.Location = New System.Drawing.Point(250, 38)
        Me.txtAdresse.Name = "txtAdresse"
        Me.txtAdresse.Size = New System.Drawing.Size(268, 20)
        Me.txtAdresse.TabIndex = 6
        '
        'txtAdresseSuite
        '
        Me.txtAdresseSuite.Location = New System.Drawing.Point(250, 64)
        Me.txtAdresseSuite.Name = "txtAdresseSuite"
        Me.txtAdresseSuite.Size = New System.Drawing.Size(268, 20)
        Me.txtAdresseSuite.TabIndex = 8
        '
        'txtCodePostal
        '
        Me.txtCodePostal.Location = New System.Drawing.Point(250, 90)
        Me.txtCodePostal.Name = "txtCodePostal"
        Me.txtCodePostal.Size = New System.Drawing.Size(65, 20)
        Me.txtCodePostal.TabIndex = 10
        '
        'txtVille
        '
        Me.txtVille.Location = New System.Drawing.Point(250, 116)
        Me.txtVille.Name = "txtVille"
        Me.txtVille.Size = New System.Drawing.Size(152, 20)
        Me.txtVille.TabIndex = 12
        '
        'lblCodePostal
        '
        Me.lblCodePostal.AutoSize = True
        Me.lblCodePostal.Location = New System.Drawing.Point(168, 93)
        Me.lblCodePostal.Name = "lblCodePostal"
        Me.lblCodePostal.Size = New System.Drawing.Size(69, 13)
        Me.lblCodePostal.TabIndex = 9
        Me.lblCodePostal.Text = "Code postal :"
        '
        'lblVille
        '
        Me.lblVille.AutoSize = True
        Me.lblVille.Location = New System.Drawing.Point(168, 119)
        Me.lblVille.Name = "lblVille"
        Me.lblVille.Size = New System.Drawing.Size(32, 13)
        Me.lblVille.TabIndex = 11
        Me.lblVille.Text = "Ville :"
        '
        'txtTelephone
        '
        Me.txtTelephone.Location = New System.Drawing.Point(250, 168)
        Me.txtTelephone.Name = "txtTelephone"
        Me.txtTelephone.Size = New System.Drawing.Size(152, 20)
        Me.txtTelephone.TabIndex = 16
        '
        'txtPays
        '
        Me.txtPays.Location = New System.Drawing.Point(250, 142)
        Me.txtPays.Name = "txtPays"
        Me.txtPays.Size = New System.Drawing.Size(152, 20)
        Me.txtPays.TabIndex = 14
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(250, 194)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(152, 20)
        Me.txtFax.TabIndex = 18
        '
        'lblTelephone
        '
        Me.lblTelephone.AutoSize = True
        Me.lblTelephone.Location = New System.Drawing.Point(168, 171)
        Me.lblTelephone.Name = "lblTelephone"
        Me.lblTelephone.Size = New System.Drawing.Size(64, 13)
        Me.lblTelephone.TabIndex = 15
        Me.lblTelephone.Text = "Téléphone :"
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Location = New System.Drawing.Point(168, 197)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(30, 13)
        Me.lblFax.TabIndex = 17
        Me.lblFax.Text = "Fax :"
        '
        'lblPays
        '
        Me.lblPays.AutoSize = True
        Me.lblPays.Location = New System.Drawing.Point(168, 145)
        Me.lblPays.Name = "lblPays"
        Me.lblPays.Size = New System.Drawing.Size(36, 13)
        Me.lblPays.TabIndex = 13
        Me.lblPays.Text = "Pays :"
        '
        'txtAdresseInternet
        '
        Me.txtAdresseInternet.Location = New System.Drawing.Point(250, 220)
        Me.txtAdresseInternet.Name = "txtAdresseInternet"
        Me.txtAdresseInternet.Size = New System.Drawing.Size(268, 20)
        Me.txtAdresseInternet.TabIndex = 20
        '
        'lblAdresseInternet
        '
        Me.lblAdresseInternet.AutoSize = True
        Me.lblAdresseInternet.Location = New System.Drawing.Point(168, 223)
        Me.lblAdresseInternet.Name = "lblAdresseInternet"
        Me.lblAdresseInternet.Size = New System.Drawing.Size(49, 13)
        Me.lblAdresseInternet.TabIndex = 19
        Me.lblAdresseInternet.Text = "Internet :"
        '
        'lblVenteParCorrespondance
        '
        Me.lblVenteParCorrespondance.AutoSize = True
        Me.lblVenteParCorrespondance.Location = New System.Drawing.Point(168, 249)
        Me.lblVenteParCorrespondance.Name = "lblVenteParCorrespondance"
        Me.lblVenteParCorrespondance.Size = New System.Drawing.Size(34, 13)
        Me.lblVenteParCorrespondance.TabIndex = 21
        Me.lblVenteParCorrespondance.Text = "VPC :"
        '
        'txtHoraires
        '
        Me.txtHoraires.Location = New System.Drawing.Point(250, 273)
        Me.txtHoraires.Name = "txtHoraires"
        Me.txtHoraires.Size = New System.Drawing.Size(480, 20)
        Me.txtHoraires.TabIndex = 24
        '
        'lblHoraires
        '
        Me.lblHoraires.AutoSize = True
        Me.lblHoraires.Location = New System.Drawing.Point(168, 276)
        Me.lblHoraires.Name = "lblHoraires"
        Me.lblHoraires.Size = New System.Drawing.Size(52, 13)
        Me.lblHoraires.TabIndex = 23
        Me.lblHoraires.Text = "Horaires :"
        '
        'cbxVenteParCorrespondance
        '
        Me.cbxVenteParCorrespondance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxVenteParCorrespondance.FormattingEnabled = True
        Me.cbxVenteParCorrespondance.Location = New System.Drawing.Point(250, 246)
        Me.cbxVenteParCorrespondance.Name = "cbxVenteParCorrespondance"
        Me.cbxVenteParCorrespondance.Size = New System.Drawing.Size(80, 21)
        Me.cbxVenteParCorrespondance.TabIndex = 22
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Image = My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.Location = New System.Drawing.Point(572, 396)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(85, 30)
        Me.btnEnregistrer.TabIndex = 27
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(663, 396)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 28
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 432)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.magasins
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'pbFavoris
        '
        Me.pbFavoris.Location = New System.Drawing.Point(522, 14)
        Me.pbFavoris.Name = "pbFavoris"
        Me.pbFavoris.Size = New System.Drawing.Size(16, 16)
        Me.pbFavoris.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbFavoris.TabIndex = 29
        Me.pbFavoris.TabStop = False
        '
        'UcCommentaires
        '
        Me.UcCommentaires.Location = New System.Drawing.Point(250, 299)
        Me.UcCommentaires.Name = "UcCommentaires"
        Me.UcCommentaires.Size = New System.Drawing.Size(477, 83)
        Me.UcCommentaires.TabIndex = 26
        '
        'FrmMagasinDetail
        '
        Me.AcceptButton = Me.btnEnregistrer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(743, 456)
        Me.Controls.Add(Me.UcCommentaires)
        Me.Controls.Add(Me.pbFavoris)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cbxVenteParCorrespondance)
        Me.Controls.Add(Me.lblHoraires)
        Me.Controls.Add(Me.txtHoraires)
        Me.Controls.Add(Me.lblVenteParCorrespondance)
        Me.Controls.Add(Me.lblAdresseInternet)
        Me.Controls.Add(Me.txtAdresseInternet)
        Me.Controls.Add(Me.lblPays)
        Me.Controls.Add(Me.lblFax)
        Me.Controls.Add(Me.lblTelephone)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Me.txtPays)
        Me.Controls.Add(Me.txtTelephone)
        Me.Controls.Add(Me.lblVille)
        Me.Controls.Add(Me.lblCodePostal)
        Me.Controls.Add(Me.txtVille)
        Me.Controls.Add(Me.txtCodePostal)
        Me.Controls.Add(Me.txtAdresseSuite)
        Me.Controls.Add(Me.txtAdresse)
        Me.Controls.Add(Me.lblAdresseSuite)
        Me.Controls.Add(Me.lblAdresse)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.lblNotePerso)
        Me.Controls.Add(Me.cbxNotePerso)
        Me.Controls.Add(Me.txtNom)
        Me.Controls.Add(Me.lblNom)
        Me.Controls.Add(Me.lblCommentaires)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMagasinDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Magasin - Détail"
        Me.Controls.SetChildIndex(Me.lblCommentaires, 0)
        Me.Controls.SetChildIndex(Me.lblNom, 0)
        Me.Controls.SetChildIndex(Me.txtNom, 0)
        Me.Controls.SetChildIndex(Me.cbxNotePerso, 0)
        Me.Controls.SetChildIndex(Me.lblNotePerso, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.btnEnregistrer, 0)
        Me.Controls.SetChildIndex(Me.lblAdresse, 0)
        Me.Controls.SetChildIndex(Me.lblAdresseSuite, 0)
        Me.Controls.SetChildIndex(Me.txtAdresse, 0)
        Me.Controls.SetChildIndex(Me.txtAdresseSuite, 0)
        Me.Controls.SetChildIndex(Me.txtCodePostal, 0)
        Me.Controls.SetChildIndex(Me.txtVille, 0)
        Me.Controls.SetChildIndex(Me.lblCodePostal, 0)
        Me.Controls.SetChildIndex(Me.lblVille, 0)
        Me.Controls.SetChildIndex(Me.txtTelephone, 0)
        Me.Controls.SetChildIndex(Me.txtPays, 0)
        Me.Controls.SetChildIndex(Me.txtFax, 0)
        Me.Controls.SetChildIndex(Me.lblTelephone, 0)
        Me.Controls.SetChildIndex(Me.lblFax, 0)
        Me.Controls.SetChildIndex(Me.lblPays, 0)
        Me.Controls.SetChildIndex(Me.txtAdresseInternet, 0)
        Me.Controls.SetChildIndex(Me.lblAdresseInternet, 0)
        Me.Controls.SetChildIndex(Me.lblVenteParCorrespondance, 0)
        Me.Controls.SetChildIndex(Me.txtHoraires, 0)
        Me.Controls.SetChildIndex(Me.lblHoraires, 0)
        Me.Controls.SetChildIndex(Me.cbxVenteParCorrespondance, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.pbFavoris, 0)
        Me.Controls.SetChildIndex(Me.UcCommentaires, 0)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbFavoris, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblNotePerso As System.Windows.Forms.Label
    Friend WithEvents cbxNotePerso As System.Windows.Forms.ComboBox
    Friend WithEvents txtNom As System.Windows.Forms.TextBox
    Friend WithEvents lblNom As System.Windows.Forms.Label
    Friend WithEvents lblCommentaires As System.Windows.Forms.Label
    Friend WithEvents btnEnregistrer As System.Windows.Forms.Button
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtAdresseSuite As System.Windows.Forms.TextBox
    Friend WithEvents txtAdresse As System.Windows.Forms.TextBox
    Friend WithEvents lblAdresseSuite As System.Windows.Forms.Label
    Friend WithEvents lblAdresse As System.Windows.Forms.Label
    Friend WithEvents lblVille As System.Windows.Forms.Label
    Friend WithEvents lblCodePostal As System.Windows.Forms.Label
    Friend WithEvents txtVille As System.Windows.Forms.TextBox
    Friend WithEvents txtCodePostal As System.Windows.Forms.TextBox
    Friend WithEvents lblPays As System.Windows.Forms.Label
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents lblTelephone As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtPays As System.Windows.Forms.TextBox
    Friend WithEvents txtTelephone As System.Windows.Forms.TextBox
    Friend WithEvents lblVenteParCorrespondance As System.Windows.Forms.Label
    Friend WithEvents lblAdresseInternet As System.Windows.Forms.Label
    Friend WithEvents txtAdresseInternet As System.Windows.Forms.TextBox
    Friend WithEvents txtHoraires As System.Windows.Forms.TextBox
    Friend WithEvents lblHoraires As System.Windows.Forms.Label
    Friend WithEvents cbxVenteParCorrespondance As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbFavoris As System.Windows.Forms.PictureBox
    Friend WithEvents UcCommentaires As Obmetor.Common.UcRichTextBox
End Class
