Imports System.Drawing.Drawing2D

''' <summary>
''' Bande d'onglets de la fenêtre principale : chaque onglet montre son formulaire (hors fenêtre
''' de premier niveau) dans la zone placée sous la bande. Un onglet se déplace en le faisant
''' glisser avec la souris ; chaque déplacement déclenche l'événement Dragging de sa page.
''' Aucun bouton de fermeture : les onglets se retirent par TabPages.Remove.
''' </summary>
Public Class MdiTabControl
    Inherits Control

    Private Const HAUTEUR_ONGLETS As Integer = 26
    Private ReadOnly _tabPages As MdiTabPageCollection
    Private ReadOnly zoneFormulaires As New Panel With {.BackColor = Color.Transparent}
    Private pageGlissee As MdiTabPage
    Private _tabBackHighColor As Color = SystemColors.ControlLightLight
    Private _tabBackLowColor As Color = SystemColors.Control
    Private _backHighColor As Color = SystemColors.Control
    Private _backLowColor As Color = SystemColors.ControlDark

    ''' <summary>
    ''' Déclenché quand l'onglet sélectionné change (ajout du premier onglet, clic, retrait).
    ''' </summary>
    Public Event SelectedTabChanged As EventHandler

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        _tabPages = New MdiTabPageCollection(Me)
        Controls.Add(zoneFormulaires)
    End Sub

    ''' <summary>
    ''' Les formulaires occupent tout le contrôle sous la bande d'onglets.
    ''' </summary>
    Protected Overrides Sub OnLayout(e As LayoutEventArgs)
        zoneFormulaires.SetBounds(0, HAUTEUR_ONGLETS, Width, Math.Max(0, Height - HAUTEUR_ONGLETS))
        MyBase.OnLayout(e)
    End Sub

    Public ReadOnly Property TabPages As MdiTabPageCollection
        Get
            Return _tabPages
        End Get
    End Property

    Public Property TabBackHighColor As Color
        Get
            Return _tabBackHighColor
        End Get
        Set(value As Color)
            _tabBackHighColor = value
            Invalidate()
        End Set
    End Property

    Public Property TabBackLowColor As Color
        Get
            Return _tabBackLowColor
        End Get
        Set(value As Color)
            _tabBackLowColor = value
            Invalidate()
        End Set
    End Property

    Public Property BackHighColor As Color
        Get
            Return _backHighColor
        End Get
        Set(value As Color)
            _backHighColor = value
            Invalidate()
        End Set
    End Property

    Public Property BackLowColor As Color
        Get
            Return _backLowColor
        End Get
        Set(value As Color)
            _backLowColor = value
            Invalidate()
        End Set
    End Property

    Friend Sub AjouterFormulaire(page As MdiTabPage)
        Dim formulaire As Form = page.Form
        formulaire.TopLevel = False
        formulaire.FormBorderStyle = FormBorderStyle.None
        formulaire.Dock = DockStyle.Fill
        formulaire.Visible = False
        zoneFormulaires.Controls.Add(formulaire)
        AddHandler formulaire.TextChanged, AddressOf Formulaire_TextChanged
        Invalidate()
    End Sub

    Friend Sub RetirerFormulaire(page As MdiTabPage)
        RemoveHandler page.Form.TextChanged, AddressOf Formulaire_TextChanged
        zoneFormulaires.Controls.Remove(page.Form)
        Invalidate()
    End Sub

    ''' <summary>
    ''' Montre le formulaire de la page choisie, cache celui de l'ancienne et prévient les abonnés.
    ''' </summary>
    Friend Sub AfficherPage(ancienne As MdiTabPage, nouvelle As MdiTabPage)
        If nouvelle IsNot Nothing Then
            nouvelle.Form.Visible = True
            nouvelle.Form.BringToFront()
        End If
        If ancienne IsNot Nothing AndAlso ancienne IsNot nouvelle Then ancienne.Form.Visible = False
        Invalidate()
        RaiseEvent SelectedTabChanged(Me, EventArgs.Empty)
    End Sub

    Private Sub Formulaire_TextChanged(sender As Object, e As EventArgs)
        Invalidate()
    End Sub

    ''' <summary>
    ''' Rectangle de l'onglet d'indice donné dans la bande : largeur du titre plus une marge.
    ''' </summary>
    Private Function LimitesOnglet(index As Integer) As Rectangle
        Dim gauche As Integer = 2
        For i As Integer = 0 To index
            Dim largeur As Integer = Math.Min(200, Math.Max(60, TextRenderer.MeasureText(_tabPages(i).Form.Text, Font).Width + 16))
            If i = index Then Return New Rectangle(gauche, 3, largeur, HAUTEUR_ONGLETS - 3)
            gauche += largeur + 1
        Next
        Return Rectangle.Empty
    End Function

    Private Function OngletA(x As Integer) As Integer
        For i As Integer = 0 To _tabPages.Count - 1
            Dim limites As Rectangle = LimitesOnglet(i)
            If x >= limites.Left AndAlso x < limites.Right Then Return i
        Next
        Return -1
    End Function

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim bande As New Rectangle(0, 0, Width, HAUTEUR_ONGLETS)
        If bande.Width <= 0 Then Return
        Using fond As New LinearGradientBrush(bande, _backHighColor, _backLowColor, LinearGradientMode.Vertical)
            e.Graphics.FillRectangle(fond, bande)
        End Using
        For i As Integer = 0 To _tabPages.Count - 1
            Dim limites As Rectangle = LimitesOnglet(i)
            Dim selectionne As Boolean = _tabPages(i) Is _tabPages.SelectedTab
            Dim bas As Color = If(selectionne, SystemColors.Window, _tabBackLowColor)
            Using fondOnglet As New LinearGradientBrush(limites, _tabBackHighColor, bas, LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(fondOnglet, limites)
            End Using
            e.Graphics.DrawRectangle(SystemPens.ControlDark, limites.X, limites.Y, limites.Width - 1, limites.Height)
            Using police As New Font(Font, If(selectionne, FontStyle.Bold, FontStyle.Regular))
                TextRenderer.DrawText(e.Graphics, _tabPages(i).Form.Text, police, limites, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            End Using
        Next
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        Dim index As Integer = If(e.Y < HAUTEUR_ONGLETS, OngletA(e.X), -1)
        If index < 0 Then Return
        _tabPages.SelectedTab = _tabPages(index)
        If e.Button = MouseButtons.Left Then pageGlissee = _tabPages(index)
    End Sub

    ''' <summary>
    ''' Bouton gauche enfoncé sur un onglet : il prend la place de l'onglet survolé dès que la
    ''' souris tomberait dans sa nouvelle position, puis sa page déclenche Dragging.
    ''' </summary>
    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If pageGlissee Is Nothing OrElse e.Button <> MouseButtons.Left Then Return
        Dim depart As Integer = _tabPages.IndexOf(pageGlissee)
        Dim cible As Integer = OngletA(e.X)
        If cible < 0 OrElse cible = depart Then Return
        Dim largeur As Integer = LimitesOnglet(depart).Width
        Dim limitesCible As Rectangle = LimitesOnglet(cible)
        If cible > depart AndAlso e.X < limitesCible.Right - largeur Then Return
        If cible < depart AndAlso e.X >= limitesCible.Left + largeur Then Return
        _tabPages.Deplacer(pageGlissee, cible)
        Invalidate()
        pageGlissee.OnDragging(e)
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        pageGlissee = Nothing
    End Sub
End Class

''' <summary>
''' Un onglet de MdiTabControl : le formulaire qu'il montre.
''' </summary>
Public Class MdiTabPage
    Private ReadOnly _form As Form

    ''' <summary>
    ''' Déclenché chaque fois que l'onglet change de place en glissant.
    ''' </summary>
    Public Event Dragging As MouseEventHandler

    Friend Sub New(form As Form)
        _form = form
    End Sub

    Public ReadOnly Property Form As Form
        Get
            Return _form
        End Get
    End Property

    ''' <summary>
    ''' La bande ne dessine aucun bouton de fermeture ; la valeur est gardée pour les appelants.
    ''' </summary>
    Public Property CloseButtonVisible As Boolean

    Friend Sub OnDragging(e As MouseEventArgs)
        RaiseEvent Dragging(Me, e)
    End Sub
End Class

''' <summary>
''' Les onglets de MdiTabControl, dans l'ordre de la bande, et l'onglet sélectionné.
''' </summary>
Public Class MdiTabPageCollection
    Implements IEnumerable

    Private ReadOnly owner As MdiTabControl
    Private ReadOnly pages As New List(Of MdiTabPage)
    Private _selectedTab As MdiTabPage

    Friend Sub New(owner As MdiTabControl)
        Me.owner = owner
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return pages.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(index As Integer) As MdiTabPage
        Get
            Return pages(index)
        End Get
    End Property

    Default Public ReadOnly Property Item(form As Form) As MdiTabPage
        Get
            Return pages.Find(Function(page) page.Form Is form)
        End Get
    End Property

    Public Property SelectedTab As MdiTabPage
        Get
            Return _selectedTab
        End Get
        Set(value As MdiTabPage)
            If value Is _selectedTab Then Return
            Dim ancienne As MdiTabPage = _selectedTab
            _selectedTab = value
            owner.AfficherPage(ancienne, value)
        End Set
    End Property

    ''' <summary>
    ''' Ajoute un onglet en fin de bande pour le formulaire ; le premier onglet est sélectionné.
    ''' </summary>
    Public Function Add(form As Form) As MdiTabPage
        Dim page As New MdiTabPage(form)
        pages.Add(page)
        owner.AjouterFormulaire(page)
        If _selectedTab Is Nothing Then SelectedTab = page
        Return page
    End Function

    ''' <summary>
    ''' Retire l'onglet ; s'il était sélectionné, son voisin le remplace.
    ''' </summary>
    Public Sub Remove(page As MdiTabPage)
        Dim index As Integer = pages.IndexOf(page)
        If index < 0 Then Return
        pages.RemoveAt(index)
        owner.RetirerFormulaire(page)
        If page Is _selectedTab Then SelectedTab = If(pages.Count = 0, Nothing, pages(Math.Min(index, pages.Count - 1)))
    End Sub

    Friend Function IndexOf(page As MdiTabPage) As Integer
        Return pages.IndexOf(page)
    End Function

    Friend Sub Deplacer(page As MdiTabPage, index As Integer)
        pages.Remove(page)
        pages.Insert(index, page)
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return pages.GetEnumerator()
    End Function
End Class
