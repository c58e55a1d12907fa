<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBackup
    Inherits PrideLio.Presentation.FormBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBackup))
        Me.lstSauvegardes = New System.Windows.Forms.ListBox()
        Me.gbxListeSauvegardes = New System.Windows.Forms.GroupBox()
        Me.btnSauvegarder = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.btnRestaurer = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnSauvegarderAutreSupport = New System.Windows.Forms.Button()
        Me.btnRestaurerAutreSupport = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btnSupprimer = New System.Windows.Forms.Button()
        Me.gbxListeSauvegardes.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstSauvegardes
        '
        Me.lstSauvegardes.FormattingEnabled = True
        Me.lstSauvegardes.Location = New System.Drawing.Point(6, 19)
        Me.lstSauvegardes.Name = "lstSauvegardes"
        Me.lstSauvegardes.Size = New System.Drawing.Size(315, 212)
        Me.lstSauvegardes.TabIndex = 0
        '
        'gbxListeSauvegardes
        '
        Me.gbxListeSauvegardes.Controls.Add(Me.lstSauvegardes)
        Me.gbxListeSauvegardes.Location = New System.Drawing.Point(159, 12)
        Me.gbxListeSauvegardes.Name = "gbxListeSauvegardes"
        Me.gbxListeSauvegardes.Size = New System.Drawing.Size(327, 241)
        Me.gbxListeSauvegardes.TabIndex = 1
        Me.gbxListeSauvegardes.TabStop = False
        Me.gbxListeSauvegardes.Text = "Liste des sauvegardes "
        '
        'btnSauvegarder
        '
        Me.btnSauvegarder.Image = My.Resources.sauvegarder16
        Me.btnSauvegarder.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSauvegarder.Location = New System.Drawing.Point(322, 262)
        Me.btnSauvegarder.Name = "btnSauvegarder"
        Me.btnSauvegarder.Size = New System.Drawing.Size(94, 50)
        Me.btnSauvegarder.TabIndex = 4
        Me.btnSauvegarder.Text = "&Sauvegarder"
        Me.btnSauvegarder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSauvegarder.UseVisualStyleBackColor = True
        '
        'btnQuitter
        '
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = My.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(422, 262)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(64, 50)
        Me.btnQuitter.TabIndex = 6
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuitter.UseVisualStyleBackColor = True
        '
        'btnRestaurer
        '
        Me.btnRestaurer.Image = My.Resources.restaurer16
        Me.btnRestaurer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRestaurer.Location = New System.Drawing.Point(336, 262)
        Me.btnRestaurer.Name = "btnRestaurer"
        Me.btnRestaurer.Size = New System.Drawing.Size(80, 50)
        Me.btnRestaurer.TabIndex = 5
        Me.btnRestaurer.Text = "&Restaurer"
        Me.btnRestaurer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRestaurer.UseVisualStyleBackColor = True
        Me.btnRestaurer.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 321)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'btnSauvegarderAutreSupport
        '
        Me.btnSauvegarderAutreSupport.Image = My.Resources.sauvegarder16
        Me.btnSauvegarderAutreSupport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSauvegarderAutreSupport.Location = New System.Drawing.Point(159, 262)
        Me.btnSauvegarderAutreSupport.Name = "btnSauvegarderAutreSupport"
        Me.btnSauvegarderAutreSupport.Size = New System.Drawing.Size(131, 50)
        Me.btnSauvegarderAutreSupport.TabIndex = 3
        Me.btnSauvegarderAutreSupport.Text = "S&auvegarder à partir d'un autre support"
        Me.btnSauvegarderAutreSupport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSauvegarderAutreSupport.UseVisualStyleBackColor = True
        Me.btnSauvegarderAutreSupport.Visible = False
        '
        'btnRestaurerAutreSupport
        '
        Me.btnRestaurerAutreSupport.Image = My.Resources.restaurer16
        Me.btnRestaurerAutreSupport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRestaurerAutreSupport.Location = New System.Drawing.Point(159, 262)
        Me.btnRestaurerAutreSupport.Name = "btnRestaurerAutreSupport"
        Me.btnRestaurerAutreSupport.Size = New System.Drawing.Size(118, 50)
        Me.btnRestaurerAutreSupport.TabIndex = 2
        Me.btnRestaurerAutreSupport.Text = "R&estaurer à partir d'un autre support"
        Me.btnRestaurerAutreSupport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRestaurerAutreSupport.UseVisualStyleBackColor = True
        Me.btnRestaurerAutreSupport.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnSupprimer
        '
        Me.btnSupprimer.Image = My.Resources.supprimer
        Me.btnSupprimer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSupprimer.Location = New System.Drawing.Point(159, 262)
        Me.btnSupprimer.Name = "btnSupprimer"
        Me.btnSupprimer.Size = New System.Drawing.Size(81, 50)
        Me.btnSupprimer.TabIndex = 7
        Me.btnSupprimer.Text = "&Supprimer"
        Me.btnSupprimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSupprimer.UseVisualStyleBackColor = True
        '
        'frmBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(497, 345)
        Me.Controls.Add(Me.btnSupprimer)
        Me.Controls.Add(Me.btnRestaurerAutreSupport)
        Me.Controls.Add(Me.btnSauvegarderAutreSupport)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnRestaurer)
        Me.Controls.Add(Me.gbxListeSauvegardes)
        Me.Controls.Add(Me.btnSauvegarder)
        Me.Controls.Add(Me.btnQuitter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBackup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Controls.SetChildIndex(Me.btnQuitter, 0)
        Me.Controls.SetChildIndex(Me.btnSauvegarder, 0)
        Me.Controls.SetChildIndex(Me.gbxListeSauvegardes, 0)
        Me.Controls.SetChildIndex(Me.btnRestaurer, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.btnSauvegarderAutreSupport, 0)
        Me.Controls.SetChildIndex(Me.btnRestaurerAutreSupport, 0)
        Me.Controls.SetChildIndex(Me.btnSupprimer, 0)
        Me.gbxListeSauvegardes.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSauvegarder As System.Windows.Forms.Button
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents lstSauvegardes As System.Windows.Forms.ListBox
    Friend WithEvents gbxListeSauvegardes As System.Windows.Forms.GroupBox
    Friend WithEvents btnRestaurer As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSauvegarderAutreSupport As System.Windows.Forms.Button
    Friend WithEvents btnRestaurerAutreSupport As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnSupprimer As Button
End Class
