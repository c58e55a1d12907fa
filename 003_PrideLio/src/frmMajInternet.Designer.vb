Imports PrideLio.Presentation

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMajInternet
    Inherits FormBase

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMajInternet))
        Me.gbxMajLogiciel = New System.Windows.Forms.GroupBox()
        Me.lblValNouvelleVersionLogiciel = New System.Windows.Forms.Label()
        Me.lblValVersionActuelleLogiciel = New System.Windows.Forms.Label()
        Me.lblNouvelleVersionLogiciel = New System.Windows.Forms.Label()
        Me.lblVersionActuelleLogiciel = New System.Windows.Forms.Label()
        Me.btnMajLogiciel = New System.Windows.Forms.Button()
        Me.gbxMajDonnées = New System.Windows.Forms.GroupBox()
        Me.lblTelechargement = New System.Windows.Forms.Label()
        Me.pictChargementDonnees = New System.Windows.Forms.PictureBox()
        Me.lblValNouvelleVersionDonnees = New System.Windows.Forms.Label()
        Me.lblValVersionActuelleDonnees = New System.Windows.Forms.Label()
        Me.lblNouvelleVersionDonnees = New System.Windows.Forms.Label()
        Me.lblVersionActuelleDonnees = New System.Windows.Forms.Label()
        Me.btnMajDonnees = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.btnToutMettreAJour = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblEtat = New System.Windows.Forms.Label()
        Me.gbxMajLogiciel.SuspendLayout()
        Me.gbxMajDonnées.SuspendLayout()
        CType(Me.pictChargementDonnees, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbxMajLogiciel
        '
        Me.gbxMajLogiciel.Controls.Add(Me.lblValNouvelleVersionLogiciel)
        Me.gbxMajLogiciel.Controls.Add(Me.lblValVersionActuelleLogiciel)
        Me.gbxMajLogiciel.Controls.Add(Me.lblNouvelleVersionLogiciel)
        Me.gbxMajLogiciel.Controls.Add(Me.lblVersionActuelleLogiciel)
        Me.gbxMajLogiciel.Controls.Add(Me.btnMajLogiciel)
        Me.gbxMajLogiciel.Location = New System.Drawing.Point(159, 12)
        Me.gbxMajLogiciel.Name = "gbxMajLogiciel"
        Me.gbxMajLogiciel.Size = New System.Drawing.Size(374, 86)
        Me.gbxMajLogiciel.TabIndex = 1
        Me.gbxMajLogiciel.TabStop = False
        Me.gbxMajLogiciel.Text = "Mise à jour du logiciel"
        '
        'lblValNouvelleVersionLogiciel
        '
        Me.lblValNouvelleVersionLogiciel.AutoSize = True
        Me.lblValNouvelleVersionLogiciel.Location = New System.Drawing.Point(120, 61)
        Me.lblValNouvelleVersionLogiciel.Name = "lblValNouvelleVersionLogiciel"
        Me.lblValNouvelleVersionLogiciel.Size = New System.Drawing.Size(46, 13)
        Me.lblValNouvelleVersionLogiciel.TabIndex = 3
        Me.lblValNouvelleVersionLogiciel.Text = "V x.x.x.x"
        '
        'lblValVersionActuelleLogiciel
        '
        Me.lblValVersionActuelleLogiciel.AutoSize = True
        Me.lblValVersionActuelleLogiciel.Location = New System.Drawing.Point(120, 31)
        Me.lblValVersionActuelleLogiciel.Name = "lblValVersionActuelleLogiciel"
        Me.lblValVersionActuelleLogiciel.Size = New System.Drawing.Size(46, 13)
        Me.lblValVersionActuelleLogiciel.TabIndex = 1
        Me.lblValVersionActuelleLogiciel.Text = "V x.x.x.x"
        '
        'lblNouvelleVersionLogiciel
        '
        Me.lblNouvelleVersionLogiciel.AutoSize = True
        Me.lblNouvelleVersionLogiciel.Location = New System.Drawing.Point(19, 61)
        Me.lblNouvelleVersionLogiciel.Name = "lblNouvelleVersionLogiciel"
        Me.lblNouvelleVersionLogiciel.Size = New System.Drawing.Size(95, 13)
        Me.lblNouvelleVersionLogiciel.TabIndex = 2
        Me.lblNouvelleVersionLogiciel.Text = "Nouvelle version : "
        '
        'lblVersionActuelleLogiciel
        '
        Me.lblVersionActuelleLogiciel.AutoSize = True
        Me.lblVersionActuelleLogiciel.Location = New System.Drawing.Point(19, 31)
        Me.lblVersionActuelleLogiciel.Name = "lblVersionActuelleLogiciel"
        Me.lblVersionActuelleLogiciel.Size = New System.Drawing.Size(91, 13)
        Me.lblVersionActuelleLogiciel.TabIndex = 0
        Me.lblVersionActuelleLogiciel.Text = "Version actuelle : "
        '
        'btnMajLogiciel
        '
        Me.btnMajLogiciel.Image = My.Resources.telecharger
        Me.btnMajLogiciel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMajLogiciel.Location = New System.Drawing.Point(272, 37)
        Me.btnMajLogiciel.Name = "btnMajLogiciel"
        Me.btnMajLogiciel.Size = New System.Drawing.Size(92, 30)
        Me.btnMajLogiciel.TabIndex = 4
        Me.btnMajLogiciel.Text = "&Mettre à jour"
        Me.btnMajLogiciel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMajLogiciel.UseVisualStyleBackColor = True
        '
        'gbxMajDonnées
        '
        Me.gbxMajDonnées.Controls.Add(Me.lblTelechargement)
        Me.gbxMajDonnées.Controls.Add(Me.pictChargementDonnees)
        Me.gbxMajDonnées.Controls.Add(Me.lblValNouvelleVersionDonnees)
        Me.gbxMajDonnées.Controls.Add(Me.lblValVersionActuelleDonnees)
        Me.gbxMajDonnées.Controls.Add(Me.lblNouvelleVersionDonnees)
        Me.gbxMajDonnées.Controls.Add(Me.lblVersionActuelleDonnees)
        Me.gbxMajDonnées.Controls.Add(Me.btnMajDonnees)
        Me.gbxMajDonnées.Location = New System.Drawing.Point(159, 104)
        Me.gbxMajDonnées.Name = "gbxMajDonnées"
        Me.gbxMajDonnées.Size = New System.Drawing.Size(374, 137)
        Me.gbxMajDonnées.TabIndex = 2
        Me.gbxMajDonnées.TabStop = False
        Me.gbxMajDonnées.Text = "Mise à jour des données"
        '
        'lblTelechargement
        '
        Me.lblTelechargement.AutoSize = True
        Me.lblTelechargement.Location = New System.Drawing.Point(31, 112)
        Me.lblTelechargement.Name = "lblTelechargement"
        Me.lblTelechargement.Size = New System.Drawing.Size(0, 13)
        Me.lblTelechargement.TabIndex = 5
        '
        'pictChargementDonnees
        '
        Me.pictChargementDonnees.Image = My.Resources.chargement
        Me.pictChargementDonnees.Location = New System.Drawing.Point(22, 95)
        Me.pictChargementDonnees.Name = "pictChargementDonnees"
        Me.pictChargementDonnees.Size = New System.Drawing.Size(342, 19)
        Me.pictChargementDonnees.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictChargementDonnees.TabIndex = 43
        Me.pictChargementDonnees.TabStop = False
        Me.pictChargementDonnees.Visible = False
        '
        'lblValNouvelleVersionDonnees
        '
        Me.lblValNouvelleVersionDonnees.AutoSize = True
        Me.lblValNouvelleVersionDonnees.Location = New System.Drawing.Point(120, 63)
        Me.lblValNouvelleVersionDonnees.Name = "lblValNouvelleVersionDonnees"
        Me.lblValNouvelleVersionDonnees.Size = New System.Drawing.Size(46, 13)
        Me.lblValNouvelleVersionDonnees.TabIndex = 3
        Me.lblValNouvelleVersionDonnees.Text = "V x.x.x.x"
        '
        'lblValVersionActuelleDonnees
        '
        Me.lblValVersionActuelleDonnees.AutoSize = True
        Me.lblValVersionActuelleDonnees.Location = New System.Drawing.Point(120, 33)
        Me.lblValVersionActuelleDonnees.Name = "lblValVersionActuelleDonnees"
        Me.lblValVersionActuelleDonnees.Size = New System.Drawing.Size(46, 13)
        Me.lblValVersionActuelleDonnees.TabIndex = 1
        Me.lblValVersionActuelleDonnees.Text = "V x.x.x.x"
        '
        'lblNouvelleVersionDonnees
        '
        Me.lblNouvelleVersionDonnees.AutoSize = True
        Me.lblNouvelleVersionDonnees.Location = New System.Drawing.Point(19, 63)
        Me.lblNouvelleVersionDonnees.Name = "lblNouvelleVersionDonnees"
        Me.lblNouvelleVersionDonnees.Size = New System.Drawing.Size(93, 13)
        Me.lblNouvelleVersionDonnees.TabIndex = 2
        Me.lblNouvelleVersionDonnees.Text = "Dernière version : "
        '
        'lblVersionActuelleDonnees
        '
        Me.lblVersionActuelleDonnees.AutoSize = True
        Me.lblVersionActuelleDonnees.Location = New System.Drawing.Point(19, 33)
        Me.lblVersionActuelleDonnees.Name = "lblVersionActuelleDonnees"
        Me.lblVersionActuelleDonnees.Size = New System.Drawing.Size(91, 13)
        Me.lblVersionActuelleDonnees.TabIndex = 0
        Me.lblVersionActuelleDonnees.Text = "Version actuelle : "
        '
        'btnMajDonnees
        '
        Me.btnMajDonnees.Image = My.Resources.telecharger
        Me.btnMajDonnees.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMajDonnees.Location = New System.Drawing.Point(272, 39)
        Me.btnMajDonnees.Name = "btnMajDonnees"
        Me.btnMajDonnees.Size = New System.Drawing.Size(92, 30)
        Me.btnMajDonnees.TabIndex = 4
        Me.btnMajDonnees.Text = "&Mettre à jour"
        Me.btnMajDonnees.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMajDonnees.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = My.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(467, 276)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(67, 30)
        Me.btnQuitter.TabIndex = 5
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'btnToutMettreAJour
        '
        Me.btnToutMettreAJour.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnToutMettreAJour.Image = My.Resources.telecharger
        Me.btnToutMettreAJour.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnToutMettreAJour.Location = New System.Drawing.Point(344, 276)
        Me.btnToutMettreAJour.Name = "btnToutMettreAJour"
        Me.btnToutMettreAJour.Size = New System.Drawing.Size(117, 30)
        Me.btnToutMettreAJour.TabIndex = 4
        Me.btnToutMettreAJour.Text = "&Tout mettre à jour"
        Me.btnToutMettreAJour.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnToutMettreAJour.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 312)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.miseAJour
        Me.PictureBox2.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 22
        Me.PictureBox2.TabStop = False
        '
        'lblEtat
        '
        Me.lblEtat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEtat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblEtat.Location = New System.Drawing.Point(159, 245)
        Me.lblEtat.Name = "lblEtat"
        Me.lblEtat.Size = New System.Drawing.Size(374, 23)
        Me.lblEtat.TabIndex = 3
        Me.lblEtat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMajInternet
        '
        Me.AcceptButton = Me.btnToutMettreAJour
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(546, 336)
        Me.Controls.Add(Me.btnToutMettreAJour)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.lblEtat)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.gbxMajDonnées)
        Me.Controls.Add(Me.gbxMajLogiciel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMajInternet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Centre de mise à jour"
        Me.Controls.SetChildIndex(Me.gbxMajLogiciel, 0)
        Me.Controls.SetChildIndex(Me.gbxMajDonnées, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.lblEtat, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.btnToutMettreAJour, 0)
        Me.gbxMajLogiciel.ResumeLayout(False)
        Me.gbxMajLogiciel.PerformLayout()
        Me.gbxMajDonnées.ResumeLayout(False)
        Me.gbxMajDonnées.PerformLayout()
        CType(Me.pictChargementDonnees, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbxMajLogiciel As System.Windows.Forms.GroupBox
    Friend WithEvents gbxMajDonnées As System.Windows.Forms.GroupBox
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents lblNouvelleVersionLogiciel As System.Windows.Forms.Label
    Friend WithEvents lblVersionActuelleLogiciel As System.Windows.Forms.Label
    Friend WithEvents btnMajLogiciel As System.Windows.Forms.Button
    Friend WithEvents lblValNouvelleVersionLogiciel As System.Windows.Forms.Label
    Friend WithEvents lblValVersionActuelleLogiciel As System.Windows.Forms.Label
    Friend WithEvents lblValNouvelleVersionDonnees As System.Windows.Forms.Label
    Friend WithEvents lblValVersionActuelleDonnees As System.Windows.Forms.Label
    Friend WithEvents lblNouvelleVersionDonnees As System.Windows.Forms.Label
    Friend WithEvents lblVersionActuelleDonnees As System.Windows.Forms.Label
    Friend WithEvents btnMajDonnees As System.Windows.Forms.Button
    Friend WithEvents pictChargementDonnees As System.Windows.Forms.PictureBox
    Friend WithEvents btnToutMettreAJour As System.Windows.Forms.Button
    Friend WithEvents lblTelechargement As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblEtat As System.Windows.Forms.Label
End Class
