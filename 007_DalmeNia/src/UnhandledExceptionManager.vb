''' <summary>
''' Montre à l'utilisateur les exceptions non gérées du programme et de ses threads
''' </summary>
Public Class UnhandledExceptionManager
    Private Shared flgAjoute As Boolean = False

    Public Shared Sub [AddHandler]()
        'Chaque fenêtre qui l'appelle ne l'ajoute qu'une fois
        If flgAjoute Then
            Return
        End If
        flgAjoute = True
        AddHandler Application.ThreadException, Sub(sender, e) AfficherErreur(e.Exception)
        AddHandler AppDomain.CurrentDomain.UnhandledException, Sub(sender, e) AfficherErreur(TryCast(e.ExceptionObject, Exception))
    End Sub

    Private Shared Sub AfficherErreur(ex As Exception)
        MessageBox.Show("Une erreur inattendue s'est produite." & vbCrLf & vbCrLf & If(ex Is Nothing, String.Empty, ex.Message & vbCrLf & vbCrLf & ex.StackTrace), "Erreur technique", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Class
