Imports System.Threading

Namespace AttenteWnd
''' <summary>
''' Class de maniement de la fnetre wait
''' </summary>
''' <remarks></remarks>
Public Class AttenteWndFun
    ''' <summary>
    ''' The window is created by the worker thread and belongs to it. Other threads must reach it
    ''' through BeginInvoke or Invoke and never call it directly.
    ''' </summary>
    Private loadingForm As FrmAttente
    ''' <summary>
    ''' Each call to Show replaces this reference with a new thread.
    ''' </summary>
    Private loadthread As Thread

    ''' <summary>
    ''' Ouverture de la fenêtre Message
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Show()
        ' The window runs its modal loop on its own thread, so it keeps painting while the calling
        ' thread is busy with the work being waited on.
        loadthread = New Thread(New ThreadStart(AddressOf Me.LoadingProcessEx))
        loadthread.Start()
    End Sub
    ''' <summary>
    ''' Ouverture de la fenêtre Message
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Show(ByVal parent As Form)
        ' The parent is passed as Object because ParameterizedThreadStart only accepts Object.
        ' This also selects the one-argument LoadingProcessEx.
        loadthread = New Thread(New ParameterizedThreadStart(AddressOf Me.LoadingProcessEx))
        loadthread.Start(parent)
    End Sub

    ''' <summary>
    ''' Fermeture de la fenêtre Message
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Close()
        Dim t As Thread = loadthread
        If t IsNot Nothing Then
            ' Wait until the worker thread has created the window and its handle, or has ended.
            While t.IsAlive AndAlso (loadingForm Is Nothing OrElse Not loadingForm.IsHandleCreated)
                Thread.Sleep(10)
            End While
        End If
        If loadingForm IsNot Nothing Then
            ' BeginInvoke runs the close on the window's own thread and returns at once, without
            ' waiting for the window to disappear.
            loadingForm.BeginInvoke(New ThreadStart(AddressOf loadingForm.CloseLoadingForm))
            ' Clearing both fields makes a second Close do nothing.
            loadingForm = Nothing
            loadthread = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. ShowDialog blocks the thread until the window closes, and then
    ''' the thread ends.
    ''' </summary>
    Private Sub LoadingProcessEx()
        loadingForm = New FrmAttente()
        loadingForm.ShowDialog()
    End Sub
    Private Sub LoadingProcessEx(ByVal parent As Object)
        Dim frm As Form
        ' Anything that is not a Form becomes Nothing here, and the window then falls back to
        ' CenterParent placement.
        frm = TryCast(parent, Form)
        loadingForm = New FrmAttente(frm)
        loadingForm.ShowDialog()
    End Sub
End Class
End Namespace
