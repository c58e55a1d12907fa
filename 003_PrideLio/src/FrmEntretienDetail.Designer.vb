<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEntretienDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEntretienDetail))
        Me.cbxAqua = New System.Windows.Forms.ComboBox()
        Me.lblType = New System.Windows.Forms.Label()
        Me.cbxTypeEntretien = New System.Windows.Forms.ComboBox()
        Me.cbxMateriel = New System.Windows.Forms.ComboBox()
        Me.gbxTypeEntretien = New System.Windows.Forms.GroupBox()
        Me.txtAqua = New System.Windows.Forms.TextBox()
        Me.chkProduit = New System.Windows.Forms.CheckBox()
        Me.chkMateriel = New System.Windows.Forms.CheckBox()
        Me.chkAqua = New System.Windows.Forms.CheckBox()
        Me.btnDetailsProduit = New System.Windows.Forms.Button()
        Me.btnDetailsMateriel = New System.Windows.Forms.Button()
        Me.btnDetailsAqua = New System.Windows.Forms.Button()
        Me.cbxProduit = New System.Windows.Forms.ComboBox()
        Me.lblCommentaires = New System.Windows.Forms.Label()
        Me.dtpDateEntretien = New System.Windows.Forms.DateTimePicker()
        Me.lblDateEntretien = New System.Windows.Forms.Label()
        Me.cbxPeriodicite = New System.Windows.Forms.ComboBox()
        Me.lblStatut = New System.Windows.Forms.Label()
        Me.cbxStatutEntretien = New System.Windows.Forms.ComboBox()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtNbJours = New System.Windows.Forms.NumericUpDown()
        Me.gbxPeriodicite = New System.Windows.Forms.GroupBox()
        Me.rdbAucune = New System.Windows.Forms.RadioButton()
        Me.lblAnneeMoisJour = New System.Windows.Forms.Label()
        Me.rdbNbJours = New System.Windows.Forms.RadioButton()
        Me.rdbPredefinie = New System.Windows.Forms.RadioButton()
        Me.gbxClient = New System.Windows.Forms.GroupBox()
        Me.lblClient = New System.Windows.Forms.Label()
        Me.UcCommentaires = New Obmetor.Common.UcRichTextBox()
        Me.gbxTypeEntretien.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNbJours, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxPeriodicite.SuspendLayout()
        Me.gbxClient.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbxAqua
        '
        Me.cbxAqua.DisplayMember = "numIdAqua"
        Me.cbxAqua.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAqua.FormattingEnabled = True
        Me.cbxAqua.Location = New System.Drawing.Point(101, 27)
        Me.cbxAqua.Name = "cbxAqua"
        Me.cbxAqua.Size = New System.Drawing.Size(374, 21)
        Me.cbxAqua.TabIndex = 1
        Me.cbxAqua.ValueMember = "numIdAqua"
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Location = New System.Drawing.Point(163, 146)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(37, 13)
        Me.lblType.TabIndex = 1
        Me.lblType.Text = "Type :"
        '
        'cbxTypeEntretien
        '
        Me.cbxTypeEntretien.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxTypeEntretien.FormattingEnabled = True
        Me.cbxTypeEntretien.Location = New System.Drawing.Point(206, 143)
        Me.cbxTypeEntretien.Name = "cbxTypeEntretien"
        Me.cbxTypeEntretien.Size = New System.Drawing.Size(200, 21)
        Me.cbxTypeEntretien.TabIndex = 2
        '
        'cbxMateriel
        '
        Me.cbxMateriel.DisplayMember = "numIdMat"
        Me.cbxMateriel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMateriel.FormattingEnabled = True
        Me.cbxMateriel.Location = New System.Drawing.Point(101, 54)
        Me.cbxMateriel.Name = "cbxMateriel"
        Me.cbxMateriel.Size = New System.Drawing.Size(374, 21)
        Me.cbxMateriel.TabIndex = 3
        Me.cbxMateriel.ValueMember = "numIdMat"
        '
        'gbxTypeEntretien
        '
        Me.gbxTypeEntretien.Controls.Add(Me.txtAqua)
        Me.gbxTypeEntretien.Controls.Add(Me.chkProduit)
        Me.gbxTypeEntretien.Controls.Add(Me.chkMateriel)
        Me.gbxTypeEntretien.Controls.Add(Me.chkAqua)
        Me.gbxTypeEntretien.Controls.Add(Me.btnDetailsProduit)
        Me.gbxTypeEntretien.Controls.Add(Me.btnDetailsMateriel)
        Me.gbxTypeEntretien.Controls.Add(Me.btnDetailsAqua)
        Me.gbxTypeEntretien.Controls.Add(Me.cbxProduit)
        Me.gbxTypeEntretien.Controls.Add(Me.cbxMateriel)
        Me.gbxTypeEntretien.Controls.Add(Me.cbxAqua)
        Me.gbxTypeEntretien.Location = New System.Drawing.Point(166, 12)
        Me.gbxTypeEntretien.Name = "gbxTypeEntretien"
        Me.gbxTypeEntretien.Size = New System.Drawing.Size(517, 119)
        Me.gbxTypeEntretien.TabIndex = 0
        Me.gbxTypeEntretien.TabStop = False
        Me.gbxTypeEntretien.Text = "Type d'entretien "
        '
        'txtAqua
        '
        Me.txtAqua.Enabled = False
        Me.txtAqua.Location = New System.Drawing.Point(101, 27)
        Me.txtAqua.Name = "txtAqua"
        Me.txtAqua.ReadOnly = True
        Me.txtAqua.Size = New System.Drawing.Size(374, 20)
        Me.txtAqua.TabIndex = 36
        Me.txtAqua.Visible = False
        '
        'chkProduit
        '
        Me.chkProduit.AutoSize = True
        Me.chkProduit.Location = New System.Drawing.Point(15, 83)
        Me.chkProduit.Name = "chkProduit"
        Me.chkProduit.Size = New System.Drawing.Size(59, 17)
        Me.chkProduit.TabIndex = 35
        Me.chkProduit.Text = "Produit"
        Me.chkProduit.UseVisualStyleBackColor = True
        '
        'chkMateriel
        '
        Me.chkMateriel.AutoSize = True
        Me.chkMateriel.Location = New System.Drawing.Point(15, 56)
        Me.chkMateriel.Name = "chkMateriel"
        Me.chkMateriel.Size = New System.Drawing.Size(63, 17)
        Me.chkMateriel.TabIndex = 34
        Me.chkMateriel.Text = "Matériel"
        Me.chkMateriel.UseVisualStyleBackColor = True
        '
        'chkAqua
        '
        Me.chkAqua.AutoSize = True
        Me.chkAqua.Location = New System.Drawing.Point(15, 29)
        Me.chkAqua.Name = "chkAqua"
        Me.chkAqua.Size = New System.Drawing.Size(70, 17)
        Me.chkAqua.TabIndex = 13
        Me.chkAqua.Text = "Aquarium"
        Me.chkAqua.UseVisualStyleBackColor = True
        '
        'btnDetailsProduit
        '
        Me.btnDetailsProduit.Enabled = False
        Me.btnDetailsProduit.Image = My.Resources.Resources.Eye
        Me.btnDetailsProduit.Location = New System.Drawing.Point(481, 79)
        Me.btnDetailsProduit.Name = "btnDetailsProduit"
        Me.btnDetailsProduit.Size = New System.Drawing.Size(25, 23)
        Me.btnDetailsProduit.TabIndex = 33
        Me.btnDetailsProduit.UseVisualStyleBackColor = True
        '
        'btnDetailsMateriel
        '
        Me.btnDetailsMateriel.Enabled = False
        Me.btnDetailsMateriel.Image = My.Resources.Resources.Eye
        Me.btnDetailsMateriel.Location = New System.Drawing.Point(481, 52)
        Me.btnDetailsMateriel.Name = "btnDetailsMateriel"
        Me.btnDetailsMateriel.Size = New System.Drawing.Size(25, 23)
        Me.btnDetailsMateriel.TabIndex = 32
        Me.btnDetailsMateriel.UseVisualStyleBackColor = True
        '
        'btnDetailsAqua
        '
        Me.btnDetailsAqua.Enabled = False
        Me.btnDetailsAqua.Image = My.Resources.Resources.Eye
        Me.btnDetailsAqua.Location = New System.Drawing.Point(481, 25)
        Me.btnDetailsAqua.Name = "btnDetailsAqua"
        Me.btnDetailsAqua.Size = New System.Drawing.Size(25, 23)
        Me.btnDetailsAqua.TabIndex = 31
        Me.btnDetailsAqua.UseVisualStyleBackColor = True
        '
        'cbxProduit
        '
        Me.cbxProduit.DisplayMember = "numIdProduit"
        Me.cbxProduit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProduit.FormattingEnabled = True
        Me.cbxProduit.Location = New System.Drawing.Point(101, 81)
        Me.cbxProduit.Name = "cbxProduit"
        Me.cbxProduit.Size = New System.Drawing.Size(374, 21)
        Me.cbxProduit.TabIndex = 5
        Me.cbxProduit.ValueMember = "numIdProduit"
        '
        'lblCommentaires
        '
        Me.lblCommentaires.AutoSize = True
        Me.lblCommentaires.Location = New System.Drawing.Point(163, 308)
        Me.lblCommentaires.Name = "lblCommentaires"
        Me.lblCommentaires.Size = New System.Drawing.Size(79, 13)
        Me.lblCommentaires.TabIndex = 6
        Me.lblCommentaires.Text = "Commentaires :"
        '
        'dtpDateEntretien
        '
        Me.dtpDateEntretien.Location = New System.Drawing.Point(308, 170)
        Me.dtpDateEntretien.Name = "dtpDateEntretien"
        Me.dtpDateEntretien.Size = New System.Drawing.Size(200, 20)
        Me.dtpDateEntretien.TabIndex = 4
        '
        'lblDateEntretien
        '
        Me.lblDateEntretien.AutoSize = True
        Me.lblDateEntretien.Location = New System.Drawing.Point(163, 173)
        Me.lblDateEntretien.Name = "lblDateEntretien"
        Me.lblDateEntretien.Size = New System.Drawing.Size(99, 13)
        Me.lblDateEntretien.TabIndex = 3
        Me.lblDateEntretien.Text = "Date de l'entretien :"
        '
        'cbxPeriodicite
        '
        Me.cbxPeriodicite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPeriodicite.FormattingEnabled = True
        Me.cbxPeriodicite.Location = New System.Drawing.Point(91, 16)
        Me.cbxPeriodicite.Name = "cbxPeriodicite"
        Me.cbxPeriodicite.Size = New System.Drawing.Size(121, 21)
        Me.cbxPeriodicite.TabIndex = 1
        '
        'lblStatut
        '
        Me.lblStatut.AutoSize = True
        Me.lblStatut.Location = New System.Drawing.Point(163, 397)
        Me.lblStatut.Name = "lblStatut"
        Me.lblStatut.Size = New System.Drawing.Size(95, 13)
        Me.lblStatut.TabIndex = 8
        Me.lblStatut.Text = "Etat de l'entretien :"
        '
        'cbxStatutEntretien
        '
        Me.cbxStatutEntretien.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxStatutEntretien.FormattingEnabled = True
        Me.cbxStatutEntretien.Location = New System.Drawing.Point(264, 394)
        Me.cbxStatutEntretien.Name = "cbxStatutEntretien"
        Me.cbxStatutEntretien.Size = New System.Drawing.Size(121, 21)
        Me.cbxStatutEntretien.TabIndex = 9
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Image = My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.Location = New System.Drawing.Point(591, 428)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(83, 30)
        Me.btnEnregistrer.TabIndex = 10
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(680, 428)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 11
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 469)
        Me.Panel1.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 214)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(226, 152)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.entretiens
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'txtNbJours
        '
        Me.txtNbJours.Location = New System.Drawing.Point(122, 43)
        Me.txtNbJours.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.txtNbJours.Name = "txtNbJours"
        Me.txtNbJours.Size = New System.Drawing.Size(60, 20)
        Me.txtNbJours.TabIndex = 3
        '
        'gbxPeriodicite
        '
        Me.gbxPeriodicite.Controls.Add(Me.rdbAucune)
        Me.gbxPeriodicite.Controls.Add(Me.lblAnneeMoisJour)
        Me.gbxPeriodicite.Controls.Add(Me.rdbNbJours)
        Me.gbxPeriodicite.Controls.Add(Me.rdbPredefinie)
        Me.gbxPeriodicite.Controls.Add(Me.cbxPeriodicite)
        Me.gbxPeriodicite.Controls.Add(Me.txtNbJours)
        Me.gbxPeriodicite.Location = New System.Drawing.Point(166, 198)
        Me.gbxPeriodicite.Name = "gbxPeriodicite"
        Me.gbxPeriodicite.Size = New System.Drawing.Size(342, 97)
        Me.gbxPeriodicite.TabIndex = 5
        Me.gbxPeriodicite.TabStop = False
        Me.gbxPeriodicite.Text = "Périodicité"
        '
        'rdbAucune
        '
        Me.rdbAucune.AutoSize = True
        Me.rdbAucune.Location = New System.Drawing.Point(8, 69)
        Me.rdbAucune.Name = "rdbAucune"
        Me.rdbAucune.Size = New System.Drawing.Size(62, 17)
        Me.rdbAucune.TabIndex = 5
        Me.rdbAucune.Text = "Aucune"
        Me.rdbAucune.UseVisualStyleBackColor = True
        '
        'lblAnneeMoisJour
        '
        Me.lblAnneeMoisJour.AutoSize = True
        Me.lblAnneeMoisJour.Location = New System.Drawing.Point(188, 45)
        Me.lblAnneeMoisJour.Name = "lblAnneeMoisJour"
        Me.lblAnneeMoisJour.Size = New System.Drawing.Size(0, 13)
        Me.lblAnneeMoisJour.TabIndex = 4
        '
        'rdbNbJours
        '
        Me.rdbNbJours.AutoSize = True
        Me.rdbNbJours.Location = New System.Drawing.Point(8, 43)
        Me.rdbNbJours.Name = "rdbNbJours"
        Me.rdbNbJours.Size = New System.Drawing.Size(108, 17)
        Me.rdbNbJours.TabIndex = 2
        Me.rdbNbJours.Text = "Nombre de jours :"
        Me.rdbNbJours.UseVisualStyleBackColor = True
        '
        'rdbPredefinie
        '
        Me.rdbPredefinie.AutoSize = True
        Me.rdbPredefinie.Location = New System.Drawing.Point(8, 17)
        Me.rdbPredefinie.Name = "rdbPredefinie"
        Me.rdbPredefinie.Size = New System.Drawing.Size(77, 17)
        Me.rdbPredefinie.TabIndex = 0
        Me.rdbPredefinie.Text = "prédéfinie :"
        Me.rdbPredefinie.UseVisualStyleBackColor = True
        '
        'gbxClient
        '
        Me.gbxClient.Controls.Add(Me.lblClient)
        Me.gbxClient.Location = New System.Drawing.Point(514, 198)
        Me.gbxClient.Name = "gbxClient"
        Me.gbxClient.Size = New System.Drawing.Size(227, 97)
        Me.gbxClient.TabIndex = 13
        Me.gbxClient.TabStop = False
        Me.gbxClient.Text = "Données client"
        '
        'lblClient
        '
        Me.lblClient.AutoSize = True
        Me.lblClient.Location = New System.Drawing.Point(12, 21)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(0, 13)
        Me.lblClient.TabIndex = 0
        '
        'UcCommentaires
        '
        Me.UcCommentaires.Location = New System.Drawing.Point(264, 305)
        Me.UcCommentaires.Name = "UcCommentaires"
        Me.UcCommentaires.Size = New System.Drawing.Size(477, 83)
        Me.UcCommentaires.TabIndex = 7
        '
        'frmEntretienDetail
        '
        Me.AcceptButton = Me.btnEnregistrer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(752, 493)
        Me.Controls.Add(Me.UcCommentaires)
        Me.Controls.Add(Me.gbxClient)
        Me.Controls.Add(Me.gbxPeriodicite)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.cbxStatutEntretien)
        Me.Controls.Add(Me.lblStatut)
        Me.Controls.Add(Me.dtpDateEntretien)
        Me.Controls.Add(Me.lblDateEntretien)
        Me.Controls.Add(Me.lblCommentaires)
        Me.Controls.Add(Me.gbxTypeEntretien)
        Me.Controls.Add(Me.cbxTypeEntretien)
        Me.Controls.Add(Me.lblType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEntretienDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Entretien"
        Me.Controls.SetChildIndex(Me.lblType, 0)
        Me.Controls.SetChildIndex(Me.cbxTypeEntretien, 0)
        Me.Controls.SetChildIndex(Me.gbxTypeEntretien, 0)
        Me.Controls.SetChildIndex(Me.lblCommentaires, 0)
        Me.Controls.SetChildIndex(Me.lblDateEntretien, 0)
        Me.Controls.SetChildIndex(Me.dtpDateEntretien, 0)
        Me.Controls.SetChildIndex(Me.lblStatut, 0)
        Me.Controls.SetChildIndex(Me.cbxStatutEntretien, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.btnEnregistrer, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.gbxPeriodicite, 0)
        Me.Controls.SetChildIndex(Me.gbxClient, 0)
        Me.Controls.SetChildIndex(Me.UcCommentaires, 0)
        Me.gbxTypeEntretien.ResumeLayout(False)
        Me.gbxTypeEntretien.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNbJours, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxPeriodicite.ResumeLayout(False)
        Me.gbxPeriodicite.PerformLayout()
        Me.gbxClient.ResumeLayout(False)
        Me.gbxClient.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbxAqua As System.Windows.Forms.ComboBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cbxTypeEntretien As System.Windows.Forms.ComboBox
    Friend WithEvents cbxMateriel As System.Windows.Forms.ComboBox
    Friend WithEvents gbxTypeEntretien As System.Windows.Forms.GroupBox
    Friend WithEvents lblCommentaires As System.Windows.Forms.Label
    Friend WithEvents dtpDateEntretien As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDateEntretien As System.Windows.Forms.Label
    Friend WithEvents cbxPeriodicite As System.Windows.Forms.ComboBox
    Friend WithEvents lblStatut As System.Windows.Forms.Label
    Friend WithEvents cbxStatutEntretien As System.Windows.Forms.ComboBox
    Friend WithEvents btnEnregistrer As System.Windows.Forms.Button
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents Bdd As bdd
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtNbJours As System.Windows.Forms.NumericUpDown
    Friend WithEvents gbxPeriodicite As System.Windows.Forms.GroupBox
    Friend WithEvents rdbNbJours As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPredefinie As System.Windows.Forms.RadioButton
    Friend WithEvents lblAnneeMoisJour As System.Windows.Forms.Label
    Friend WithEvents cbxProduit As System.Windows.Forms.ComboBox
    Friend WithEvents rdbAucune As System.Windows.Forms.RadioButton
    Friend WithEvents btnDetailsProduit As System.Windows.Forms.Button
    Friend WithEvents btnDetailsMateriel As System.Windows.Forms.Button
    Friend WithEvents btnDetailsAqua As System.Windows.Forms.Button
    Friend WithEvents chkProduit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMateriel As System.Windows.Forms.CheckBox
    Friend WithEvents chkAqua As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAqua As System.Windows.Forms.TextBox
    Friend WithEvents gbxClient As System.Windows.Forms.GroupBox
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents UcCommentaires As Obmetor.Common.UcRichTextBox
End Class
