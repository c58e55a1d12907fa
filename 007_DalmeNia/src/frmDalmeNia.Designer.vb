<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDalmeNia
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDalmeNia))
        Me.btnGenerer = New System.Windows.Forms.Button()
        Me.btnMaj = New System.Windows.Forms.Button()
        Me.progressBarTotal = New System.Windows.Forms.ProgressBar()
        Me.progressBarFichier = New System.Windows.Forms.ProgressBar()
        Me.lblEtat = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblFichierEnCours = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnGenerer
        '
        Me.btnGenerer.Location = New System.Drawing.Point(146, 86)
        Me.btnGenerer.Name = "btnGenerer"
        Me.btnGenerer.Size = New System.Drawing.Size(75, 23)
        Me.btnGenerer.TabIndex = 0
        Me.btnGenerer.Text = "&Générer"
        Me.btnGenerer.UseVisualStyleBackColor = True
        Me.btnGenerer.Visible = False
        '
        'btnMaj
        '
        Me.btnMaj.Location = New System.Drawing.Point(214, 86)
        Me.btnMaj.Name = "btnMaj"
        Me.btnMaj.Size = New System.Drawing.Size(75, 23)
        Me.btnMaj.TabIndex = 1
        Me.btnMaj.Text = "&Mettre à jour"
        Me.btnMaj.UseVisualStyleBackColor = True
        Me.btnMaj.Visible = False
        '
        'progressBarTotal
        '
        Me.progressBarTotal.Location = New System.Drawing.Point(12, 146)
        Me.progressBarTotal.Name = "progressBarTotal"
        Me.progressBarTotal.Size = New System.Drawing.Size(423, 23)
        Me.progressBarTotal.TabIndex = 2
        '
        'progressBarFichier
        '
        Me.progressBarFichier.Location = New System.Drawing.Point(12, 175)
        Me.progressBarFichier.Name = "progressBarFichier"
        Me.progressBarFichier.Size = New System.Drawing.Size(423, 14)
        Me.progressBarFichier.TabIndex = 3
        '
        'lblEtat
        '
        Me.lblEtat.Location = New System.Drawing.Point(12, 192)
        Me.lblEtat.Name = "lblEtat"
        Me.lblEtat.Size = New System.Drawing.Size(423, 23)
        Me.lblEtat.TabIndex = 24
        Me.lblEtat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(146, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(289, 78)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "La mise à jour d'PrideLio va démarrer..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Merci de " & _
    "patienter..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Un" & _
    "e fois la mise à jour terminée, PrideLio redémarre automatiquement pour pren" & _
    "dre en compte les modifications."
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.DalmeNia.My.Resources.Resources.miseAJour
        Me.PictureBox2.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'lblFichierEnCours
        '
        Me.lblFichierEnCours.Location = New System.Drawing.Point(146, 117)
        Me.lblFichierEnCours.Name = "lblFichierEnCours"
        Me.lblFichierEnCours.Size = New System.Drawing.Size(287, 23)
        Me.lblFichierEnCours.TabIndex = 26
        Me.lblFichierEnCours.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmDalmeNia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(445, 219)
        Me.Controls.Add(Me.lblFichierEnCours)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblEtat)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.progressBarFichier)
        Me.Controls.Add(Me.progressBarTotal)
        Me.Controls.Add(Me.btnMaj)
        Me.Controls.Add(Me.btnGenerer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDalmeNia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mise à jour PrideLio"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnGenerer As System.Windows.Forms.Button
    Friend WithEvents btnMaj As System.Windows.Forms.Button
    Friend WithEvents progressBarTotal As System.Windows.Forms.ProgressBar
    Friend WithEvents progressBarFichier As System.Windows.Forms.ProgressBar
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblEtat As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblFichierEnCours As System.Windows.Forms.Label

End Class
