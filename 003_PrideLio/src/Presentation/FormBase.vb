#Region " Imports "

Imports System.ComponentModel
Imports Obmetor.Common
Imports Obmetor.Common.FonctionsCommunes

#End Region

Namespace Presentation
    ''' <summary>
    ''' Base window for the application's forms: status bar with date and message, colour and image
    ''' theme, hidden close button, and a refresh of the main window's counters on close.
    ''' </summary>
    Public Class FormBase : Inherits System.Windows.Forms.Form
#Region " Variables "
        Private isShown As Boolean = False
        Dim messageAAfficher As String = String.Empty
        Private messageVar As String = String.Empty
        Private statusBarVar As Boolean = True
        Public SubDisposed As DelegateSub
#End Region

#Region " Constructeur de la classe "

        Public Sub New()

            If Not Me.DesignMode Then
                Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
                ' Set before InitializeComponent so controls without their own font inherit this
                ' 11-pixel font.
                Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            End If

            ' Cet appel est requis par le Concepteur Windows Form.
            InitializeComponent()

            ' Lets the message label's automatic tooltip show text cut off by the strip width.
            StatusStrip1.ShowItemToolTips = True
            ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

        End Sub

#End Region

#Region "Overridden Methods"

#Region "Control Events"

        Private Sub FormBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


            'masquer le bouton invisible
            Me.btnQuitterInvisible.Location = New Point(-100, -100)
            SetThemeFormBase()
        End Sub

        Private Sub FormBase_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
            ' Runs on every derived window's close, so counters on the main window reflect any
            ' changes made here.
            mainForm.MiseAJourCompteurs()
        End Sub

        ''' <summary>
        ''' Add the Shown event to display the initial
        ''' StatusStrip messages.
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub FormBase_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
            If Not Me.DesignMode Then
                ' The date is set once, at first display, and is not updated while the window
                ' stays open.
                DisplayStatusBar()
            End If


            ' set the initial StatusStrip messages
            Me.StatusStrip1.Visible = Me.StatusBar

            ' set the Shown switch so we don't process this code again
            Me.isShown = True

            ' A window that starts transparent becomes fully opaque once shown.
            Me.Opacity = 1

            'mettre la form en premier plan
            If Not Me.TopMost Then
                ' Switching TopMost on and off brings the window to the front without leaving it
                ' always on top.
                Me.TopMost = True
                Me.TopMost = False
            End If
        End Sub

#End Region

#Region "Aide (F1)"

        ''' <summary>
        ''' Sous Mono, F1 dans un contrôle de la fenêtre ouvre l'aide de la fenêtre, comme sous .NET.
        ''' </summary>
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            Return TransmettreAideF1(msg, keyData) OrElse MyBase.ProcessCmdKey(msg, keyData)
        End Function

#End Region

#End Region

#Region "Private Methods"
        Private Delegate Sub SetMessageDelegate()
        ''' <summary>
        ''' DisplayStatusTextMessage
        ''' </summary>
        ''' <param name="text"></param>
        ''' <remarks></remarks>
        Protected Sub DisplayStatusTextMessage(text As String)
            Me.Message = text
        End Sub

        ''' <summary>
        ''' Affichage de message
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub SetMessage()

            ' Re-runs itself on the UI thread; Invoke waits until the label is updated.
            If Me.InvokeRequired Then
                Dim d As New SetMessageDelegate(AddressOf SetMessage)
                Me.Invoke(d)
            Else
                ' Null or empty text clears the label.
                If Not String.IsNullOrEmpty(Me.messageVar) Then
                    'ajout styles sur le texte message
                    sstMessage.ForeColor = System.Drawing.Color.Black
                    sstMessage.Text = Me.messageVar
                Else
                    sstMessage.Text = ""
                End If

                ' Text made only of spaces counts as empty and gets no tooltip.
                If sstMessage.Text.Trim.Length > 0 Then
                    sstMessage.AutoToolTip = True
                Else
                    sstMessage.AutoToolTip = False
                End If

            End If

        End Sub

        Private Delegate Sub SetThemeFormBaseDelegate()
        Public Sub SetThemeFormBase()
            ' Same UI-thread rule as SetMessage.
            If Me.InvokeRequired Then
                Dim SetThemeFormBaseDl As New SetThemeFormBaseDelegate(AddressOf SetThemeFormBase)
                Me.Invoke(SetThemeFormBaseDl)
            Else
                Me.BackColor = GetColorTheme()
                Me.BackgroundImage = ImgTheme()
                Me.StatusStrip1.BackgroundImage = ImgThemeStatusBar()
            End If
        End Sub
#End Region

#Region "Public Methods"

        Public Sub DisplayStatusBar()
            ' Date.Today has no time part, so only the date is shown.
            sstDate.Text = SetDate(Date.Today, ConstantesCommunes.CURRENT_CULTURE_UI)
        End Sub

#End Region

#Region " Control "

        Protected Sub FormBase_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
            ' Nothing is called when no callback was assigned.
            If Not SubDisposed Is Nothing Then
                SubDisposed()

            End If

        End Sub

#End Region

#Region "Properties of form"

        ''' <summary>
        ''' définit le texte à afficher dans la barre de status
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(False)>
        Public Property Message() As String
            Get
                Return Me.messageVar
            End Get
            Set(ByVal value As String)
                Me.messageVar = value
                Me.SetMessage()
            End Set
        End Property

        ''' <summary>
        ''' Gets/sets a value determining whether the StatusStrip control is visible
        ''' include it in your Forms. 
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Category("Fonctionnalités supplémentaires"),
         DefaultValue(True),
         Description("Afficher une barre de status en bas de fenêtre")>
        Public Property StatusBar() As Boolean
            Get
                Return Me.statusBarVar
            End Get
            Set(ByVal value As Boolean)
                Me.statusBarVar = value
                ' Takes effect at once; Shown applies the value again.
                Me.StatusStrip1.Visible = Me.statusBarVar
            End Set
        End Property

#End Region

#Region " Added Code "
        'ajout code dessine ligne en bas de chaque form
        Public Sub Drawline(ByVal e As PaintEventArgs)
            Dim myPen As System.Drawing.Pen = New System.Drawing.Pen(Color.Black, 3)
            Try
                ' The line sits 60 px above the window's outer height: with Height 300 it is drawn
                ' at y 240.
                e.Graphics.DrawLine(myPen, 0, Me.Height - 60, Me.Width, Me.Height - 60)
            Finally
                ' Releases the pen even if drawing throws.
                myPen.Dispose()
                myPen = Nothing
            End Try
        End Sub


#End Region

#Region " Paint "
        Private Sub FormBase_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        End Sub
#End Region

#Region " Saisies numériques sous Mono "
        ''' <summary>
        ''' Under Mono, once the window's own Load has run (it may add boxes), its spin boxes are
        ''' readied for typing (FonctionsCommunes.PreparerSaisiesNumeriques).
        ''' </summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            If IsMonoExec() Then PreparerSaisiesNumeriques(Me)
        End Sub
#End Region

        Private Sub BtnQuitterInvisible_Click(sender As Object, e As EventArgs) Handles btnQuitterInvisible.Click
            Me.Close()
        End Sub

        Public Delegate Sub DelegateSub()
    End Class

End Namespace
