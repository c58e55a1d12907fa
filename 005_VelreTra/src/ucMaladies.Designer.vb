<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMaladies
    Inherits System.Windows.Forms.UserControl

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SplitContainerl = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.CriteresRechercheMaladies = New System.Windows.Forms.GroupBox()
        Me.lblRechercherDans = New System.Windows.Forms.Label()
        Me.lblRecherche = New System.Windows.Forms.Label()
        Me.cbxCriteresMaladie = New System.Windows.Forms.ComboBox()
        Me.txtRechercheMaladie = New System.Windows.Forms.TextBox()
        Me.LstMaladies = New System.Windows.Forms.ListBox()
        Me.richText = New System.Windows.Forms.RichTextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.SplitContainerl.Panel1.SuspendLayout()
        Me.SplitContainerl.Panel2.SuspendLayout()
        Me.SplitContainerl.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.CriteresRechercheMaladies.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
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
        Me.SplitContainerl.Panel2.Controls.Add(Me.SplitContainer1)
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.CriteresRechercheMaladies)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.LstMaladies)
        Me.SplitContainer2.Size = New System.Drawing.Size(305, 652)
        Me.SplitContainer2.SplitterDistance = 70
        Me.SplitContainer2.TabIndex = 0
        '
        'CriteresRechercheMaladies
        '
        Me.CriteresRechercheMaladies.Controls.Add(Me.lblRechercherDans)
        Me.CriteresRechercheMaladies.Controls.Add(Me.lblRecherche)
        Me.CriteresRechercheMaladies.Controls.Add(Me.cbxCriteresMaladie)
        Me.CriteresRechercheMaladies.Controls.Add(Me.txtRechercheMaladie)
        Me.CriteresRechercheMaladies.Location = New System.Drawing.Point(3, 3)
        Me.CriteresRechercheMaladies.Name = "CriteresRechercheMaladies"
        Me.CriteresRechercheMaladies.Size = New System.Drawing.Size(299, 63)
        Me.CriteresRechercheMaladies.TabIndex = 17
        Me.CriteresRechercheMaladies.TabStop = False
        Me.CriteresRechercheMaladies.Text = "Critères de recherche"
        '
        'lblRechercherDans
        '
        Me.lblRechercherDans.AutoSize = True
        Me.lblRechercherDans.Location = New System.Drawing.Point(149, 19)
        Me.lblRechercherDans.Name = "lblRechercherDans"
        Me.lblRechercherDans.Size = New System.Drawing.Size(101, 13)
        Me.lblRechercherDans.TabIndex = 12
        Me.lblRechercherDans.Text = "Rechercher dans   :"
        '
        'lblRecherche
        '
        Me.lblRecherche.AutoSize = True
        Me.lblRecherche.Location = New System.Drawing.Point(3, 19)
        Me.lblRecherche.Name = "lblRecherche"
        Me.lblRecherche.Size = New System.Drawing.Size(69, 13)
        Me.lblRecherche.TabIndex = 11
        Me.lblRecherche.Text = "Recherche  :"
        '
        'cbxCriteresMaladie
        '
        Me.cbxCriteresMaladie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCriteresMaladie.FormattingEnabled = True
        Me.cbxCriteresMaladie.Items.AddRange(New Object() {"Nom", "Symptôme", "Cause", "Effet", "Traitement", "Tous"})
        Me.cbxCriteresMaladie.Location = New System.Drawing.Point(152, 35)
        Me.cbxCriteresMaladie.Name = "cbxCriteresMaladie"
        Me.cbxCriteresMaladie.Size = New System.Drawing.Size(140, 21)
        Me.cbxCriteresMaladie.TabIndex = 10
        '
        'txtRechercheMaladie
        '
        Me.txtRechercheMaladie.Location = New System.Drawing.Point(6, 35)
        Me.txtRechercheMaladie.Name = "txtRechercheMaladie"
        Me.txtRechercheMaladie.Size = New System.Drawing.Size(140, 20)
        Me.txtRechercheMaladie.TabIndex = 9
        '
        'LstMaladies
        '
        Me.LstMaladies.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstMaladies.FormattingEnabled = True
        Me.LstMaladies.Location = New System.Drawing.Point(0, 0)
        Me.LstMaladies.Name = "LstMaladies"
        Me.LstMaladies.Size = New System.Drawing.Size(305, 578)
        Me.LstMaladies.TabIndex = 18
        '
        'richText
        '
        Me.richText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.richText.Location = New System.Drawing.Point(0, 0)
        Me.richText.Name = "richText"
        Me.richText.ReadOnly = True
        Me.richText.Size = New System.Drawing.Size(485, 367)
        Me.richText.TabIndex = 21
        Me.richText.Text = ""
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.richText)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox)
        Me.SplitContainer1.Size = New System.Drawing.Size(485, 652)
        Me.SplitContainer1.SplitterDistance = 367
        Me.SplitContainer1.TabIndex = 22
        '
        'PictureBox
        '
        Me.PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(485, 281)
        Me.PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox.TabIndex = 37
        Me.PictureBox.TabStop = False
        '
        'ucMaladies
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerl)
        Me.Name = "ucMaladies"
        Me.Size = New System.Drawing.Size(794, 652)
        Me.SplitContainerl.Panel1.ResumeLayout(False)
        Me.SplitContainerl.Panel2.ResumeLayout(False)
        Me.SplitContainerl.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.CriteresRechercheMaladies.ResumeLayout(False)
        Me.CriteresRechercheMaladies.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerl As SplitContainer
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents CriteresRechercheMaladies As GroupBox
    Friend WithEvents lblRecherche As Label
    Friend WithEvents cbxCriteresMaladie As ComboBox
    Friend WithEvents txtRechercheMaladie As TextBox
    Friend WithEvents LstMaladies As ListBox
    Friend WithEvents lblRechercherDans As Label
    Friend WithEvents richText As RichTextBox
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents PictureBox As PictureBox
End Class
