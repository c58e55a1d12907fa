<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEscargots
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
        Me.CriteresRechercheEscargots = New System.Windows.Forms.GroupBox()
        Me.lblRechercherDans = New System.Windows.Forms.Label()
        Me.lblRecherche = New System.Windows.Forms.Label()
        Me.cbxCriteresEscargot = New System.Windows.Forms.ComboBox()
        Me.txtRechercheEscargot = New System.Windows.Forms.TextBox()
        Me.LstEscargots = New System.Windows.Forms.ListBox()
        Me.richText = New System.Windows.Forms.RichTextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.SplitContainerl.Panel1.SuspendLayout()
        Me.SplitContainerl.Panel2.SuspendLayout()
        Me.SplitContainerl.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.CriteresRechercheEscargots.SuspendLayout()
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.CriteresRechercheEscargots)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.LstEscargots)
        Me.SplitContainer2.Size = New System.Drawing.Size(305, 652)
        Me.SplitContainer2.SplitterDistance = 70
        Me.SplitContainer2.TabIndex = 0
        '
        'CriteresRechercheEscargots
        '
        Me.CriteresRechercheEscargots.Controls.Add(Me.lblRechercherDans)
        Me.CriteresRechercheEscargots.Controls.Add(Me.lblRecherche)
        Me.CriteresRechercheEscargots.Controls.Add(Me.cbxCriteresEscargot)
        Me.CriteresRechercheEscargots.Controls.Add(Me.txtRechercheEscargot)
        Me.CriteresRechercheEscargots.Location = New System.Drawing.Point(3, 3)
        Me.CriteresRechercheEscargots.Name = "CriteresRechercheEscargots"
        Me.CriteresRechercheEscargots.Size = New System.Drawing.Size(299, 63)
        Me.CriteresRechercheEscargots.TabIndex = 17
        Me.CriteresRechercheEscargots.TabStop = False
        Me.CriteresRechercheEscargots.Text = "Critères de recherche"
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
        'cbxCriteresEscargot
        '
        Me.cbxCriteresEscargot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCriteresEscargot.FormattingEnabled = True
        Me.cbxCriteresEscargot.Items.AddRange(New Object() {"Nom Scientifique", "Origine", "Respiration", "Reproduction", "Utilité", "Particularité", "Tous"})
        Me.cbxCriteresEscargot.Location = New System.Drawing.Point(152, 35)
        Me.cbxCriteresEscargot.Name = "cbxCriteresEscargot"
        Me.cbxCriteresEscargot.Size = New System.Drawing.Size(140, 21)
        Me.cbxCriteresEscargot.TabIndex = 10
        '
        'txtRechercheEscargot
        '
        Me.txtRechercheEscargot.Location = New System.Drawing.Point(6, 35)
        Me.txtRechercheEscargot.Name = "txtRechercheEscargot"
        Me.txtRechercheEscargot.Size = New System.Drawing.Size(140, 20)
        Me.txtRechercheEscargot.TabIndex = 9
        '
        'LstEscargots
        '
        Me.LstEscargots.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstEscargots.FormattingEnabled = True
        Me.LstEscargots.Location = New System.Drawing.Point(0, 0)
        Me.LstEscargots.Name = "LstEscargots"
        Me.LstEscargots.Size = New System.Drawing.Size(305, 578)
        Me.LstEscargots.TabIndex = 18
        '
        'richText
        '
        Me.richText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.richText.Location = New System.Drawing.Point(0, 0)
        Me.richText.Name = "richText"
        Me.richText.ReadOnly = True
        Me.richText.Size = New System.Drawing.Size(485, 276)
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
        Me.SplitContainer1.SplitterDistance = 276
        Me.SplitContainer1.TabIndex = 22
        '
        'PictureBox
        '
        Me.PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(485, 372)
        Me.PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox.TabIndex = 36
        Me.PictureBox.TabStop = False
        '
        'ucEscargots
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerl)
        Me.Name = "ucEscargots"
        Me.Size = New System.Drawing.Size(794, 652)
        Me.SplitContainerl.Panel1.ResumeLayout(False)
        Me.SplitContainerl.Panel2.ResumeLayout(False)
        Me.SplitContainerl.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.CriteresRechercheEscargots.ResumeLayout(False)
        Me.CriteresRechercheEscargots.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerl As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents CriteresRechercheEscargots As System.Windows.Forms.GroupBox
    Friend WithEvents lblRecherche As System.Windows.Forms.Label
    Friend WithEvents cbxCriteresEscargot As System.Windows.Forms.ComboBox
    Friend WithEvents txtRechercheEscargot As System.Windows.Forms.TextBox
    Friend WithEvents LstEscargots As System.Windows.Forms.ListBox
    Friend WithEvents lblRechercherDans As System.Windows.Forms.Label
    Friend WithEvents richText As System.Windows.Forms.RichTextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
End Class
