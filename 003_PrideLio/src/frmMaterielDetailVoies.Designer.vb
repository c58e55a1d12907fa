<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaterielDetailVoies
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaterielDetailVoies))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.lblVoie = New System.Windows.Forms.Label()
        Me.gbxDetailVoie = New System.Windows.Forms.GroupBox()
        Me.btnSupprimer = New System.Windows.Forms.Button()
        Me.UcCommentaires = New Obmetor.Common.UcRichTextBox()
        Me.lblCommentaires = New System.Windows.Forms.Label()
        Me.gbxDistribution = New System.Windows.Forms.GroupBox()
        Me.txtNbrDistribution = New System.Windows.Forms.NumericUpDown()
        Me.lblNbrDistribution = New System.Windows.Forms.Label()
        Me.txtQttDistribution = New System.Windows.Forms.NumericUpDown()
        Me.lblQttDistribution = New System.Windows.Forms.Label()
        Me.lblTotalDistribueJour = New System.Windows.Forms.Label()
        Me.lblMillilitre = New System.Windows.Forms.Label()
        Me.gbxDetailProduit = New System.Windows.Forms.GroupBox()
        Me.lblDureeDeVie = New System.Windows.Forms.Label()
        Me.lblDateUtilisation = New System.Windows.Forms.Label()
        Me.lblNumVoie = New System.Windows.Forms.Label()
        Me.cbxNumVoie = New System.Windows.Forms.ComboBox()
        Me.btnAjouterEntretien = New System.Windows.Forms.Button()
        Me.lblTexteEntretien = New System.Windows.Forms.Label()
        Me.btnDetailsProduit = New System.Windows.Forms.Button()
        Me.cbxProduit = New System.Windows.Forms.ComboBox()
        Me.lblProduit = New System.Windows.Forms.Label()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxDetailVoie.SuspendLayout()
        Me.gbxDistribution.SuspendLayout()
        CType(Me.txtNbrDistribution, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQttDistribution, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxDetailProduit.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 466)
        Me.Panel1.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.pompeDoseuse
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'btnQuitter
        '
        Me.btnQuitter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQuitter.Location = New System.Drawing.Point(704, 428)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 2
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'lblVoie
        '
        Me.lblVoie.AutoSize = True
        Me.lblVoie.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVoie.Location = New System.Drawing.Point(12, 73)
        Me.lblVoie.Name = "lblVoie"
        Me.lblVoie.Size = New System.Drawing.Size(58, 18)
        Me.lblVoie.TabIndex = 3
        Me.lblVoie.Text = "Voie N°"
        '
        'gbxDetailVoie
        '
        Me.gbxDetailVoie.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxDetailVoie.Controls.Add(Me.btnSupprimer)
        Me.gbxDetailVoie.Controls.Add(Me.UcCommentaires)
        Me.gbxDetailVoie.Controls.Add(Me.lblCommentaires)
        Me.gbxDetailVoie.Controls.Add(Me.gbxDistribution)
        Me.gbxDetailVoie.Controls.Add(Me.gbxDetailProduit)
        Me.gbxDetailVoie.Controls.Add(Me.lblNumVoie)
        Me.gbxDetailVoie.Controls.Add(Me.cbxNumVoie)
        Me.gbxDetailVoie.Controls.Add(Me.btnAjouterEntretien)
        Me.gbxDetailVoie.Controls.Add(Me.lblTexteEntretien)
        Me.gbxDetailVoie.Controls.Add(Me.btnDetailsProduit)
        Me.gbxDetailVoie.Controls.Add(Me.cbxProduit)
        Me.gbxDetailVoie.Controls.Add(Me.lblProduit)
        Me.gbxDetailVoie.Controls.Add(Me.lblVoie)
        Me.gbxDetailVoie.Location = New System.Drawing.Point(159, 12)
        Me.gbxDetailVoie.Name = "gbxDetailVoie"
        Me.gbxDetailVoie.Size = New System.Drawing.Size(609, 410)
        Me.gbxDetailVoie.TabIndex = 0
        Me.gbxDetailVoie.TabStop = False
        Me.gbxDetailVoie.Text = "Detail des voies"
        '
        'btnSupprimer
        '
        Me.btnSupprimer.Image = My.Resources.Resources.supprimer
        Me.btnSupprimer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSupprimer.Location = New System.Drawing.Point(152, 21)
        Me.btnSupprimer.Name = "btnSupprimer"
        Me.btnSupprimer.Size = New System.Drawing.Size(79, 25)
        Me.btnSupprimer.TabIndex = 2
        Me.btnSupprimer.Text = "&Supprimer"
        Me.btnSupprimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSupprimer.UseVisualStyleBackColor = True
        '
        'UcCommentaires
        '
        Me.UcCommentaires.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UcCommentaires.Location = New System.Drawing.Point(97, 313)
        Me.UcCommentaires.Name = "UcCommentaires"
        Me.UcCommentaires.Size = New System.Drawing.Size(498, 83)
        Me.UcCommentaires.TabIndex = 12
        '
        'lblCommentaires
        '
        Me.lblCommentaires.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCommentaires.AutoSize = True
        Me.lblCommentaires.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCommentaires.Location = New System.Drawing.Point(12, 316)
        Me.lblCommentaires.Name = "lblCommentaires"
        Me.lblCommentaires.Size = New System.Drawing.Size(79, 13)
        Me.lblCommentaires.TabIndex = 11
        Me.lblCommentaires.Text = "Commentaires :"
        '
        'gbxDistribution
        '
        Me.gbxDistribution.Controls.Add(Me.txtNbrDistribution)
        Me.gbxDistribution.Controls.Add(Me.lblNbrDistribution)
        Me.gbxDistribution.Controls.Add(Me.txtQttDistribution)
        Me.gbxDistribution.Controls.Add(Me.lblQttDistribution)
        Me.gbxDistribution.Controls.Add(Me.lblTotalDistribueJour)
        Me.gbxDistribution.Controls.Add(Me.lblMillilitre)
        Me.gbxDistribution.Location = New System.Drawing.Point(351, 132)
        Me.gbxDistribution.Name = "gbxDistribution"
        Me.gbxDistribution.Size = New System.Drawing.Size(244, 100)
        Me.gbxDistribution.TabIndex = 8
        Me.gbxDistribution.TabStop = False
        Me.gbxDistribution.Text = "Distribution"
        '
        'txtNbrDistribution
        '
        Me.txtNbrDistribution.Location = New System.Drawing.Point(149, 20)
        Me.txtNbrDistribution.Name = "txtNbrDistribution"
        Me.txtNbrDistribution.Size = New System.Drawing.Size(54, 20)
        Me.txtNbrDistribution.TabIndex = 1
        '
        'lblNbrDistribution
        '
        Me.lblNbrDistribution.AutoSize = True
        Me.lblNbrDistribution.Location = New System.Drawing.Point(14, 23)
        Me.lblNbrDistribution.Name = "lblNbrDistribution"
        Me.lblNbrDistribution.Size = New System.Drawing.Size(129, 13)
        Me.lblNbrDistribution.TabIndex = 0
        Me.lblNbrDistribution.Text = "Nombre de distribution(s) :"
        '
        'txtQttDistribution
        '
        Me.txtQttDistribution.Location = New System.Drawing.Point(149, 46)
        Me.txtQttDistribution.Name = "txtQttDistribution"
        Me.txtQttDistribution.Size = New System.Drawing.Size(54, 20)
        Me.txtQttDistribution.TabIndex = 3
        '
        'lblQttDistribution
        '
        Me.lblQttDistribution.AutoSize = True
        Me.lblQttDistribution.Location = New System.Drawing.Point(14, 50)
        Me.lblQttDistribution.Name = "lblQttDistribution"
        Me.lblQttDistribution.Size = New System.Drawing.Size(124, 13)
        Me.lblQttDistribution.TabIndex = 2
        Me.lblQttDistribution.Text = "Quantité par distribution :"
        '
        'lblTotalDistribueJour
        '
        Me.lblTotalDistribueJour.AutoSize = True
        Me.lblTotalDistribueJour.Location = New System.Drawing.Point(14, 74)
        Me.lblTotalDistribueJour.Name = "lblTotalDistribueJour"
        Me.lblTotalDistribueJour.Size = New System.Drawing.Size(136, 13)
        Me.lblTotalDistribueJour.TabIndex = 5
        Me.lblTotalDistribueJour.Text = "Quantité distribué par jour : "
        '
        'lblMillilitre
        '
        Me.lblMillilitre.AutoSize = True
        Me.lblMillilitre.Location = New System.Drawing.Point(209, 50)
        Me.lblMillilitre.Name = "lblMillilitre"
        Me.lblMillilitre.Size = New System.Drawing.Size(17, 13)
        Me.lblMillilitre.TabIndex = 4
        Me.lblMillilitre.Text = "ml"
        '
        'gbxDetailProduit
        '
        Me.gbxDetailProduit.Controls.Add(Me.lblDureeDeVie)
        Me.gbxDetailProduit.Controls.Add(Me.lblDateUtilisation)
        Me.gbxDetailProduit.Location = New System.Drawing.Point(15, 132)
        Me.gbxDetailProduit.Name = "gbxDetailProduit"
        Me.gbxDetailProduit.Size = New System.Drawing.Size(330, 100)
        Me.gbxDetailProduit.TabIndex = 7
        Me.gbxDetailProduit.TabStop = False
        Me.gbxDetailProduit.Text = "Détail produit"
        '
        'lblDureeDeVie
        '
        Me.lblDureeDeVie.AutoSize = True
        Me.lblDureeDeVie.Location = New System.Drawing.Point(11, 22)
        Me.lblDureeDeVie.Name = "lblDureeDeVie"
        Me.lblDureeDeVie.Size = New System.Drawing.Size(144, 13)
        Me.lblDureeDeVie.TabIndex = 0
        Me.lblDureeDeVie.Text = "Contenance (Durée de vie) : "
        '
        'lblDateUtilisation
        '
        Me.lblDateUtilisation.AutoSize = True
        Me.lblDateUtilisation.Location = New System.Drawing.Point(11, 48)
        Me.lblDateUtilisation.Name = "lblDateUtilisation"
        Me.lblDateUtilisation.Size = New System.Drawing.Size(233, 13)
        Me.lblDateUtilisation.TabIndex = 1
        Me.lblDateUtilisation.Text = "Date du dernier remplissage (Date d'utilisation) : "
        '
        'lblNumVoie
        '
        Me.lblNumVoie.AutoSize = True
        Me.lblNumVoie.Location = New System.Drawing.Point(12, 26)
        Me.lblNumVoie.Name = "lblNumVoie"
        Me.lblNumVoie.Size = New System.Drawing.Size(66, 13)
        Me.lblNumVoie.TabIndex = 0
        Me.lblNumVoie.Text = "N° de voie : "
        '
        'cbxNumVoie
        '
        Me.cbxNumVoie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxNumVoie.FormattingEnabled = True
        Me.cbxNumVoie.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cbxNumVoie.Location = New System.Drawing.Point(84, 23)
        Me.cbxNumVoie.Name = "cbxNumVoie"
        Me.cbxNumVoie.Size = New System.Drawing.Size(62, 21)
        Me.cbxNumVoie.TabIndex = 1
        '
        'btnAjouterEntretien
        '
        Me.btnAjouterEntretien.Image = My.Resources.Resources.ajouter
        Me.btnAjouterEntretien.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAjouterEntretien.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAjouterEntretien.Location = New System.Drawing.Point(15, 260)
        Me.btnAjouterEntretien.Name = "btnAjouterEntretien"
        Me.btnAjouterEntretien.Size = New System.Drawing.Size(77, 39)
        Me.btnAjouterEntretien.TabIndex = 10
        Me.btnAjouterEntretien.Text = "&Ajouter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entretien"
        Me.btnAjouterEntretien.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAjouterEntretien.UseVisualStyleBackColor = True
        '
        'lblTexteEntretien
        '
        Me.lblTexteEntretien.AutoSize = True
        Me.lblTexteEntretien.Location = New System.Drawing.Point(12, 244)
        Me.lblTexteEntretien.Name = "lblTexteEntretien"
        Me.lblTexteEntretien.Size = New System.Drawing.Size(516, 13)
        Me.lblTexteEntretien.TabIndex = 9
        Me.lblTexteEntretien.Text = "Le produit dans la voie 1 sera à recharger tous les xxx jours. Prochain remplissag" & _
    "e calculé pour le xx/xx/xxxx"
        '
        'btnDetailsProduit
        '
        Me.btnDetailsProduit.Enabled = False
        Me.btnDetailsProduit.Image = My.Resources.Resources.Eye
        Me.btnDetailsProduit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnDetailsProduit.Location = New System.Drawing.Point(278, 103)
        Me.btnDetailsProduit.Name = "btnDetailsProduit"
        Me.btnDetailsProduit.Size = New System.Drawing.Size(25, 23)
        Me.btnDetailsProduit.TabIndex = 6
        Me.btnDetailsProduit.UseVisualStyleBackColor = True
        '
        'cbxProduit
        '
        Me.cbxProduit.DisplayMember = "numIdProduit"
        Me.cbxProduit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProduit.FormattingEnabled = True
        Me.cbxProduit.Location = New System.Drawing.Point(64, 105)
        Me.cbxProduit.Name = "cbxProduit"
        Me.cbxProduit.Size = New System.Drawing.Size(208, 21)
        Me.cbxProduit.TabIndex = 5
        Me.cbxProduit.ValueMember = "numIdProduit"
        '
        'lblProduit
        '
        Me.lblProduit.AutoSize = True
        Me.lblProduit.Location = New System.Drawing.Point(12, 107)
        Me.lblProduit.Name = "lblProduit"
        Me.lblProduit.Size = New System.Drawing.Size(46, 13)
        Me.lblProduit.TabIndex = 4
        Me.lblProduit.Text = "Produit :"
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnregistrer.Image = My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnEnregistrer.Location = New System.Drawing.Point(613, 428)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(85, 30)
        Me.btnEnregistrer.TabIndex = 1
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'frmMaterielDetailVoies
        '
        Me.AcceptButton = Me.btnEnregistrer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(780, 490)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.gbxDetailVoie)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMaterielDetailVoies"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Détail des voies"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.gbxDetailVoie, 0)
        Me.Controls.SetChildIndex(Me.btnEnregistrer, 0)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxDetailVoie.ResumeLayout(False)
        Me.gbxDetailVoie.PerformLayout()
        Me.gbxDistribution.ResumeLayout(False)
        Me.gbxDistribution.PerformLayout()
        CType(Me.txtNbrDistribution, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQttDistribution, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxDetailProduit.ResumeLayout(False)
        Me.gbxDetailProduit.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btnQuitter As Button
    Friend WithEvents lblVoie As Label
    Friend WithEvents gbxDetailVoie As GroupBox
    Friend WithEvents lblProduit As Label
    Friend WithEvents txtNbrDistribution As NumericUpDown
    Friend WithEvents lblNbrDistribution As Label
    Friend WithEvents btnDetailsProduit As Button
    Friend WithEvents cbxProduit As ComboBox
    Friend WithEvents lblMillilitre As Label
    Friend WithEvents txtQttDistribution As NumericUpDown
    Friend WithEvents lblQttDistribution As Label
    Friend WithEvents lblTexteEntretien As Label
    Friend WithEvents lblDureeDeVie As Label
    Friend WithEvents btnAjouterEntretien As Button
    Friend WithEvents lblTotalDistribueJour As Label
    Friend WithEvents lblDateUtilisation As Label
    Friend WithEvents lblNumVoie As Label
    Friend WithEvents cbxNumVoie As ComboBox
    Friend WithEvents btnEnregistrer As Button
    Friend WithEvents gbxDetailProduit As GroupBox
    Friend WithEvents gbxDistribution As GroupBox
    Friend WithEvents UcCommentaires As Obmetor.Common.UcRichTextBox
    Friend WithEvents lblCommentaires As Label
    Friend WithEvents btnSupprimer As Button
    Friend WithEvents ToolTip1 As ToolTip
End Class
