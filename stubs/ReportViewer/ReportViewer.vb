' Stand-in for the ReportViewer control of Microsoft.Reporting.WinForms (a Windows-only report
' renderer that no registry serves here). It renders the one table of the loaded report
' definition as a grid: a column per detail cell, filled from the data source that bears the
' table's data set name. Only the members that PrideLio calls are here.
Imports System.ComponentModel

Public Enum DisplayMode
    Normal
    PrintLayout
End Enum

Public Enum ZoomMode
    Percent
    PageWidth
End Enum

Public Class ReportViewer
    Inherits UserControl

    Private ReadOnly grille As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}

    Public Sub New()
        Controls.Add(grille)
    End Sub

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property LocalReport As New LocalReport()
    Public Property Messages As IReportViewerMessages
    Public Property ShowBackButton As Boolean = True
    Public Property ShowDocumentMapButton As Boolean = True
    Public Property ShowFindControls As Boolean = True
    Public Property ShowRefreshButton As Boolean = True
    Public Property ShowStopButton As Boolean = True
    Public Property ShowParameterPrompts As Boolean = True
    Public Property ZoomMode As ZoomMode = ZoomMode.Percent

    ' The grid has one layout whatever the mode.
    Public Sub SetDisplayMode(mode As DisplayMode)
    End Sub

    ''' <summary>Renders the report again from the current definition, parameters and data.</summary>
    Public Sub RefreshReport()
        grille.DataSource = Nothing
        grille.Columns.Clear()
        grille.DataSource = LocalReport.ConstruireTable()
        grille.AutoResizeColumns()
    End Sub

End Class
