Public NotInheritable Class SplashScreen

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The version resource may use only placeholder {0}; {1} throws FormatException.
        Version.Text = String.Format(My.Resources.Resources.version, Application.ProductVersion.ToString())
        Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
