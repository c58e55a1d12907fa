<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientDetail))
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
        Me.txtTelFixe = New System.Windows.Forms.TextBox()
        Me.txtPays = New System.Windows.Forms.TextBox()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.lblTelFixe = New System.Windows.Forms.Label()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.lblPays = New System.Windows.Forms.Label()
        Me.txtAdresseEmail = New System.Windows.Forms.TextBox()
        Me.lblAdresseEmail = New System.Windows.Forms.Label()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtTelMobile = New System.Windows.Forms.TextBox()
        Me.lblTelMobile = New System.Windows.Forms.Label()
        Me.lblPrenom = New System.Windows.Forms.Label()
        Me.txtPrenom = New System.Windows.Forms.TextBox()
        Me.cbxCivilite = New System.Windows.Forms.ComboBox()
        Me.UcCommentaires = New Obmetor.Common.UcRichTextBox()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNom
        '
        Me.txtNom.Location = New System.Drawing.Point(332, 12)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(277, 20)
        Me.txtNom.TabIndex = 1
        '
        'lblNom
        '
        Me.lblNom.AutoSize = True
        Me.lblNom.Location = New System.Drawing.Point(168, 15)
        Me.lblNom.Name = "lblNom"
        Me.lblNom.Size = New System.Drawing.Size(35, 13)
        Me.lblNom.TabIndex = 0
        Me.lblNom.Text = "Nom :"
        '
        'lblCommentaires
        '
        Me.lblCommentaires.AutoSize = True
        Me.lblCommentaires.Location = New System.Drawing.Point(168, 276)
        Me.lblCommentaires.Name = "lblCommentaires"
        Me.lblCommentaires.Size = New System.Drawing.Size(79, 13)
        Me.lblCommentaires.TabIndex = 22
        Me.lblCommentaires.Text = "Commentaires :"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'lblAdresse
        '
        Me.lblAdresse.AutoSize = True
        Me.lblAdresse.Location = New System.Drawing.Point(168, 67)
        Me.lblAdresse.Name = "lblAdresse"
        Me.lblAdresse.Size = New System.Drawing.Size(51, 13)
        Me.lblAdresse.TabIndex = 4
        Me.lblAdresse.Text = "Adresse :"
        '
        'lblAdresseSuite
        '
        Me.lblAdresseSuite.AutoSize = True
        Me.lblAdresseSuite.Location = New System.Drawing.Point(168, 93)
        Me.lblAdresseSuite.Name = "lblAdresseSuite"
        Me.lblAdresseSuite.Size = New System.Drawing.Size(76, 13)
        Me.lblAdresseSuite.TabIndex = 6
        Me.lblAdresseSuite.Text = "Adresse suite :"
        '
        'txtAdresse
        '
        Me.txtAdresse.Location = New System.Drawing.Point(250, 64)
        Me.txtAdresse.Name = "txtAdresse"
        Me.txtAdresse.Size = New System.Drawing.Size(359, 20)
        Me.txtAdresse.TabIndex = 5
        '
        'txtAdresseSuite
        '
        Me.txtAdresseSuite.Location = New System.Drawing.Point(250, 90)
        Me.txtAdresseSuite.Name = "txtAdresseSuite"
        Me.txtAdresseSuite.Size = New System.Drawing.Size(359, 20)
        Me.txtAdresseSuite.TabIndex = 7
        '
        'txtCodePostal
        '
        Me.txtCodePostal.Location = New System.Drawing.Point(250, 116)
        Me.txtCodePostal.Name = "txtCodePostal"
        Me.txtCodePostal.Size = New System.Drawing.Size(89, 20)
        Me.txtCodePostal.TabIndex = 9
        '
        'txtVille
        '
        Me.txtVille.Location = New System.Drawing.Point(404, 116)
        Me.txtVille.Name = "txtVille"
        Me.txtVille.Size = New System.Drawing.Size(205, 20)
        Me.txtVille.TabIndex = 11
        '
        'lblCodePostal
        '
        Me.lblCodePostal.AutoSize = True
        Me.lblCodePostal.Location = New System.Drawing.Point(168, 119)
        Me.lblCodePostal.Name = "lblCodePostal"
        Me.lblCodePostal.Size = New System.Drawing.Size(69, 13)
        Me.lblCodePostal.TabIndex = 8
        Me.lblCodePostal.Text = "Code postal :"
        '
        'lblVille
        '
        Me.lblVille.AutoSize = True
        Me.lblVille.Location = New System.Drawing.Point(366, 119)
        Me.lblVille.Name = "lblVille"
        Me.lblVille.Size = New System.Drawing.Size(32, 13)
        Me.lblVille.TabIndex = 10
        Me.lblVille.Text = "Ville :"
        '
        'txtTelFixe
        '
        Me.txtTelFixe.Location = New System.Drawing.Point(250, 168)
        Me.txtTelFixe.Name = "txtTelFixe"
        Me.txtTelFixe.Size = New System.Drawing.Size(192, 20)
        Me.txtTelFixe.TabIndex = 15
        '
        'txtPays
        '
        Me.txtPays.Location = New System.Drawing.Point(250, 142)
        Me.txtPays.Name = "txtPays"
        Me.txtPays.Size = New System.Drawing.Size(192, 20)
        Me.txtPays.TabIndex = 13
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(250, 221)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(192, 20)
        Me.txtFax.TabIndex = 19
        '
        'lblTelFixe
        '
        Me.lblTelFixe.AutoSize = True
        Me.lblTelFixe.Location = New System.Drawing.Point(168, 171)
        Me.lblTelFixe.Name = "lblTelFixe"
        Me.lblTelFixe.Size = New System.Drawing.Size(50, 13)
        Me.lblTelFixe.TabIndex = 14
        Me.lblTelFixe.Text = "Tél. fixe :"
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Location = New System.Drawing.Point(168, 224)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(30, 13)
        Me.lblFax.TabIndex = 18
        Me.lblFax.Text = "Fax :"
        '
        'lblPays
        '
        Me.lblPays.AutoSize = True
        Me.lblPays.Location = New System.Drawing.Point(168, 145)
        Me.lblPays.Name = "lblPays"
        Me.lblPays.Size = New System.Drawing.Size(36, 13)
        Me.lblPays.TabIndex = 12
        Me.lblPays.Text = "Pays :"
        '
        'txtAdresseEmail
        '
        Me.txtAdresseEmail.Location = New System.Drawing.Point(250, 247)
        Me.txtAdresseEmail.Name = "txtAdresseEmail"
        Me.txtAdresseEmail.Size = New System.Drawing.Size(359, 20)
        Me.txtAdresseEmail.TabIndex = 21
        '
        'lblAdresseEmail
        '
        Me.lblAdresseEmail.AutoSize = True
        Me.lblAdresseEmail.Location = New System.Drawing.Point(168, 250)
        Me.lblAdresseEmail.Name = "lblAdresseEmail"
        Me.lblAdresseEmail.Size = New System.Drawing.Size(38, 13)
        Me.lblAdresseEmail.TabIndex = 20
        Me.lblAdresseEmail.Text = "Email :"
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Image = Global.PrideLio.My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.Location = New System.Drawing.Point(454, 361)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(85, 30)
        Me.btnEnregistrer.TabIndex = 24
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = Global.PrideLio.My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(545, 361)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 25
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
        Me.Panel1.Size = New System.Drawing.Size(153, 398)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PrideLio.My.Resources.Resources.kuser128
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'txtTelMobile
        '
        Me.txtTelMobile.Location = New System.Drawing.Point(250, 194)
        Me.txtTelMobile.Name = "txtTelMobile"
        Me.txtTelMobile.Size = New System.Drawing.Size(192, 20)
        Me.txtTelMobile.TabIndex = 17
        '
        'lblTelMobile
        '
        Me.lblTelMobile.AutoSize = True
        Me.lblTelMobile.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTelMobile.Location = New System.Drawing.Point(168, 197)
        Me.lblTelMobile.Name = "lblTelMobile"
        Me.lblTelMobile.Size = New System.Drawing.Size(64, 13)
        Me.lblTelMobile.TabIndex = 16
        Me.lblTelMobile.Text = "Tél. mobile :"
        '
        'lblPrenom
        '
        Me.lblPrenom.AutoSize = True
        Me.lblPrenom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPrenom.Location = New System.Drawing.Point(168, 41)
        Me.lblPrenom.Name = "lblPrenom"
        Me.lblPrenom.Size = New System.Drawing.Size(49, 13)
        Me.lblPrenom.TabIndex = 2
        Me.lblPrenom.Text = "Prénom :"
        '
        'txtPrenom
        '
        Me.txtPrenom.Location = New System.Drawing.Point(250, 38)
        Me.txtPrenom.Name = "txtPrenom"
        Me.txtPrenom.Size = New System.Drawing.Size(359, 20)
        Me.txtPrenom.TabIndex = 3
        '
        'cbxCivilite
        '
        Me.cbxCivilite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCivilite.FormattingEnabled = True
        Me.cbxCivilite.Items.AddRange(New Object() {"M.", "Mme", "M ou Mme"})
        Me.cbxCivilite.Location = New System.Drawing.Point(250, 12)
        Me.cbxCivilite.Name = "cbxCivilite"
        Me.cbxCivilite.Size = New System.Drawing.Size(76, 21)
        Me.cbxCivilite.TabIndex = 26
        '
        'UcCommentaires
        '
        Me.UcCommentaires.Location = New System.Drawing.Point(250, 273)
        Me.UcCommentaires.Name = "UcCommentaires"
        Me.UcCommentaires.Size = New System.Drawing.Size(359, 83)
        Me.UcCommentaires.TabIndex = 23
        '
        'frmClientDetail
        '
        Me.AcceptButton = Me.btnEnregistrer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(617, 422)
        Me.Controls.Add(Me.UcCommentaires)
        Me.Controls.Add(Me.txtPrenom)
        Me.Controls.Add(Me.lblPrenom)
        Me.Controls.Add(Me.cbxCivilite)
        Me.Controls.Add(Me.lblTelMobile)
        Me.Controls.Add(Me.txtTelMobile)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblAdresseEmail)
        Me.Controls.Add(Me.txtAdresseEmail)
        Me.Controls.Add(Me.lblPays)
        Me.Controls.Add(Me.lblFax)
        Me.Controls.Add(Me.lblTelFixe)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Me.txtPays)
        Me.Controls.Add(Me.txtTelFixe)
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
        Me.Controls.Add(Me.txtNom)
        Me.Controls.Add(Me.lblNom)
        Me.Controls.Add(Me.lblCommentaires)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClientDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Client - Détail"
        Me.Controls.SetChildIndex(Me.lblCommentaires, 0)
        Me.Controls.SetChildIndex(Me.lblNom, 0)
        Me.Controls.SetChildIndex(Me.txtNom, 0)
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
        Me.Controls.SetChildIndex(Me.txtTelFixe, 0)
        Me.Controls.SetChildIndex(Me.txtPays, 0)
        Me.Controls.SetChildIndex(Me.txtFax, 0)
        Me.Controls.SetChildIndex(Me.lblTelFixe, 0)
        Me.Controls.SetChildIndex(Me.lblFax, 0)
        Me.Controls.SetChildIndex(Me.lblPays, 0)
        Me.Controls.SetChildIndex(Me.txtAdresseEmail, 0)
        Me.Controls.SetChildIndex(Me.lblAdresseEmail, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.txtTelMobile, 0)
        Me.Controls.SetChildIndex(Me.lblTelMobile, 0)
        Me.Controls.SetChildIndex(Me.cbxCivilite, 0)
        Me.Controls.SetChildIndex(Me.lblPrenom, 0)
        Me.Controls.SetChildIndex(Me.txtPrenom, 0)
        Me.Controls.SetChildIndex(Me.UcCommentaires, 0)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents lblTelFixe As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtPays As System.Windows.Forms.TextBox
    Friend WithEvents txtTelFixe As System.Windows.Forms.TextBox
    Friend WithEvents lblAdresseEmail As System.Windows.Forms.Label
    Friend WithEvents txtAdresseEmail As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTelMobile As System.Windows.Forms.Label
    Friend WithEvents txtTelMobile As System.Windows.Forms.TextBox
    Friend WithEvents txtPrenom As System.Windows.Forms.TextBox
    Friend WithEvents lblPrenom As System.Windows.Forms.Label
    Friend WithEvents cbxCivilite As System.Windows.Forms.ComboBox
    Friend WithEvents UcCommentaires As Obmetor.Common.UcRichTextBox
End Class
