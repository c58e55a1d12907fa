' Runs the program as a single-instance Windows Forms app with a splash screen and passes the
' command line on through a process environment variable named "arg". At first start "arg" holds
' the lone argument or is empty. A later launch sets "arg" again, restores the running main form
' maximized, then clears "arg".
Namespace My
Partial Friend Class MyApplication
    Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        ' Only exactly one argument is passed on; zero, or two or more, give an empty value.
        Select Case e.CommandLine.Count
            Case 1
                Environment.SetEnvironmentVariable("arg", e.CommandLine(0))
            Case Else
                Environment.SetEnvironmentVariable("arg", String.Empty)
        End Select

    End Sub

    Private Sub MyApplication_StartupNextInstance(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
        ' If the main form is gone, the running instance exits with code -1.
        If MainForm IsNot Nothing AndAlso Not MainForm.IsDisposed Then
            If e.CommandLine.Count = 1 Then
                Environment.SetEnvironmentVariable("arg", e.CommandLine(0))
            Else
                Environment.SetEnvironmentVariable("arg", String.Empty)
            End If

            ' Each step undoes one way the form can be hidden: transparent, off the taskbar, not
            ' visible or minimized.
            MainForm.Opacity = 1
            MainForm.ShowInTaskbar = True
            MainForm.Show()
            MainForm.Visible = True
            MainForm.WindowState = FormWindowState.Maximized
            ' Clearing here leaves "arg" set only through the show calls above.
            Environment.SetEnvironmentVariable("arg", String.Empty)
        Else
            Environment.Exit(-1)
        End If

    End Sub

    Public Sub New()
        MyBase.New(Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
        IsSingleInstance = True
        EnableVisualStyles = True
        SaveMySettingsOnExit = True
        ShutDownStyle = Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
    End Sub

    Protected Overrides Sub OnCreateMainForm()
        Me.MainForm = My.Forms.mainForm
    End Sub

    Protected Overrides Sub OnCreateSplashScreen()
        Me.SplashScreen = My.Forms.SplashScreen
    End Sub

    Protected Overrides Function OnInitialize(commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
        ' Zero sets no minimum display time for the splash screen.
        Me.MinimumSplashScreenDisplayTime = 0
        Return MyBase.OnInitialize(commandLineArgs)
    End Function
End Class
End Namespace
