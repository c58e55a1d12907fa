' Stand-in for the NotifyWindow component (a pop-up window at the bottom right of the screen, the
' maintenance and update balloons of PrideLio): only the members that PrideLio calls, written here.
Public Class NotifyWindow
    Inherits Form

    Public Enum BackgroundStyles
        Solid
        Gradient
    End Enum

    Public Event TitleClicked As EventHandler
    Public Event TextClicked As EventHandler

    Public Property Title As String = String.Empty
    Public Property BackgroundStyle As BackgroundStyles = BackgroundStyles.Solid
    Public Property GradientColor As Color = Color.White
    Public Property TextColor As Color = Color.Black
    Public Property TitleColor As Color = Color.Black
    Public Property PressedColor As Color = Color.Red
    Public Property WaitOnMouseOver As Boolean
    ''' <summary>Milliseconds the window stays on screen.</summary>
    Public Property WaitTime As Integer = 11000

    Private ReadOnly minuterie As New Timer
    Private zonePressee As Integer = 0 ' 0 none, 1 title, 2 text
    Private Const HAUTEUR_TITRE As Integer = 20

    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
        ShowInTaskbar = False
        TopMost = True
        StartPosition = FormStartPosition.Manual
        DoubleBuffered = True
        Size = New Size(130, 110)
        AddHandler minuterie.Tick, AddressOf Minuterie_Tick
    End Sub

    Public Sub SetDimensions(ByVal largeur As Integer, ByVal hauteur As Integer)
        Size = New Size(largeur, hauteur)
    End Sub

    ''' <summary>Shows the window at the bottom right of the working area, without taking the focus, for WaitTime ms.</summary>
    Public Sub Notify()
        Dim zone As Rectangle = Screen.PrimaryScreen.WorkingArea
        Location = New Point(zone.Right - Width, zone.Bottom - Height)
        Show()
        minuterie.Stop()
        minuterie.Interval = Math.Max(1, WaitTime)
        minuterie.Start()
    End Sub

    Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
        Get
            Return True
        End Get
    End Property

    Private Sub Minuterie_Tick(ByVal sender As Object, ByVal e As EventArgs)
        If WaitOnMouseOver AndAlso ClientRectangle.Contains(PointToClient(Cursor.Position)) Then
            Return
        End If
        minuterie.Stop()
        Hide()
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        If BackgroundStyle = BackgroundStyles.Gradient AndAlso ClientSize.Width > 0 AndAlso ClientSize.Height > 0 Then
            Using pinceau As New Drawing2D.LinearGradientBrush(ClientRectangle, BackColor, GradientColor, Drawing2D.LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(pinceau, ClientRectangle)
            End Using
        Else
            MyBase.OnPaintBackground(e)
        End If
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using policeTitre As New Font(Font, FontStyle.Bold)
            TextRenderer.DrawText(e.Graphics, Title, policeTitre, ZoneTitre, If(zonePressee = 1, PressedColor, TitleColor), TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, ZoneTexte, If(zonePressee = 2, PressedColor, TextColor), TextFormatFlags.WordBreak)
    End Sub

    Private ReadOnly Property ZoneTitre As Rectangle
        Get
            Return New Rectangle(4, 2, ClientSize.Width - 8, HAUTEUR_TITRE)
        End Get
    End Property

    Private ReadOnly Property ZoneTexte As Rectangle
        Get
            Return New Rectangle(4, HAUTEUR_TITRE + 2, ClientSize.Width - 8, ClientSize.Height - HAUTEUR_TITRE - 4)
        End Get
    End Property

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        zonePressee = If(ZoneTitre.Contains(e.Location), 1, If(ZoneTexte.Contains(e.Location), 2, 0))
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        Dim zone As Integer = zonePressee
        zonePressee = 0
        Invalidate()
        If zone = 1 AndAlso ZoneTitre.Contains(e.Location) Then
            RaiseEvent TitleClicked(Me, EventArgs.Empty)
        ElseIf zone = 2 AndAlso ZoneTexte.Contains(e.Location) Then
            RaiseEvent TextClicked(Me, EventArgs.Empty)
        End If
    End Sub
End Class
