Namespace Presentation
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBase
    Inherits System.Windows.Forms.Form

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
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.sstMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sstDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnQuitterInvisible = New System.Windows.Forms.Button()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.sstMessage, Me.sstDate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 209)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(430, 24)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'sstMessage
        '
        Me.sstMessage.Name = "sstMessage"
        Me.sstMessage.Size = New System.Drawing.Size(380, 19)
        Me.sstMessage.Spring = True
        Me.sstMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sstDate
        '
        Me.sstDate.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.sstDate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.sstDate.Name = "sstDate"
        Me.sstDate.Size = New System.Drawing.Size(35, 19)
        Me.sstDate.Text = "Date"
        Me.sstDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnQuitterInvisible
        '
        Me.btnQuitterInvisible.Location = New System.Drawing.Point(0, 0)
        Me.btnQuitterInvisible.Name = "btnQuitterInvisible"
        Me.btnQuitterInvisible.Size = New System.Drawing.Size(10, 10)
        Me.btnQuitterInvisible.TabIndex = 1
        Me.btnQuitterInvisible.TabStop = False
        Me.btnQuitterInvisible.Text = "Button1"
        Me.btnQuitterInvisible.UseVisualStyleBackColor = True
        '
        'FormBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 233)
        Me.Controls.Add(Me.btnQuitterInvisible)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "FormBase"
        Me.Text = "FormBase"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sstMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sstDate As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnQuitterInvisible As System.Windows.Forms.Button
End Class
End Namespace
