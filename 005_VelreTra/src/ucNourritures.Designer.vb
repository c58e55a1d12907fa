<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucNourritures
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.SplitContainerl = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.CriteresRechercheNourritures = New System.Windows.Forms.GroupBox()
        Me.lblRechercherDans = New System.Windows.Forms.Label()
        Me.lblRecherche = New System.Windows.Forms.Label()
        Me.cbxCriteresNourriture = New System.Windows.Forms.ComboBox()
        Me.txtRechercheNourriture = New System.Windows.Forms.TextBox()
        Me.LstNourritures = New System.Windows.Forms.ListBox()
        Me.richText = New System.Windows.Forms.RichTextBox()
        Me.SplitContainerl.Panel1.SuspendLayout()
        Me.SplitContainerl.Panel2.SuspendLayout()
        Me.SplitContainerl.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.CriteresRechercheNourritures.SuspendLayout()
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
        Me.SplitContainerl.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        'SplitContainerl.Panel2
        '
        Me.SplitContainerl.Panel2.Controls.Add(Me.richText)
        Me.SplitContainerl.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.CriteresRechercheNourritures)
        Me.SplitContainer2.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.LstNourritures)
        Me.SplitContainer2.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainer2.Size = New System.Drawing.Size(305, 652)
        Me.SplitContainer2.SplitterDistance = 70
        Me.SplitContainer2.TabIndex = 0
        '
        'CriteresRechercheNourritures
        '
        Me.CriteresRechercheNourritures.Controls.Add(Me.lblRechercherDans)
        Me.CriteresRechercheNourritures.Controls.Add(Me.lblRecherche)
        Me.CriteresRechercheNourritures.Controls.Add(Me.cbxCriteresNourriture)
        Me.CriteresRechercheNourritures.Controls.Add(Me.txtRechercheNourriture)
        Me.CriteresRechercheNourritures.Location = New System.Drawing.Point(3, 3)
        Me.CriteresRechercheNourritures.Name = "CriteresRechercheNourritures"
        Me.CriteresRechercheNourritures.Size = New System.Drawing.Size(299, 63)
        Me.CriteresRechercheNourritures.TabIndex = 17
        Me.CriteresRechercheNourritures.TabStop = False
        Me.CriteresRechercheNourritures.Text = "Critères de recherche"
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
        'cbxCriteresNourriture
        '
        Me.cbxCriteresNourriture.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCriteresNourriture.FormattingEnabled = True
        Me.cbxCriteresNourriture.Items.AddRange(New Object() {"Nom", "Tous"})
        Me.cbxCriteresNourriture.Location = New System.Drawing.Point(152, 35)
        Me.cbxCriteresNourriture.Name = "cbxCriteresNourriture"
        Me.cbxCriteresNourriture.Size = New System.Drawing.Size(140, 21)
        Me.cbxCriteresNourriture.TabIndex = 10
        '
        'txtRechercheNourriture
        '
        Me.txtRechercheNourriture.Location = New System.Drawing.Point(6, 35)
        Me.txtRechercheNourriture.Name = "txtRechercheNourriture"
        Me.txtRechercheNourriture.Size = New System.Drawing.Size(140, 20)
        Me.txtRechercheNourriture.TabIndex = 9
        '
        'LstNourritures
        '
        Me.LstNourritures.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstNourritures.FormattingEnabled = True
        Me.LstNourritures.Location = New System.Drawing.Point(0, 0)
        Me.LstNourritures.Name = "LstNourritures"
        Me.LstNourritures.Size = New System.Drawing.Size(305, 578)
        Me.LstNourritures.TabIndex = 18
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
        'ucNourritures
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerl)
        Me.Name = "ucNourritures"
        Me.Size = New System.Drawing.Size(794, 652)
        Me.SplitContainerl.Panel1.ResumeLayout(False)
        Me.SplitContainerl.Panel2.ResumeLayout(False)
        Me.SplitContainerl.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.CriteresRechercheNourritures.ResumeLayout(False)
        Me.CriteresRechercheNourritures.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerl As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents CriteresRechercheNourritures As System.Windows.Forms.GroupBox
    Friend WithEvents lblRecherche As System.Windows.Forms.Label
    Friend WithEvents cbxCriteresNourriture As System.Windows.Forms.ComboBox
    Friend WithEvents txtRechercheNourriture As System.Windows.Forms.TextBox
    Friend WithEvents LstNourritures As System.Windows.Forms.ListBox
    Friend WithEvents lblRechercherDans As System.Windows.Forms.Label
    Friend WithEvents richText As System.Windows.Forms.RichTextBox

End Class
