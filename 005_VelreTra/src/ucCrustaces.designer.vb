<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCrustaces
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
    Me.cbxCriteresCrustace = New System.Windows.Forms.ComboBox()
    Me.txtRechercheCrustace = New System.Windows.Forms.TextBox()
    Me.LstCrustaces = New System.Windows.Forms.ListBox()
    Me.richText = New System.Windows.Forms.RichTextBox()
    Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
    Me.PictureBox = New System.Windows.Forms.PictureBox()
    Me.SplitContainerl.Panel1.SuspendLayout()
    Me.SplitContainerl.Panel2.SuspendLayout()
    Me.SplitContainerl.SuspendLayout()
    Me.SplitContainer2.Panel1.SuspendLayout()
    Me.SplitContainer2.Panel2.SuspendLayout()
    Me.SplitContainer2.SuspendLayout()
    Me.CriteresRechercheCrustaces.SuspendLayout()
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
    Me.SplitContainerl.IsSplitterFixed = true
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
    Me.SplitContainer2.IsSplitterFixed = true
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
    Me.SplitContainer2.Panel2.Controls.Add(Me.LstCrustaces)
    Me.SplitContainer2.Size = New System.Drawing.Size(305, 652)
    Me.SplitContainer2.SplitterDistance = 70
    Me.SplitContainer2.TabIndex = 0
    '
    'CriteresRechercheCrustaces
    '
    Me.CriteresRechercheCrustaces.Controls.Add(Me.lblRechercherDans)
    Me.CriteresRechercheCrustaces.Controls.Add(Me.lblRecherche)
    Me.CriteresRechercheCrustaces.Controls.Add(Me.cbxCriteresCrustace)
    Me.CriteresRechercheCrustaces.Controls.Add(Me.txtRechercheCrustace)
    Me.CriteresRechercheCrustaces.Location = New System.Drawing.Point(3, 3)
    Me.CriteresRechercheCrustaces.Name = "CriteresRechercheCrustaces"
    Me.CriteresRechercheCrustaces.Size = New System.Drawing.Size(299, 63)
    Me.CriteresRechercheCrustaces.TabIndex = 17
    Me.CriteresRechercheCrustaces.TabStop = false
    Me.CriteresRechercheCrustaces.Text = "Critères de recherche"
    '
    'lblRechercherDans
    '
    Me.lblRechercherDans.AutoSize = true
    Me.lblRechercherDans.Location = New System.Drawing.Point(149, 19)
    Me.lblRechercherDans.Name = "lblRechercherDans"
    Me.lblRechercherDans.Size = New System.Drawing.Size(101, 13)
    Me.lblRechercherDans.TabIndex = 12
    Me.lblRechercherDans.Text = "Rechercher dans   :"
    '
    'lblRecherche
    '
    Me.lblRecherche.AutoSize = true
    Me.lblRecherche.Location = New System.Drawing.Point(3, 19)
    Me.lblRecherche.Name = "lblRecherche"
    Me.lblRecherche.Size = New System.Drawing.Size(69, 13)
    Me.lblRecherche.TabIndex = 11
    Me.lblRecherche.Text = "Recherche  :"
    '
    'cbxCriteresCrustace
    '
    Me.cbxCriteresCrustace.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cbxCriteresCrustace.FormattingEnabled = true
    Me.cbxCriteresCrustace.Items.AddRange(New Object() {"Nom Scientifique", "Origine", "Alimentation", "Reproduction", "Utilité", "Particularité", "Tous"})
    Me.cbxCriteresCrustace.Location = New System.Drawing.Point(152, 35)
    Me.cbxCriteresCrustace.Name = "cbxCriteresCrustace"
    Me.cbxCriteresCrustace.Size = New System.Drawing.Size(140, 21)
    Me.cbxCriteresCrustace.TabIndex = 10
    '
    'txtRechercheCrustace
    '
    Me.txtRechercheCrustace.Location = New System.Drawing.Point(6, 35)
    Me.txtRechercheCrustace.Name = "txtRechercheCrustace"
    Me.txtRechercheCrustace.Size = New System.Drawing.Size(140, 20)
    Me.txtRechercheCrustace.TabIndex = 9
    '
    'LstCrustaces
    '
    Me.LstCrustaces.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LstCrustaces.FormattingEnabled = true
    Me.LstCrustaces.Location = New System.Drawing.Point(0, 0)
    Me.LstCrustaces.Name = "LstCrustaces"
    Me.LstCrustaces.Size = New System.Drawing.Size(305, 578)
    Me.LstCrustaces.TabIndex = 18
    '
    'richText
    '
    Me.richText.Dock = System.Windows.Forms.DockStyle.Fill
    Me.richText.Location = New System.Drawing.Point(0, 0)
    Me.richText.Name = "richText"
    Me.richText.ReadOnly = true
    Me.richText.Size = New System.Drawing.Size(485, 257)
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
    Me.SplitContainer1.SplitterDistance = 257
    Me.SplitContainer1.TabIndex = 22
    '
    'PictureBox
    '
    Me.PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PictureBox.Location = New System.Drawing.Point(0, 0)
    Me.PictureBox.Name = "PictureBox"
    Me.PictureBox.Size = New System.Drawing.Size(485, 391)
    Me.PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.PictureBox.TabIndex = 36
    Me.PictureBox.TabStop = false
    '
    'ucCrustaces
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.SplitContainerl)
    Me.Name = "ucCrustaces"
    Me.Size = New System.Drawing.Size(794, 652)
    Me.SplitContainerl.Panel1.ResumeLayout(false)
    Me.SplitContainerl.Panel2.ResumeLayout(false)
    Me.SplitContainerl.ResumeLayout(false)
    Me.SplitContainer2.Panel1.ResumeLayout(false)
    Me.SplitContainer2.Panel2.ResumeLayout(false)
    Me.SplitContainer2.ResumeLayout(false)
    Me.CriteresRechercheCrustaces.ResumeLayout(false)
    Me.CriteresRechercheCrustaces.PerformLayout()
    Me.SplitContainer1.Panel1.ResumeLayout(false)
    Me.SplitContainer1.Panel2.ResumeLayout(false)
    Me.SplitContainer1.ResumeLayout(false)
    CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(false)

End Sub
    Friend WithEvents SplitContainerl As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents CriteresRechercheCrustaces As System.Windows.Forms.GroupBox
    Friend WithEvents lblRecherche As System.Windows.Forms.Label
    Friend WithEvents cbxCriteresCrustace As System.Windows.Forms.ComboBox
    Friend WithEvents txtRechercheCrustace As System.Windows.Forms.TextBox
    Friend WithEvents LstCrustaces As System.Windows.Forms.ListBox
    Friend WithEvents lblRechercherDans As System.Windows.Forms.Label
    Friend WithEvents richText As System.Windows.Forms.RichTextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox

End Class
