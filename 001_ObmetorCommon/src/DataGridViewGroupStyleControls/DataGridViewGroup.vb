Imports System.ComponentModel

Namespace DataGridViewGroupStyleControls

''' <summary>
''' Grille des listes : une ligne par DataRow de la table liée (BindData), triée par un IComparer
''' de DataRow (Sort). Quand GroupTemplate.Column est renseignée, les lignes se rangent sous une
''' ligne de groupe par valeur de cette colonne ; un clic sur la ligne de groupe la replie ou la
''' déplie (icônes ExpandIcon et CollapseIcon). Les lignes de groupe ne se sélectionnent pas.
''' </summary>
Public Class DataGridViewGroup
    Inherits DataGridView

    Private ReadOnly lignesDonnees As New List(Of DataGridViewGroupRow)
    Private ReadOnly valeursRepliees As New HashSet(Of String)
    Private colonneRepliee As String

    Public Property GroupTemplate As IDataGridViewGroupGroup = New DataGridViewGroupGroup()
    Public Property ExpandIcon As Image
    Public Property CollapseIcon As Image

    ''' <summary>
    ''' Remplit la grille avec les lignes de la table, dans l'ordre de la table. Les colonnes de la
    ''' grille sont reprises par leur nom ; une colonne de la table absente de la grille y est
    ''' ajoutée. Le tri et le regroupement viennent ensuite par Sort : d'ici là RowCount compte les
    ''' seules lignes de données, que les listes affichent comme leur nombre d'articles.
    ''' </summary>
    Public Sub BindData(dataSet As DataSet, tableName As String)
        Dim table As DataTable = dataSet.Tables(tableName)
        For Each colonneTable As DataColumn In table.Columns
            If Not Columns.Contains(colonneTable.ColumnName) Then
                Dim colonne As DataGridViewColumn = If(GetType(Image).IsAssignableFrom(colonneTable.DataType), New DataGridViewImageColumn(), CType(New DataGridViewTextBoxColumn(), DataGridViewColumn))
                colonne.Name = colonneTable.ColumnName
                colonne.HeaderText = colonneTable.Caption
                Columns.Add(colonne)
            End If
        Next
        For Each colonne As DataGridViewColumn In Columns
            colonne.SortMode = DataGridViewColumnSortMode.Programmatic
        Next
        lignesDonnees.Clear()
        For Each ligneTable As DataRow In table.Rows
            Dim ligne As New DataGridViewGroupRow(ligneTable, Nothing)
            ligne.CreateCells(Me)
            For Each colonne As DataGridViewColumn In Columns
                If table.Columns.Contains(colonne.Name) Then ligne.Cells(colonne.Index).Value = ligneTable(colonne.Name)
            Next
            lignesDonnees.Add(ligne)
        Next
        Afficher(lignesDonnees, False)
    End Sub

    ''' <summary>
    ''' Trie les lignes avec un comparateur de DataRow (tri stable) puis les regroupe : les groupes
    ''' viennent dans l'ordre de leur première ligne, donc dans l'ordre du comparateur.
    ''' </summary>
    Public Overloads Sub Sort(comparer As IComparer)
        Dim comparateur As IComparer(Of DataGridViewGroupRow) = Generic.Comparer(Of DataGridViewGroupRow).Create(Function(a, b) comparer.Compare(a.LigneTable, b.LigneTable))
        Afficher(lignesDonnees.OrderBy(Function(ligne) ligne, comparateur).ToList(), True)
    End Sub

    Private Sub Afficher(lignes As List(Of DataGridViewGroupRow), regrouper As Boolean)
        Rows.Clear()
        Dim colonne As DataGridViewColumn = Nothing
        If regrouper AndAlso GroupTemplate.Column IsNot Nothing AndAlso Columns.Contains(GroupTemplate.Column.Name) Then colonne = Columns(GroupTemplate.Column.Name)
        If colonne Is Nothing Then
            Rows.AddRange(lignes.ToArray())
            Return
        End If
        If colonne.Name <> colonneRepliee Then valeursRepliees.Clear()
        colonneRepliee = colonne.Name

        Dim groupes As New List(Of DataGridViewGroupRow)
        Dim parValeur As New Dictionary(Of String, DataGridViewGroupRow)
        For Each ligne As DataGridViewGroupRow In lignes
            Dim valeur As Object = ligne.Cells(colonne.Index).Value
            Dim cle As String = If(valeur Is Nothing, String.Empty, valeur.ToString())
            If Not parValeur.ContainsKey(cle) Then
                Dim groupe As IDataGridViewGroupGroup = CType(GroupTemplate.Clone(), IDataGridViewGroupGroup)
                groupe.Column = colonne
                groupe.Value = valeur
                groupe.Text = colonne.HeaderText & " : " & cle
                groupe.Collapsed = valeursRepliees.Contains(cle)
                Dim ligneGroupe As New DataGridViewGroupRow(Nothing, groupe)
                ligneGroupe.CreateCells(Me)
                For Each cellule As DataGridViewCell In ligneGroupe.Cells
                    If Not TypeOf cellule Is DataGridViewImageCell Then cellule.Value = String.Empty
                Next
                ligneGroupe.Height = groupe.Height
                parValeur.Add(cle, ligneGroupe)
                groupes.Add(ligneGroupe)
            End If
            parValeur(cle).LignesDuGroupe.Add(ligne)
        Next
        For Each ligneGroupe As DataGridViewGroupRow In groupes
            ligneGroupe.Group.ItemCount = ligneGroupe.LignesDuGroupe.Count
            Rows.Add(ligneGroupe)
            Rows.AddRange(ligneGroupe.LignesDuGroupe.ToArray())
            For Each ligne As DataGridViewGroupRow In ligneGroupe.LignesDuGroupe
                ligne.Visible = Not ligneGroupe.Group.Collapsed
            Next
        Next
    End Sub

    Private Sub Replier(ligneGroupe As DataGridViewGroupRow)
        Dim groupe As IDataGridViewGroupGroup = ligneGroupe.Group
        groupe.Collapsed = Not groupe.Collapsed
        Dim cle As String = If(groupe.Value Is Nothing, String.Empty, groupe.Value.ToString())
        If groupe.Collapsed Then valeursRepliees.Add(cle) Else valeursRepliees.Remove(cle)
        For Each ligne As DataGridViewGroupRow In ligneGroupe.LignesDuGroupe
            ligne.Visible = Not groupe.Collapsed
        Next
        InvalidateRow(ligneGroupe.Index)
    End Sub

    ''' <summary>
    ''' Clic d'une cellule, ou d'un en-tête de colonne (ligne -1) sur lequel les listes trient.
    ''' .NET le déclenche pour un en-tête, Mono non : sous Mono, OnColumnHeaderMouseClick le fait.
    ''' </summary>
    Public Shadows Event CellClick As DataGridViewCellEventHandler

    Protected Overrides Sub OnCellClick(e As DataGridViewCellEventArgs)
        MyBase.OnCellClick(e)
        RaiseEvent CellClick(Me, e)
        If e.RowIndex < 0 Then Return
        Dim ligne As DataGridViewGroupRow = TryCast(Rows(e.RowIndex), DataGridViewGroupRow)
        If ligne IsNot Nothing AndAlso ligne.IsGroupRow Then Replier(ligne)
    End Sub

    Protected Overrides Sub OnColumnHeaderMouseClick(e As DataGridViewCellMouseEventArgs)
        MyBase.OnColumnHeaderMouseClick(e)
        If FonctionsCommunes.IsMonoExec() AndAlso e.Button = MouseButtons.Left Then RaiseEvent CellClick(Me, New DataGridViewCellEventArgs(e.ColumnIndex, -1))
    End Sub

    ''' <summary>
    ''' Une ligne de groupe n'est qu'un intitulé : elle est retirée de la sélection.
    ''' </summary>
    Protected Overrides Sub OnSelectionChanged(e As EventArgs)
        For Each ligne As DataGridViewRow In SelectedRows.Cast(Of DataGridViewRow)().ToList()
            If TypeOf ligne Is DataGridViewGroupRow AndAlso CType(ligne, DataGridViewGroupRow).IsGroupRow Then ligne.Selected = False
        Next
        MyBase.OnSelectionChanged(e)
    End Sub

    ''' <summary>
    ''' Dessine la ligne de groupe sur toute sa largeur : icône, titre et nombre de lignes.
    ''' </summary>
    Protected Overrides Sub OnRowPostPaint(e As DataGridViewRowPostPaintEventArgs)
        MyBase.OnRowPostPaint(e)
        Dim ligne As DataGridViewGroupRow = TryCast(Rows(e.RowIndex), DataGridViewGroupRow)
        If ligne Is Nothing OrElse Not ligne.IsGroupRow Then Return
        Dim limites As New Rectangle(e.RowBounds.X, e.RowBounds.Y, Math.Max(e.RowBounds.Width, DisplayRectangle.Width), e.RowBounds.Height)
        e.Graphics.FillRectangle(SystemBrushes.Window, limites)
        e.Graphics.DrawLine(SystemPens.Highlight, limites.Left, limites.Bottom - 2, limites.Right, limites.Bottom - 2)
        Dim icone As Image = If(ligne.Group.Collapsed, ExpandIcon, CollapseIcon)
        Dim x As Integer = limites.Left + 4
        If icone IsNot Nothing Then
            e.Graphics.DrawImage(icone, x, limites.Top + (limites.Height - icone.Height) \ 2, icone.Width, icone.Height)
            x += icone.Width + 4
        End If
        Using police As New Font(Font, FontStyle.Bold)
            TextRenderer.DrawText(e.Graphics, ligne.Group.Text & " (" & ligne.Group.ItemCount & ")", police, New Rectangle(x, limites.Top, limites.Right - x, limites.Height - 2), SystemColors.WindowText, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        End Using
    End Sub
End Class

''' <summary>
''' Ligne de DataGridViewGroup : soit une ligne de données (sa DataRow), soit une ligne de groupe
''' (son groupe et les lignes rangées dessous).
''' </summary>
Public Class DataGridViewGroupRow
    Inherits DataGridViewRow

    Friend ReadOnly LigneTable As DataRow
    Friend ReadOnly Group As IDataGridViewGroupGroup
    Friend ReadOnly LignesDuGroupe As New List(Of DataGridViewGroupRow)

    Friend Sub New(ligneTable As DataRow, group As IDataGridViewGroupGroup)
        Me.LigneTable = ligneTable
        Me.Group = group
    End Sub

    Public ReadOnly Property IsGroupRow As Boolean
        Get
            Return Group IsNot Nothing
        End Get
    End Property
End Class

''' <summary>
''' Groupe de DataGridViewGroup : GroupTemplate en est le modèle (colonne et sens du tri), chaque
''' ligne de groupe en porte une copie avec sa valeur.
''' </summary>
Public Class DataGridViewGroupGroup
    Implements IDataGridViewGroupGroup

    Public Property Text As String Implements IDataGridViewGroupGroup.Text
    Public Property Value As Object Implements IDataGridViewGroupGroup.Value
    Public Property Collapsed As Boolean Implements IDataGridViewGroupGroup.Collapsed
    Public Property Column As DataGridViewColumn Implements IDataGridViewGroupGroup.Column
    Public Property SortOrder As ListSortDirection Implements IDataGridViewGroupGroup.SortOrder
    Public Property ItemCount As Integer Implements IDataGridViewGroupGroup.ItemCount
    Public Property Height As Integer = 24 Implements IDataGridViewGroupGroup.Height

    ''' <summary>
    ''' Compare les valeurs en texte, dans le sens de SortOrder.
    ''' </summary>
    Public Function CompareTo(obj As Object) As Integer Implements IComparable.CompareTo
        Dim autre As Object = CType(obj, IDataGridViewGroupGroup).Value
        Dim resultat As Integer = String.Compare(If(Value Is Nothing, String.Empty, Value.ToString()), If(autre Is Nothing, String.Empty, autre.ToString()))
        Return If(SortOrder = ListSortDirection.Ascending, resultat, -resultat)
    End Function

    Public Function Clone() As Object Implements ICloneable.Clone
        Return MemberwiseClone()
    End Function
End Class

End Namespace
