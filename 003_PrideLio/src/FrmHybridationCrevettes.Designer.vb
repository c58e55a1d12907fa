<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHybridationCrevettes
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picHybridations = New System.Windows.Forms.PictureBox()
        Me.flpLegende = New System.Windows.Forms.FlowLayoutPanel()
        CType(Me.picHybridations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picHybridations
        '
        Me.picHybridations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picHybridations.Image = Global.PrideLio.My.Resources.Resources.crevettes_Hybridations
        Me.picHybridations.Name = "picHybridations"
        Me.picHybridations.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picHybridations.TabIndex = 0
        Me.picHybridations.TabStop = False
        '
        'flpLegende
        '
        Me.flpLegende.AutoSize = True
        Me.flpLegende.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.flpLegende.Name = "flpLegende"
        Me.flpLegende.Padding = New System.Windows.Forms.Padding(6)
        Me.flpLegende.TabIndex = 1
        '
        'FrmHybridationCrevettes
        '
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(900, 700)
        Me.Controls.Add(Me.picHybridations)
        Me.Controls.Add(Me.flpLegende)
        Me.Icon = New System.Drawing.Icon(Global.PrideLio.My.Resources.Resources.PrideLio_all256, New System.Drawing.Size(32, 32))
        Me.Name = "FrmHybridationCrevettes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Hybridation des crevettes"
        Me.Controls.SetChildIndex(Me.flpLegende, 0)
        Me.Controls.SetChildIndex(Me.picHybridations, 0)
        CType(Me.picHybridations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picHybridations As System.Windows.Forms.PictureBox
    Friend WithEvents flpLegende As System.Windows.Forms.FlowLayoutPanel
End Class
