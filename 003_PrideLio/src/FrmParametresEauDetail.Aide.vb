' Handles the form's HelpRequested event, raised for instance by F1, by passing a fixed page title
' and an empty string to ExecuteShellWiki.
Partial Public Class FrmParametresEauDetail
    Inherits Global.PrideLio.Presentation.FormBase

    Private Sub FrmParametresEauDetail_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Obmetor.Common.FonctionsCommunes.ExecuteShellWiki("Analyses_de_l'eau", String.Empty)
    End Sub

End Class
