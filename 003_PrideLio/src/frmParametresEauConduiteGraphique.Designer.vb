<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParametresEauConduiteGraphique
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmParametresEauConduiteGraphique))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxConductivite = New System.Windows.Forms.CheckBox()
        Me.CheckBoxCuivre = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSilicate = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMagnesium = New System.Windows.Forms.CheckBox()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.ZedGraphControl1 = New ZedGraph.ZedGraphControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxPotassium = New System.Windows.Forms.CheckBox()
        Me.CheckBoxChlore = New System.Windows.Forms.CheckBox()
        Me.CheckBoxO2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPO4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxFe = New System.Windows.Forms.CheckBox()
        Me.CheckBoxCO2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxNO3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxNO2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxNH3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxKH = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGH = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPH = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 455)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PrideLio.My.Resources.Resources.GraphiqueRobinet
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'CheckBoxConductivite
        '
        Me.CheckBoxConductivite.AutoSize = True
        Me.CheckBoxConductivite.Location = New System.Drawing.Point(583, 27)
        Me.CheckBoxConductivite.Name = "CheckBoxConductivite"
        Me.CheckBoxConductivite.Size = New System.Drawing.Size(85, 17)
        Me.CheckBoxConductivite.TabIndex = 12
        Me.CheckBoxConductivite.Text = "Conductivité"
        Me.CheckBoxConductivite.UseVisualStyleBackColor = True
        '
        'CheckBoxCuivre
        '
        Me.CheckBoxCuivre.AutoSize = True
        Me.CheckBoxCuivre.Location = New System.Drawing.Point(538, 27)
        Me.CheckBoxCuivre.Name = "CheckBoxCuivre"
        Me.CheckBoxCuivre.Size = New System.Drawing.Size(39, 17)
        Me.CheckBoxCuivre.TabIndex = 11
        Me.CheckBoxCuivre.Text = "Cu"
        Me.CheckBoxCuivre.UseVisualStyleBackColor = True
        '
        'CheckBoxSilicate
        '
        Me.CheckBoxSilicate.AutoSize = True
        Me.CheckBoxSilicate.Location = New System.Drawing.Point(672, 27)
        Me.CheckBoxSilicate.Name = "CheckBoxSilicate"
        Me.CheckBoxSilicate.Size = New System.Drawing.Size(49, 17)
        Me.CheckBoxSilicate.TabIndex = 13
        Me.CheckBoxSilicate.Text = "SiO2"
        Me.CheckBoxSilicate.UseVisualStyleBackColor = True
        '
        'CheckBoxMagnesium
        '
        Me.CheckBoxMagnesium.AutoSize = True
        Me.CheckBoxMagnesium.Location = New System.Drawing.Point(774, 27)
        Me.CheckBoxMagnesium.Name = "CheckBoxMagnesium"
        Me.CheckBoxMagnesium.Size = New System.Drawing.Size(41, 17)
        Me.CheckBoxMagnesium.TabIndex = 19
        Me.CheckBoxMagnesium.Text = "Mg"
        Me.CheckBoxMagnesium.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = Global.PrideLio.My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(13, 418)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 30)
        Me.btnQuitter.TabIndex = 1
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        Me.btnQuitter.Visible = False
        '
        'ZedGraphControl1
        '
        Me.ZedGraphControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZedGraphControl1.Location = New System.Drawing.Point(0, 0)
        Me.ZedGraphControl1.Name = "ZedGraphControl1"
        Me.ZedGraphControl1.ScrollGrace = 0R
        Me.ZedGraphControl1.ScrollMaxX = 0R
        Me.ZedGraphControl1.ScrollMaxY = 0R
        Me.ZedGraphControl1.ScrollMaxY2 = 0R
        Me.ZedGraphControl1.ScrollMinX = 0R
        Me.ZedGraphControl1.ScrollMinY = 0R
        Me.ZedGraphControl1.ScrollMinY2 = 0R
        Me.ZedGraphControl1.Size = New System.Drawing.Size(870, 390)
        Me.ZedGraphControl1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(153, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(870, 65)
        Me.Panel2.TabIndex = 80
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBoxPotassium)
        Me.GroupBox1.Controls.Add(Me.CheckBoxChlore)
        Me.GroupBox1.Controls.Add(Me.CheckBoxConductivite)
        Me.GroupBox1.Controls.Add(Me.CheckBoxCuivre)
        Me.GroupBox1.Controls.Add(Me.CheckBoxSilicate)
        Me.GroupBox1.Controls.Add(Me.CheckBoxMagnesium)
        Me.GroupBox1.Controls.Add(Me.CheckBoxO2)
        Me.GroupBox1.Controls.Add(Me.CheckBoxPO4)
        Me.GroupBox1.Controls.Add(Me.CheckBoxFe)
        Me.GroupBox1.Controls.Add(Me.CheckBoxCO2)
        Me.GroupBox1.Controls.Add(Me.CheckBoxNO3)
        Me.GroupBox1.Controls.Add(Me.CheckBoxNO2)
        Me.GroupBox1.Controls.Add(Me.CheckBoxNH3)
        Me.GroupBox1.Controls.Add(Me.CheckBoxKH)
        Me.GroupBox1.Controls.Add(Me.CheckBoxGH)
        Me.GroupBox1.Controls.Add(Me.CheckBoxPH)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(870, 65)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sélection"
        '
        'CheckBoxPotassium
        '
        Me.CheckBoxPotassium.AutoSize = True
        Me.CheckBoxPotassium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxPotassium.Location = New System.Drawing.Point(821, 27)
        Me.CheckBoxPotassium.Name = "CheckBoxPotassium"
        Me.CheckBoxPotassium.Size = New System.Drawing.Size(33, 17)
        Me.CheckBoxPotassium.TabIndex = 23
        Me.CheckBoxPotassium.Text = "K"
        Me.CheckBoxPotassium.UseVisualStyleBackColor = True
        '
        'CheckBoxChlore
        '
        Me.CheckBoxChlore.AutoSize = True
        Me.CheckBoxChlore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxChlore.Location = New System.Drawing.Point(727, 27)
        Me.CheckBoxChlore.Name = "CheckBoxChlore"
        Me.CheckBoxChlore.Size = New System.Drawing.Size(41, 17)
        Me.CheckBoxChlore.TabIndex = 14
        Me.CheckBoxChlore.Text = "Cl2"
        Me.CheckBoxChlore.UseVisualStyleBackColor = True
        '
        'CheckBoxO2
        '
        Me.CheckBoxO2.AutoSize = True
        Me.CheckBoxO2.Location = New System.Drawing.Point(395, 27)
        Me.CheckBoxO2.Name = "CheckBoxO2"
        Me.CheckBoxO2.Size = New System.Drawing.Size(40, 17)
        Me.CheckBoxO2.TabIndex = 8
        Me.CheckBoxO2.Text = "O2"
        Me.CheckBoxO2.UseVisualStyleBackColor = True
        '
        'CheckBoxPO4
        '
        Me.CheckBoxPO4.AutoSize = True
        Me.CheckBoxPO4.Location = New System.Drawing.Point(342, 27)
        Me.CheckBoxPO4.Name = "CheckBoxPO4"
        Me.CheckBoxPO4.Size = New System.Drawing.Size(47, 17)
        Me.CheckBoxPO4.TabIndex = 7
        Me.CheckBoxPO4.Text = "PO4"
        Me.CheckBoxPO4.UseVisualStyleBackColor = True
        '
        'CheckBoxFe
        '
        Me.CheckBoxFe.AutoSize = True
        Me.CheckBoxFe.Location = New System.Drawing.Point(494, 27)
        Me.CheckBoxFe.Name = "CheckBoxFe"
        Me.CheckBoxFe.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxFe.TabIndex = 10
        Me.CheckBoxFe.Text = "Fe"
        Me.CheckBoxFe.UseVisualStyleBackColor = True
        '
        'CheckBoxCO2
        '
        Me.CheckBoxCO2.AutoSize = True
        Me.CheckBoxCO2.Location = New System.Drawing.Point(441, 27)
        Me.CheckBoxCO2.Name = "CheckBoxCO2"
        Me.CheckBoxCO2.Size = New System.Drawing.Size(47, 17)
        Me.CheckBoxCO2.TabIndex = 9
        Me.CheckBoxCO2.Text = "CO2"
        Me.CheckBoxCO2.UseVisualStyleBackColor = True
        '
        'CheckBoxNO3
        '
        Me.CheckBoxNO3.AutoSize = True
        Me.CheckBoxNO3.Location = New System.Drawing.Point(288, 27)
        Me.CheckBoxNO3.Name = "CheckBoxNO3"
        Me.CheckBoxNO3.Size = New System.Drawing.Size(48, 17)
        Me.CheckBoxNO3.TabIndex = 6
        Me.CheckBoxNO3.Text = "NO3"
        Me.CheckBoxNO3.UseVisualStyleBackColor = True
        '
        'CheckBoxNO2
        '
        Me.CheckBoxNO2.AutoSize = True
        Me.CheckBoxNO2.Location = New System.Drawing.Point(234, 27)
        Me.CheckBoxNO2.Name = "CheckBoxNO2"
        Me.CheckBoxNO2.Size = New System.Drawing.Size(48, 17)
        Me.CheckBoxNO2.TabIndex = 5
        Me.CheckBoxNO2.Text = "NO2"
        Me.CheckBoxNO2.UseVisualStyleBackColor = True
        '
        'CheckBoxNH3
        '
        Me.CheckBoxNH3.AutoSize = True
        Me.CheckBoxNH3.Location = New System.Drawing.Point(147, 27)
        Me.CheckBoxNH3.Name = "CheckBoxNH3"
        Me.CheckBoxNH3.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxNH3.TabIndex = 4
        Me.CheckBoxNH3.Text = "NH4/NH3"
        Me.CheckBoxNH3.UseVisualStyleBackColor = True
        '
        'CheckBoxKH
        '
        Me.CheckBoxKH.AutoSize = True
        Me.CheckBoxKH.Location = New System.Drawing.Point(100, 27)
        Me.CheckBoxKH.Name = "CheckBoxKH"
        Me.CheckBoxKH.Size = New System.Drawing.Size(41, 17)
        Me.CheckBoxKH.TabIndex = 3
        Me.CheckBoxKH.Text = "KH"
        Me.CheckBoxKH.UseVisualStyleBackColor = True
        '
        'CheckBoxGH
        '
        Me.CheckBoxGH.AutoSize = True
        Me.CheckBoxGH.Location = New System.Drawing.Point(52, 27)
        Me.CheckBoxGH.Name = "CheckBoxGH"
        Me.CheckBoxGH.Size = New System.Drawing.Size(42, 17)
        Me.CheckBoxGH.TabIndex = 2
        Me.CheckBoxGH.Text = "GH"
        Me.CheckBoxGH.UseVisualStyleBackColor = True
        '
        'CheckBoxPH
        '
        Me.CheckBoxPH.AutoSize = True
        Me.CheckBoxPH.Location = New System.Drawing.Point(6, 27)
        Me.CheckBoxPH.Name = "CheckBoxPH"
        Me.CheckBoxPH.Size = New System.Drawing.Size(40, 17)
        Me.CheckBoxPH.TabIndex = 1
        Me.CheckBoxPH.Text = "pH"
        Me.CheckBoxPH.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ZedGraphControl1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(153, 65)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(870, 390)
        Me.Panel3.TabIndex = 81
        '
        'frmParametresEauConduiteGraphique
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(1023, 479)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.Panel1)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "frmParametresEauConduiteGraphique"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Paramètres de l'eau de conduite"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.Panel3, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents ZedGraphControl1 As ZedGraph.ZedGraphControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxNH3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxKH As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGH As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPH As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNO2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNO3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPO4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFe As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCO2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxO2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxConductivite As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCuivre As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSilicate As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMagnesium As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxChlore As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPotassium As System.Windows.Forms.CheckBox
End Class
