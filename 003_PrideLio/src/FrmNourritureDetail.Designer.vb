<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNourritureDetail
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
    'Elle peut être modifiée avec le Concepteur Windows Form.
    'Ne la modifiez pas avec l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmNourritureDetail))
        Me.lblNotePerso = New System.Windows.Forms.Label()
        Me.cbxNotePerso = New System.Windows.Forms.ComboBox()
        Me.txtNom = New System.Windows.Forms.TextBox()
        Me.lblNom = New System.Windows.Forms.Label()
        Me.lblCommentaires = New System.Windows.Forms.Label()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbFavoris = New System.Windows.Forms.PictureBox()
        Me.UcCommentaires = New Obmetor.Common.UcRichTextBox()
        Me.lblMarque = New System.Windows.Forms.Label()
        Me.cbxMarque = New System.Windows.Forms.ComboBox()
        Me.cbxType = New System.Windows.Forms.ComboBox()
        Me.lblCauseDeces = New System.Windows.Forms.Label()
        Me.cbxEspece = New System.Windows.Forms.ComboBox()
        Me.lblEspece = New System.Windows.Forms.Label()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbFavoris, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNotePerso
        '
        Me.lblNotePerso.AutoSize = True
        Me.lblNotePerso.Location = New System.Drawing.Point(567, 15)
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
        Me.cbxNotePerso.Location = New System.Drawing.Point(666, 11)
        Me.cbxNotePerso.Name = "cbxNotePerso"
        Me.cbxNotePerso.Size = New System.Drawing.Size(63, 21)
        Me.cbxNotePerso.TabIndex = 4
        '
        'txtNom
        '
        Me.txtNom.Location = New System.Drawing.Point(249, 12)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(268, 20)
        Me.txtNom.TabIndex = 2
        '
        'lblNom
        '
        Me.lblNom.AutoSize = True
        Me.lblNom.Location = New System.Drawing.Point(167, 15)
        Me.lblNom.Name = "lblNom"
        Me.lblNom.Size = New System.Drawing.Size(35, 13)
        Me.lblNom.TabIndex = 1
        Me.lblNom.Text = "Nom :"
        '
        'lblCommentaires
        '
        Me.lblCommentaires.AutoSize = True
        Me.lblCommentaires.Location = New System.Drawing.Point(167, 249)
        Me.lblCommentaires.Name = "lblCommentaires"
        Me.lblCommentaires.Size = New System.Drawing.Size(79, 13)
        Me.lblCommentaires.TabIndex = 21
        Me.lblCommentaires.Text = "Commentaires :"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Image = Global.PrideLio.My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.Location = New System.Drawing.Point(571, 343)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(85, 30)
        Me.btnEnregistrer.TabIndex = 23
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = Global.PrideLio.My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(662, 343)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 24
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
        Me.Panel1.Size = New System.Drawing.Size(153, 380)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PrideLio.My.Resources.Resources.alimentations128
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'pbFavoris
        '
        Me.pbFavoris.Location = New System.Drawing.Point(520, 13)
        Me.pbFavoris.Name = "pbFavoris"
        Me.pbFavoris.Size = New System.Drawing.Size(16, 16)
        Me.pbFavoris.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbFavoris.TabIndex = 25
        Me.pbFavoris.TabStop = False
        '
        'UcCommentaires
        '
        Me.UcCommentaires.Location = New System.Drawing.Point(249, 246)
        Me.UcCommentaires.Name = "UcCommentaires"
        Me.UcCommentaires.Size = New System.Drawing.Size(477, 83)
        Me.UcCommentaires.TabIndex = 22
        '
        'lblMarque
        '
        Me.lblMarque.AutoSize = True
        Me.lblMarque.Location = New System.Drawing.Point(167, 41)
        Me.lblMarque.Name = "lblMarque"
        Me.lblMarque.Size = New System.Drawing.Size(49, 13)
        Me.lblMarque.TabIndex = 26
        Me.lblMarque.Text = "Marque :"
        '
        'cbxMarque
        '
        Me.cbxMarque.DisplayMember = "numIdMarque"
        Me.cbxMarque.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMarque.FormattingEnabled = True
        Me.cbxMarque.Location = New System.Drawing.Point(249, 38)
        Me.cbxMarque.Name = "cbxMarque"
        Me.cbxMarque.Size = New System.Drawing.Size(268, 21)
        Me.cbxMarque.TabIndex = 27
        Me.cbxMarque.ValueMember = "numIdMarque"
        '
        'cbxType
        '
        Me.cbxType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxType.Enabled = False
        Me.cbxType.FormattingEnabled = True
        Me.cbxType.Items.AddRange(New Object() {"Granulés", "Poudre", "Pellets", "Flocons", "Pastilles", "Larves", "Feuilles", "Battonets", "Lollie", "Graines", "Paillettes", "Bloc", "Cubes", "Perles", "Anneaux coulants", "Plancton", "Comprimés"})
        Me.cbxType.Location = New System.Drawing.Point(249, 65)
        Me.cbxType.Name = "cbxType"
        Me.cbxType.Size = New System.Drawing.Size(268, 21)
        Me.cbxType.TabIndex = 29
        '
        'lblCauseDeces
        '
        Me.lblCauseDeces.AutoSize = True
        Me.lblCauseDeces.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCauseDeces.Location = New System.Drawing.Point(167, 68)
        Me.lblCauseDeces.Name = "lblCauseDeces"
        Me.lblCauseDeces.Size = New System.Drawing.Size(37, 13)
        Me.lblCauseDeces.TabIndex = 28
        Me.lblCauseDeces.Text = "Type :"
        '
        'cbxEspece
        '
        Me.cbxEspece.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxEspece.Enabled = False
        Me.cbxEspece.FormattingEnabled = True
        Me.cbxEspece.Items.AddRange(New Object() {"Granulés", "Poudre", "Pellets", "Flocons", "Pastilles", "Larves", "Feuilles", "Battonets", "Lollie", "Graines", "Paillettes", "Bloc", "Cubes", "Perles", "Anneaux coulants", "Plancton", "Comprimés"})
        Me.cbxEspece.Location = New System.Drawing.Point(249, 92)
        Me.cbxEspece.Name = "cbxEspece"
        Me.cbxEspece.Size = New System.Drawing.Size(268, 21)
        Me.cbxEspece.TabIndex = 31
        '
        'lblEspece
        '
        Me.lblEspece.AutoSize = True
        Me.lblEspece.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblEspece.Location = New System.Drawing.Point(167, 95)
        Me.lblEspece.Name = "lblEspece"
        Me.lblEspece.Size = New System.Drawing.Size(49, 13)
        Me.lblEspece.TabIndex = 30
        Me.lblEspece.Text = "Espèce :"
        '
        'FrmNourritureDetail
        '
        Me.AcceptButton = Me.btnEnregistrer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(741, 404)
        Me.Controls.Add(Me.cbxEspece)
        Me.Controls.Add(Me.lblEspece)
        Me.Controls.Add(Me.cbxType)
        Me.Controls.Add(Me.lblCauseDeces)
        Me.Controls.Add(Me.lblMarque)
        Me.Controls.Add(Me.cbxMarque)
        Me.Controls.Add(Me.UcCommentaires)
        Me.Controls.Add(Me.pbFavoris)
        Me.Controls.Add(Me.Panel1)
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
        Me.Name = "FrmNourritureDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Alimentation - Détail"
        Me.Controls.SetChildIndex(Me.lblCommentaires, 0)
        Me.Controls.SetChildIndex(Me.lblNom, 0)
        Me.Controls.SetChildIndex(Me.txtNom, 0)
        Me.Controls.SetChildIndex(Me.cbxNotePerso, 0)
        Me.Controls.SetChildIndex(Me.lblNotePerso, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.btnEnregistrer, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.pbFavoris, 0)
        Me.Controls.SetChildIndex(Me.UcCommentaires, 0)
        Me.Controls.SetChildIndex(Me.cbxMarque, 0)
        Me.Controls.SetChildIndex(Me.lblMarque, 0)
        Me.Controls.SetChildIndex(Me.lblCauseDeces, 0)
        Me.Controls.SetChildIndex(Me.cbxType, 0)
        Me.Controls.SetChildIndex(Me.lblEspece, 0)
        Me.Controls.SetChildIndex(Me.cbxEspece, 0)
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbFavoris As System.Windows.Forms.PictureBox
    Friend WithEvents UcCommentaires As Obmetor.Common.UcRichTextBox
    Friend WithEvents lblMarque As System.Windows.Forms.Label
    Friend WithEvents cbxMarque As System.Windows.Forms.ComboBox
    Friend WithEvents cbxType As System.Windows.Forms.ComboBox
    Friend WithEvents lblCauseDeces As System.Windows.Forms.Label
    Friend WithEvents cbxEspece As System.Windows.Forms.ComboBox
    Friend WithEvents lblEspece As System.Windows.Forms.Label
End Class
