' Stand-in for LocalReport, ReportDataSource, ReportParameter and IReportViewerMessages of
' Microsoft.Reporting.WinForms (Windows-only, served by no registry here). LocalReport reads a
' report definition (RDL): its data set, fields, parameters and its one table, whose cells are
' either text or =Fields!name.Value, and whose columns may be hidden by "true" or by
' =Parameters!name.Value / =Not Parameters!name.Value.
Imports System.Collections.ObjectModel
Imports System.IO

Public Class ReportDataSource
    Public Property Name As String = String.Empty
    Public Property Value As Object
End Class

Public Class ReportParameter
    Public Sub New(name As String, value As String)
        Me.Name = name
        Me.Value = value
    End Sub
    Public Property Name As String
    ''' <summary>
    ''' The real ReportParameter holds its values in a Values string collection. This stub keeps a
    ''' single string in Value.
    ''' </summary>
    Public Property Value As String
End Class

Public Class LocalReport
    Private definition As XElement
    Private ReadOnly parametres As New Dictionary(Of String, String)

    Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
    ''' <summary>
    ''' This value is stored but never read in this stub. In the real LocalReport, it decides
    ''' whether a report with external images may be rendered.
    ''' </summary>
    Public Property EnableExternalImages As Boolean
    ''' <summary>
    ''' Setting this loads nothing in this stub, so only LoadReportDefinition gives the report a
    ''' definition. The real LocalReport reads its definition from the named embedded resource.
    ''' </summary>
    Public Property ReportEmbeddedResource As String

    Public Sub LoadReportDefinition(report As Stream)
        definition = XElement.Load(report)
        parametres.Clear()
    End Sub

    ''' <summary>Like the real viewer, refuses a parameter that the definition does not declare.</summary>
    Public Sub SetParameters(parameter As ReportParameter)
        If definition Is Nothing OrElse Not Elements("ReportParameter").Any(Function(p) CStr(p.Attribute("Name")) = parameter.Name) Then
            Throw New ArgumentException("Le paramètre " & parameter.Name & " n'est pas déclaré par le rapport.")
        End If
        parametres(parameter.Name) = parameter.Value
    End Sub

    Private Function Elements(nom As String) As IEnumerable(Of XElement)
        Return definition.Descendants().Where(Function(e) e.Name.LocalName = nom)
    End Function

    Private Shared Function Valeurs(parent As XElement, nom As String) As List(Of String)
        Return parent.Descendants().Where(Function(e) e.Name.LocalName = nom).SelectMany(Function(e) e.Descendants().Where(Function(v) v.Name.LocalName = "Value")).Select(Function(v) v.Value.Trim()).ToList()
    End Function

    ''' <summary>The rows of the table, one column per visible detail cell, headed by the header cell above it.</summary>
    Friend Function ConstruireTable() As DataTable
        If definition Is Nothing Then Return Nothing
        ' Only the first table of the definition becomes rows here. The real LocalReport renders
        ' every item of the report.
        Dim tableau = Elements("Table").FirstOrDefault()
        If tableau Is Nothing Then Return Nothing
        Dim nomDataSet = tableau.Elements().First(Function(e) e.Name.LocalName = "DataSetName").Value
        Dim champs = Elements("Field").ToDictionary(Function(f) CStr(f.Attribute("Name")), Function(f) f.Elements().First(Function(e) e.Name.LocalName = "DataField").Value)
        Dim entetes = Valeurs(tableau.Elements().First(Function(e) e.Name.LocalName = "Header"), "TableCell")
        Dim cellules = Valeurs(tableau.Elements().First(Function(e) e.Name.LocalName = "Details"), "TableCell")
        Dim colonnes = tableau.Descendants().Where(Function(e) e.Name.LocalName = "TableColumn").ToList()

        Dim resultat As New DataTable(nomDataSet)
        Dim visibles As New List(Of Integer)
        For i = 0 To cellules.Count - 1
            Dim cache = colonnes(i).Descendants().FirstOrDefault(Function(e) e.Name.LocalName = "Hidden")
            If cache Is Nothing OrElse Not EstVrai(cache.Value.Trim()) Then
                visibles.Add(i)
                resultat.Columns.Add(If(i < entetes.Count, entetes(i), "Colonne" & i), GetType(String))
            End If
        Next

        Dim source = DataSources.FirstOrDefault(Function(d) d.Name = nomDataSet)
        If source Is Nothing OrElse source.Value Is Nothing Then Return resultat
        Dim liste = ListBindingHelper.GetList(source.Value)
        Dim proprietes = ListBindingHelper.GetListItemProperties(source.Value)
        For Each element In DirectCast(liste, IEnumerable)
            Dim ligne = resultat.NewRow()
            For j = 0 To visibles.Count - 1
                Dim champ = ChampDe(cellules(visibles(j)))
                If champ Is Nothing Then
                    ligne(j) = cellules(visibles(j))
                Else
                    Dim valeur = proprietes.Find(champs(champ), False)?.GetValue(element)
                    ligne(j) = If(valeur Is Nothing OrElse IsDBNull(valeur), String.Empty, valeur.ToString())
                End If
            Next
            resultat.Rows.Add(ligne)
        Next
        Return resultat
    End Function

    Private Shared Function ChampDe(expression As String) As String
        If expression.StartsWith("=Fields!") AndAlso expression.EndsWith(".Value") Then
            Return expression.Substring(8, expression.Length - 14)
        End If
        Return Nothing
    End Function

    Private Function EstVrai(expression As String) As Boolean
        Dim negation = expression.StartsWith("=Not ")
        If negation Then expression = "=" & expression.Substring(5).Trim()
        Dim valeur As String = expression
        If expression.StartsWith("=Parameters!") AndAlso expression.EndsWith(".Value") Then
            Dim nom = expression.Substring(12, expression.Length - 18)
            valeur = If(parametres.ContainsKey(nom), parametres(nom), "False")
        End If
        Return String.Equals(valeur, "True", StringComparison.OrdinalIgnoreCase) Xor negation
    End Function
End Class

Public Interface IReportViewerMessages
    ReadOnly Property DocumentMapButtonToolTip As String
    ReadOnly Property ParameterAreaButtonToolTip As String
    ReadOnly Property FirstPageButtonToolTip As String
    ReadOnly Property PreviousPageButtonToolTip As String
    ReadOnly Property CurrentPageTextBoxToolTip As String
    ReadOnly Property PageOf As String
    ReadOnly Property NextPageButtonToolTip As String
    ReadOnly Property LastPageButtonToolTip As String
    ReadOnly Property BackButtonToolTip As String
    ReadOnly Property RefreshButtonToolTip As String
    ReadOnly Property PrintButtonToolTip As String
    ReadOnly Property ExportButtonToolTip As String
    ReadOnly Property ZoomControlToolTip As String
    ReadOnly Property SearchTextBoxToolTip As String
    ReadOnly Property FindButtonToolTip As String
    ReadOnly Property FindNextButtonToolTip As String
    ReadOnly Property ZoomToPageWidth As String
    ReadOnly Property ZoomToWholePage As String
    ReadOnly Property FindButtonText As String
    ReadOnly Property FindNextButtonText As String
    ReadOnly Property ViewReportButtonText As String
    ReadOnly Property ProgressText As String
    ReadOnly Property TextNotFound As String
    ReadOnly Property NoMoreMatches As String
    ReadOnly Property ChangeCredentialsText As String
    ReadOnly Property NullCheckBoxText As String
    ReadOnly Property NullValueText As String
    ReadOnly Property TrueValueText As String
    ReadOnly Property FalseValueText As String
    ReadOnly Property SelectAValue As String
    ReadOnly Property UserNamePrompt As String
    ReadOnly Property PasswordPrompt As String
    ReadOnly Property SelectAll As String
    ReadOnly Property PrintLayoutButtonToolTip As String
    ReadOnly Property PageSetupButtonToolTip As String
    ReadOnly Property NullCheckBoxToolTip As String
    ReadOnly Property TotalPagesToolTip As String
    ReadOnly Property StopButtonToolTip As String
    ReadOnly Property DocumentMapMenuItemText As String
    ReadOnly Property BackMenuItemText As String
    ReadOnly Property RefreshMenuItemText As String
    ReadOnly Property PrintMenuItemText As String
    ReadOnly Property PrintLayoutMenuItemText As String
    ReadOnly Property PageSetupMenuItemText As String
    ReadOnly Property ExportMenuItemText As String
    ReadOnly Property StopMenuItemText As String
    ReadOnly Property ZoomMenuItemText As String
    ReadOnly Property ViewReportButtonToolTip As String
End Interface
