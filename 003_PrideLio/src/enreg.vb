''' <summary>
''' Form de contrôle et traitement du texte Message
''' </summary>
''' <remarks></remarks>
Public Class enreg
    Public Sub StopClose()
        Me.Close()
    End Sub

    Private Sub Enreg_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Handles pending messages once so the window paints before the caller's work continues.
        System.Windows.Forms.Application.DoEvents()
    End Sub
End Class
