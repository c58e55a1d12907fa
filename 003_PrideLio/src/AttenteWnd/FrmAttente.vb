' A waiting form that sits centered on a given parent form, and that callers close and strip of
' its image and label through CloseLoadingForm.
Namespace AttenteWnd
Public Class FrmAttente
    Public Sub New()
        InitializeComponent()
        StartPosition = FormStartPosition.CenterParent
    End Sub
    Public Sub New(ByVal parent As Form)
        InitializeComponent()
        If parent IsNot Nothing Then
            StartPosition = FormStartPosition.Manual
            ' Centers the form by hand: a parent 800 wide at X 100 and a form 200 wide give X =
            ' 100 + 400 - 100 = 400, and CInt rounds off any half pixel.
            Location = New Point(CInt(parent.Location.X + parent.Width / 2 - Me.Width / 2), CInt(parent.Location.Y + parent.Height / 2 - Me.Height / 2))
        Else
            StartPosition = FormStartPosition.CenterParent
        End If
    End Sub
    Public Sub CloseLoadingForm()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        If Me.PictureBox1 IsNot Nothing Then
            Me.PictureBox1.Dispose()
        End If
        If Me.Label2 IsNot Nothing Then
            Me.Label2.Dispose()
        End If
    End Sub
End Class
End Namespace
