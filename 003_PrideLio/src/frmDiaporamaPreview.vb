Imports Obmetor.Common

''' <summary>
''' Slideshow of the active photos of one aquarium (all aquariums when inputNumIdAqua is empty), in
''' date order, the window title giving its rank and comment: a new photo every few seconds, a click or the right arrow shows the next one,
''' the left arrow the previous one, Escape closes.
''' </summary>
Public Class frmDiaporamaPreview
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    Public inputModeOuverture As String = String.Empty
    Public inputNumIdAqua As String = String.Empty

    Private WithEvents pbxPhoto As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom, .BackColor = Color.Black}
    Private WithEvents tmrDiaporama As New Timer With {.Interval = 3000}
    Private photos As New List(Of DataRow)
    Private indexPhoto As Integer = -1

    Public Sub New()
        MyBase.New()
        Me.Size = New Size(800, 600)
        Me.KeyPreview = True
        Me.Controls.Add(pbxPhoto)
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim rows() As DataRow
        If inputNumIdAqua <> String.Empty Then
            rows = mainForm.Bdd1.DiaporamaAqua.Select("statut ='Actif' and numIdAqua ='" & inputNumIdAqua & "'", "date ASC")
        Else
            rows = mainForm.Bdd1.DiaporamaAqua.Select("statut ='Actif'", "date ASC")
        End If
        ' Only the photos whose file is still in the images folder are shown.
        For Each dr As DataRow In rows
            If dr("photo").ToString <> String.Empty AndAlso IO.File.Exists(CheminPhoto(dr)) Then
                photos.Add(dr)
            End If
        Next
        AfficherPhoto(1)
        tmrDiaporama.Enabled = photos.Count > 1
    End Sub

    Private Function CheminPhoto(dr As DataRow) As String
        Return ConstantesCommunes.CHEMIN_LOCAL_IMAGES & IO.Path.DirectorySeparatorChar & dr("photo").ToString.Replace("\", IO.Path.DirectorySeparatorChar)
    End Function

    ''' <summary>
    ''' Moves by pas photos, going round at either end.
    ''' </summary>
    Private Sub AfficherPhoto(pas As Integer)
        If photos.Count = 0 Then
            Me.Text = "0 / 0"
            Exit Sub
        End If
        indexPhoto = (indexPhoto + pas + photos.Count) Mod photos.Count
        Dim dr As DataRow = photos(indexPhoto)
        If pbxPhoto.Image IsNot Nothing Then pbxPhoto.Image.Dispose()
        pbxPhoto.Image = FonctionsCommunes.FromFile(CheminPhoto(dr))
        Me.Text = (indexPhoto + 1).ToString & " / " & photos.Count.ToString & "   " & FonctionsCommunes.RtfToTxt(dr("commentaire").ToString)
    End Sub

    Private Sub TmrDiaporama_Tick(sender As Object, e As EventArgs) Handles tmrDiaporama.Tick
        AfficherPhoto(1)
    End Sub

    Private Sub PbxPhoto_Click(sender As Object, e As EventArgs) Handles pbxPhoto.Click
        AfficherPhoto(1)
    End Sub

    Private Sub Form_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Right, Keys.Space
                AfficherPhoto(1)
            Case Keys.Left
                AfficherPhoto(-1)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        tmrDiaporama.Enabled = False
    End Sub

    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub

End Class
