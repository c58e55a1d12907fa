<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCoraux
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SplitContainerl = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.CriteresRechercheCrustaces = New System.Windows.Forms.GroupBox()
        Me.lblRechercherDans = New System.Windows.Forms.Label()
        Me.lblRecherche = New System.Windows.Forms.Label()
        Me.cbxCriteresCoraux = New System.Windows.Forms.ComboBox()
        Me.txtRechercheCoraux = New System.Windows.Forms.TextBox()
        Me.LstCoraux = New System.Windows.Forms.ListBox()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.richText = New System.Windows.Forms.RichTextBox()
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.SplitContainerl.Panel1.SuspendLayout()
        Me.SplitContainerl.Panel2.SuspendLayout()
        Me.SplitContainerl.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.CriteresRechercheCrustaces.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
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
        Me.SplitContainerl.Panel2.Controls.Add(Me.SplitContainer3)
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.CriteresRechercheCrustaces)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.LstCoraux)
        Me.SplitContainer2.Size = New System.Drawing.Size(305, 652)
        Me.SplitContainer2.SplitterDistance = 70
        Me.SplitContainer2.TabIndex = 0
        '
        'CriteresRechercheCrustaces
        '
        Me.CriteresRechercheCrustaces.Controls.Add(Me.lblRechercherDans)
        Me.CriteresRechercheCrustaces.Controls.Add(Me.lblRecherche)
        Me.CriteresRechercheCrustaces.Controls.Add(Me.cbxCriteresCoraux)
        Me.CriteresRechercheCrustaces.Controls.Add(Me.txtRechercheCoraux)
        Me.CriteresRechercheCrustaces.Location = New System.Drawing.Point(3, 3)
        Me.CriteresRechercheCrustaces.Name = "CriteresRechercheCrustaces"
        Me.CriteresRechercheCrustaces.Size = New System.Drawing.Size(299, 63)
        Me.CriteresRechercheCrustaces.TabIndex = 18
        Me.CriteresRechercheCrustaces.TabStop = False
        Me.CriteresRechercheCrustaces.Text = "Critères de recherche"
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
        'cbxCriteresCoraux
        '
        Me.cbxCriteresCoraux.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCriteresCoraux.FormattingEnabled = True
        Me.cbxCriteresCoraux.Items.AddRange(New Object() {"Nom Scientifique", "Origine", "Alimentation", "Reproduction", "Utilité", "Particularité", "Tous"})
        Me.cbxCriteresCoraux.Location = New System.Drawing.Point(152, 35)
        Me.cbxCriteresCoraux.Name = "cbxCriteresCoraux"
        Me.cbxCriteresCoraux.Size = New System.Drawing.Size(140, 21)
        Me.cbxCriteresCoraux.TabIndex = 10
        '
        'txtRechercheCoraux
        '
        Me.txtRechercheCoraux.Location = New System.Drawing.Point(6, 35)
        Me.txtRechercheCoraux.Name = "txtRechercheCoraux"
        Me.txtRechercheCoraux.Size = New System.Drawing.Size(140, 20)
        Me.txtRechercheCoraux.TabIndex = 9
        '
        'LstCoraux
        '
        Me.LstCoraux.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstCoraux.FormattingEnabled = True
        Me.LstCoraux.Location = New System.Drawing.Point(0, 0)
        Me.LstCoraux.Name = "LstCoraux"
        Me.LstCoraux.Size = New System.Drawing.Size(305, 578)
        Me.LstCoraux.TabIndex = 18
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.richText)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.PictureBox)
        Me.SplitContainer3.Size = New System.Drawing.Size(485, 652)
        Me.SplitContainer3.SplitterDistance = 150
        Me.SplitContainer3.TabIndex = 0
        '
        'richText
        '
        Me.richText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.richText.Location = New System.Drawing.Point(0, 0)
        Me.richText.Name = "richText"
        Me.richText.ReadOnly = True
        Me.richText.Size = New System.Drawing.Size(485, 150)
        Me.richText.TabIndex = 20
        Me.richText.Text = ""
        '
        'PictureBox
        '
        Me.PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(485, 498)
        Me.PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox.TabIndex = 36
        Me.PictureBox.TabStop = False
        '
        'ucCoraux
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerl)
        Me.Name = "ucCoraux"
        Me.Size = New System.Drawing.Size(794, 652)
        Me.SplitContainerl.Panel1.ResumeLayout(False)
        Me.SplitContainerl.Panel2.ResumeLayout(False)
        Me.SplitContainerl.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.CriteresRechercheCrustaces.ResumeLayout(False)
        Me.CriteresRechercheCrustaces.PerformLayout()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainerl As SplitContainer
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents LstCoraux As ListBox
    Friend WithEvents SplitContainer3 As SplitContainer
    Friend WithEvents richText As RichTextBox
    Friend WithEvents CriteresRechercheCrustaces As GroupBox
    Friend WithEvents lblRechercherDans As Label
    Friend WithEvents lblRecherche As Label
    Friend WithEvents cbxCriteresCoraux As ComboBox
    Friend WithEvents txtRechercheCoraux As TextBox
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
End Class
