<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDownloadBdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucDownloadBdd))
        Me.ProgressBarTotale = New System.Windows.Forms.ProgressBar()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.Buttonl = New System.Windows.Forms.Button()
        Me.WebClient = New System.Net.WebClient()
        Me.ProgressBarBase = New System.Windows.Forms.ProgressBar()
        Me.btnTelecharger = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ProgressBarTotale
        '
        Me.ProgressBarTotale.Location = New System.Drawing.Point(0, 281)
        Me.ProgressBarTotale.Maximum = 11
        Me.ProgressBarTotale.Name = "ProgressBarTotale"
        Me.ProgressBarTotale.Size = New System.Drawing.Size(738, 14)
        Me.ProgressBarTotale.TabIndex = 24
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(474, 459)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Down prog"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'BackgroundWorker
        '
        '
        'Buttonl
        '
        Me.Buttonl.Location = New System.Drawing.Point(393, 459)
        Me.Buttonl.Name = "Buttonl"
        Me.Buttonl.Size = New System.Drawing.Size(75, 23)
        Me.Buttonl.TabIndex = 22
        Me.Buttonl.Text = "Down back"
        Me.Buttonl.UseVisualStyleBackColor = True
        Me.Buttonl.Visible = False
        '
        'WebClient
        '
        Me.WebClient.BaseAddress = ""
        Me.WebClient.CachePolicy = Nothing
        Me.WebClient.Credentials = Nothing
        Me.WebClient.Encoding = CType(resources.GetObject("WebClient.Encoding"), System.Text.Encoding)
        Me.WebClient.Headers = CType(resources.GetObject("WebClient.Headers"), System.Net.WebHeaderCollection)
        Me.WebClient.QueryString = CType(resources.GetObject("WebClient.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.WebClient.UseDefaultCredentials = False
        '
        'ProgressBarBase
        '
        Me.ProgressBarBase.Location = New System.Drawing.Point(3, 459)
        Me.ProgressBarBase.Name = "ProgressBarBase"
        Me.ProgressBarBase.Size = New System.Drawing.Size(384, 23)
        Me.ProgressBarBase.TabIndex = 28
        Me.ProgressBarBase.Visible = False
        '
        'btnTelecharger
        '
        Me.btnTelecharger.Location = New System.Drawing.Point(3, 235)
        Me.btnTelecharger.Name = "btnTelecharger"
        Me.btnTelecharger.Size = New System.Drawing.Size(119, 23)
        Me.btnTelecharger.TabIndex = 27
        Me.btnTelecharger.Text = "Télécharger"
        Me.btnTelecharger.UseVisualStyleBackColor = True
        '
        'ucDownloadBdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnTelecharger)
        Me.Controls.Add(Me.ProgressBarBase)
        Me.Controls.Add(Me.ProgressBarTotale)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Buttonl)
        Me.Name = "ucDownloadBdd"
        Me.Size = New System.Drawing.Size(738, 485)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProgressBarTotale As System.Windows.Forms.ProgressBar
    Friend WithEvents Button2 As Button
    Friend WithEvents BackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Buttonl As Button
    Friend WithEvents WebClient As Net.WebClient
    Friend WithEvents btnTelecharger As Button
    Friend WithEvents ProgressBarBase As ProgressBar
End Class
