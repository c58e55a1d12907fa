<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcProduits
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
        Me.CriteresRechercheProduits = New System.Windows.Forms.GroupBox()
        Me.lblRechercherDans = New System.Windows.Forms.Label()
        Me.lblRecherche = New System.Windows.Forms.Label()
        Me.cbxCriteresProduit = New System.Windows.Forms.ComboBox()
        Me.txtRechercheProduit = New System.Windows.Forms.TextBox()
        Me.LstProduits = New System.Windows.Forms.ListBox()
        Me.richText = New System.Windows.Forms.RichTextBox()
        Me.SplitContainerl.Panel1.SuspendLayout()
        Me.SplitContainerl.Panel2.SuspendLayout()
        Me.SplitContainerl.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.CriteresRechercheProduits.SuspendLayout()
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
        Me.SplitContainerl.Panel2.Controls.Add(Me.richText)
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.CriteresRechercheProduits)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.LstProduits)
        Me.SplitContainer2.Size = New System.Drawing.Size(305, 652)
        Me.SplitContainer2.SplitterDistance = 70
        Me.SplitContainer2.TabIndex = 0
        '
        'CriteresRechercheProduits
        '
        Me.CriteresRechercheProduits.Controls.Add(Me.lblRechercherDans)
        Me.CriteresRechercheProduits.Controls.Add(Me.lblRecherche)
        Me.CriteresRechercheProduits.Controls.Add(Me.cbxCriteresProduit)
        Me.CriteresRechercheProduits.Controls.Add(Me.txtRechercheProduit)
        Me.CriteresRechercheProduits.Location = New System.Drawing.Point(3, 3)
        Me.CriteresRechercheProduits.Name = "CriteresRechercheProduits"
        Me.CriteresRechercheProduits.Size = New System.Drawing.Size(299, 63)
        Me.CriteresRechercheProduits.TabIndex = 17
        Me.CriteresRechercheProduits.TabStop = False
        Me.CriteresRechercheProduits.Text = "Critères de recherche"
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
        'cbxCriteresProduit
        '
        Me.cbxCriteresProduit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCriteresProduit.FormattingEnabled = True
        Me.cbxCriteresProduit.Items.AddRange(New Object() {"Nom", "Catégorie", "Fabricant", "Description", "Tous"})
        Me.cbxCriteresProduit.Location = New System.Drawing.Point(152, 35)
        Me.cbxCriteresProduit.Name = "cbxCriteresProduit"
        Me.cbxCriteresProduit.Size = New System.Drawing.Size(140, 21)
        Me.cbxCriteresProduit.TabIndex = 10
        '
        'txtRechercheProduit
        '
        Me.txtRechercheProduit.Location = New System.Drawing.Point(6, 35)
        Me.txtRechercheProduit.Name = "txtRechercheProduit"
        Me.txtRechercheProduit.Size = New System.Drawing.Size(140, 20)
        Me.txtRechercheProduit.TabIndex = 9
        '
        'LstProduits
        '
        Me.LstProduits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstProduits.FormattingEnabled = True
        Me.LstProduits.Location = New System.Drawing.Point(0, 0)
        Me.LstProduits.Name = "LstProduits"
        Me.LstProduits.Size = New System.Drawing.Size(305, 578)
        Me.LstProduits.TabIndex = 18
        '
        'richText
        '
        Me.richText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.richText.Location = New System.Drawing.Point(0, 0)
        Me.richText.Name = "richText"
        Me.richText.ReadOnly = True
        Me.richText.Size = New System.Drawing.Size(485, 652)
        Me.richText.TabIndex = 21
        Me.richText.Text = ""
        '
        'ucProduits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerl)
        Me.Name = "ucProduits"
        Me.Size = New System.Drawing.Size(794, 652)
        Me.SplitContainerl.Panel1.ResumeLayout(False)
        Me.SplitContainerl.Panel2.ResumeLayout(False)
        Me.SplitContainerl.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.CriteresRechercheProduits.ResumeLayout(False)
        Me.CriteresRechercheProduits.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerl As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents CriteresRechercheProduits As System.Windows.Forms.GroupBox
    Friend WithEvents lblRecherche As System.Windows.Forms.Label
    Friend WithEvents cbxCriteresProduit As System.Windows.Forms.ComboBox
    Friend WithEvents txtRechercheProduit As System.Windows.Forms.TextBox
    Friend WithEvents LstProduits As System.Windows.Forms.ListBox
    Friend WithEvents lblRechercherDans As System.Windows.Forms.Label
    Friend WithEvents richText As System.Windows.Forms.RichTextBox
End Class
