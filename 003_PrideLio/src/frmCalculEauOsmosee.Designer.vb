<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalculEauOsmosee
    Inherits Global.PrideLio.Presentation.FormBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalculEauOsmosee))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.lblChoix = New System.Windows.Forms.Label()
        Me.cbxChoix = New System.Windows.Forms.ComboBox()
        Me.lblGHSouhaite = New System.Windows.Forms.Label()
        Me.txtGHSouhaite = New System.Windows.Forms.NumericUpDown()
        Me.lblUniteVolumeReel = New System.Windows.Forms.Label()
        Me.txtVolume = New System.Windows.Forms.NumericUpDown()
        Me.lblVolume = New System.Windows.Forms.Label()
        Me.gbxTexteExplicatif = New System.Windows.Forms.GroupBox()
        Me.lblTexteExplicatif = New System.Windows.Forms.Label()
        Me.txtGHRobinet = New System.Windows.Forms.NumericUpDown()
        Me.txtGHOsmosee = New System.Windows.Forms.NumericUpDown()
        Me.lblGHRobinet = New System.Windows.Forms.Label()
        Me.lblGHOsmosee = New System.Windows.Forms.Label()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.txtGHSouhaite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxTexteExplicatif.SuspendLayout()
        CType(Me.txtGHRobinet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGHOsmosee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(153, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblChoix)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cbxChoix)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblGHSouhaite)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtGHSouhaite)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblUniteVolumeReel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtVolume)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblVolume)
        Me.SplitContainer1.Panel1.Controls.Add(Me.gbxTexteExplicatif)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtGHRobinet)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtGHOsmosee)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblGHRobinet)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblGHOsmosee)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnQuitter)
        Me.SplitContainer1.Size = New System.Drawing.Size(383, 306)
        Me.SplitContainer1.SplitterDistance = 258
        Me.SplitContainer1.TabIndex = 1
        '
        'lblChoix
        '
        Me.lblChoix.AutoSize = True
        Me.lblChoix.Location = New System.Drawing.Point(14, 15)
        Me.lblChoix.Name = "lblChoix"
        Me.lblChoix.Size = New System.Drawing.Size(39, 13)
        Me.lblChoix.TabIndex = 23
        Me.lblChoix.Text = "Choix :"
        '
        'cbxChoix
        '
        Me.cbxChoix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxChoix.FormattingEnabled = True
        Me.cbxChoix.Items.AddRange(New Object() {"Effectuer un changement d'eau", "Effectuer un complément d'eau", "Remplir son aquarium", "Baisser le GH de son aquarium"})
        Me.cbxChoix.Location = New System.Drawing.Point(153, 12)
        Me.cbxChoix.Name = "cbxChoix"
        Me.cbxChoix.Size = New System.Drawing.Size(216, 21)
        Me.cbxChoix.TabIndex = 22
        '
        'lblGHSouhaite
        '
        Me.lblGHSouhaite.AutoSize = True
        Me.lblGHSouhaite.Location = New System.Drawing.Point(14, 119)
        Me.lblGHSouhaite.Name = "lblGHSouhaite"
        Me.lblGHSouhaite.Size = New System.Drawing.Size(112, 13)
        Me.lblGHSouhaite.TabIndex = 21
        Me.lblGHSouhaite.Text = "GH souhaité de l'eau :"
        '
        'txtGHSouhaite
        '
        Me.txtGHSouhaite.DecimalPlaces = 2
        Me.txtGHSouhaite.Location = New System.Drawing.Point(153, 117)
        Me.txtGHSouhaite.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txtGHSouhaite.Name = "txtGHSouhaite"
        Me.txtGHSouhaite.Size = New System.Drawing.Size(55, 20)
        Me.txtGHSouhaite.TabIndex = 20
        '
        'lblUniteVolumeReel
        '
        Me.lblUniteVolumeReel.AutoSize = True
        Me.lblUniteVolumeReel.Location = New System.Drawing.Point(223, 42)
        Me.lblUniteVolumeReel.Name = "lblUniteVolumeReel"
        Me.lblUniteVolumeReel.Size = New System.Drawing.Size(32, 13)
        Me.lblUniteVolumeReel.TabIndex = 11
        Me.lblUniteVolumeReel.Text = "Litres"
        '
        'txtVolume
        '
        Me.txtVolume.DecimalPlaces = 2
        Me.txtVolume.Location = New System.Drawing.Point(153, 39)
        Me.txtVolume.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(64, 20)
        Me.txtVolume.TabIndex = 10
        Me.txtVolume.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'lblVolume
        '
        Me.lblVolume.AutoSize = True
        Me.lblVolume.Location = New System.Drawing.Point(14, 41)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Size = New System.Drawing.Size(48, 13)
        Me.lblVolume.TabIndex = 8
        Me.lblVolume.Text = "Volume :"
        '
        'gbxTexteExplicatif
        '
        Me.gbxTexteExplicatif.Controls.Add(Me.lblTexteExplicatif)
        Me.gbxTexteExplicatif.Location = New System.Drawing.Point(17, 143)
        Me.gbxTexteExplicatif.Name = "gbxTexteExplicatif"
        Me.gbxTexteExplicatif.Size = New System.Drawing.Size(352, 105)
        Me.gbxTexteExplicatif.TabIndex = 6
        Me.gbxTexteExplicatif.TabStop = False
        '
        'lblTexteExplicatif
        '
        Me.lblTexteExplicatif.Location = New System.Drawing.Point(6, 20)
        Me.lblTexteExplicatif.Name = "lblTexteExplicatif"
        Me.lblTexteExplicatif.Size = New System.Drawing.Size(340, 75)
        Me.lblTexteExplicatif.TabIndex = 0
        '
        'txtGHRobinet
        '
        Me.txtGHRobinet.DecimalPlaces = 2
        Me.txtGHRobinet.Location = New System.Drawing.Point(153, 65)
        Me.txtGHRobinet.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txtGHRobinet.Name = "txtGHRobinet"
        Me.txtGHRobinet.Size = New System.Drawing.Size(55, 20)
        Me.txtGHRobinet.TabIndex = 7
        '
        'txtGHOsmosee
        '
        Me.txtGHOsmosee.DecimalPlaces = 2
        Me.txtGHOsmosee.Location = New System.Drawing.Point(153, 91)
        Me.txtGHOsmosee.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txtGHOsmosee.Name = "txtGHOsmosee"
        Me.txtGHOsmosee.Size = New System.Drawing.Size(55, 20)
        Me.txtGHOsmosee.TabIndex = 7
        '
        'lblGHRobinet
        '
        Me.lblGHRobinet.AutoSize = True
        Me.lblGHRobinet.Location = New System.Drawing.Point(14, 67)
        Me.lblGHRobinet.Name = "lblGHRobinet"
        Me.lblGHRobinet.Size = New System.Drawing.Size(119, 13)
        Me.lblGHRobinet.TabIndex = 6
        Me.lblGHRobinet.Text = "GH de l'eau du robinet :"
        '
        'lblGHOsmosee
        '
        Me.lblGHOsmosee.AutoSize = True
        Me.lblGHOsmosee.Location = New System.Drawing.Point(14, 93)
        Me.lblGHOsmosee.Name = "lblGHOsmosee"
        Me.lblGHOsmosee.Size = New System.Drawing.Size(114, 13)
        Me.lblGHOsmosee.TabIndex = 6
        Me.lblGHOsmosee.Text = "GH de l'eau osmosée :"
        '
        'btnQuitter
        '
        Me.btnQuitter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = Global.PrideLio.My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(306, 7)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(67, 30)
        Me.btnQuitter.TabIndex = 3
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 306)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 201)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 98)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "NB :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Les calculs peuvent être effectués avec le KH plutôt que le GH." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Prendre le" & _
    " KH de l'eau du robinet, le KH de l'eau osmosée et le KH souhaité"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PrideLio.My.Resources.Resources.eauOsmosee
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'frmCalculEauOsmosee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(536, 330)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCalculEauOsmosee"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calcul d'eau osmosée"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.SplitContainer1, 0)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.txtGHSouhaite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVolume, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxTexteExplicatif.ResumeLayout(False)
        CType(Me.txtGHRobinet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGHOsmosee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents btnQuitter As Button
    Friend WithEvents txtGHOsmosee As NumericUpDown
    Friend WithEvents lblGHOsmosee As Label
    Friend WithEvents txtGHSouhaite As NumericUpDown
    Friend WithEvents gbxTexteExplicatif As GroupBox
    Friend WithEvents lblTexteExplicatif As Label
    Friend WithEvents txtGHRobinet As NumericUpDown
    Friend WithEvents lblGHRobinet As Label
    Friend WithEvents lblGHSouhaite As Label
    Friend WithEvents lblUniteVolumeReel As Label
    Friend WithEvents txtVolume As NumericUpDown
    Friend WithEvents lblVolume As Label
    Friend WithEvents cbxChoix As ComboBox
    Friend WithEvents lblChoix As Label
    Friend WithEvents Label1 As Label
End Class
