' Supplies French wording for the toolbar, context menu, parameter area, credential prompts and
' search feedback of the WinForms ReportViewer control by implementing IReportViewerMessages.
' Every member is a read-only property whose getter returns a fixed string literal, so the class
' holds no state and needs no setup or call order. The properties are declared Private, so they
' can be reached only through the interface, which is how the viewer reads them.
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Because nothing is stored and each getter only returns a literal, one instance gives the same
''' answers on every read and can be reused by several viewers. Changing a text means editing the
''' matching getter and rebuilding.
''' </summary>
Public Class FrenchReportViewerMessages
    Implements IReportViewerMessages

    Private ReadOnly Property DocumentMapButtonToolTip As String Implements IReportViewerMessages.DocumentMapButtonToolTip
        Get
            Return "DocumentMapButtonToolTip"
        End Get
    End Property

    Private ReadOnly Property ParameterAreaButtonToolTip As String Implements IReportViewerMessages.ParameterAreaButtonToolTip
        Get
            Return "ParameterAreaButtonToolTip"
        End Get
    End Property

    ''' <summary>
    ''' The four page-navigation tooltips (first, previous, next, last) are separate literals.
    ''' Renaming one does not affect the others.
    ''' </summary>
    Private ReadOnly Property FirstPageButtonToolTip As String Implements IReportViewerMessages.FirstPageButtonToolTip
        Get
            Return "Première page"
        End Get
    End Property

    Private ReadOnly Property PreviousPageButtonToolTip As String Implements IReportViewerMessages.PreviousPageButtonToolTip
        Get
            Return "Page précédente"
        End Get
    End Property

    Private ReadOnly Property CurrentPageTextBoxToolTip As String Implements IReportViewerMessages.CurrentPageTextBoxToolTip
        Get
            Return "Page courante"
        End Get
    End Property

    ''' <summary>
    ''' This word joins the current page number and the page count in the toolbar. For example, on
    ''' page 3 of a 12-page report the toolbar reads "3 de 12". Keep it a bare connector with no
    ''' page numbers in it.
    ''' </summary>
    Private ReadOnly Property PageOf As String Implements IReportViewerMessages.PageOf
        Get
            Return "de"
        End Get
    End Property

    Private ReadOnly Property NextPageButtonToolTip As String Implements IReportViewerMessages.NextPageButtonToolTip
        Get
            Return "Page suivante"
        End Get
    End Property

    Private ReadOnly Property LastPageButtonToolTip As String Implements IReportViewerMessages.LastPageButtonToolTip
        Get
            Return "Dernière page"
        End Get
    End Property

    Private ReadOnly Property BackButtonToolTip As String Implements IReportViewerMessages.BackButtonToolTip
        Get
            Return "Retour"
        End Get
    End Property

    Private ReadOnly Property RefreshButtonToolTip As String Implements IReportViewerMessages.RefreshButtonToolTip
        Get
            Return "Rafraîchir"
        End Get
    End Property

    Private ReadOnly Property PrintButtonToolTip As String Implements IReportViewerMessages.PrintButtonToolTip
        Get
            Return "Imprimer"
        End Get
    End Property

    Private ReadOnly Property ExportButtonToolTip As String Implements IReportViewerMessages.ExportButtonToolTip
        Get
            Return "Exporter"
        End Get
    End Property

    Private ReadOnly Property ZoomControlToolTip As String Implements IReportViewerMessages.ZoomControlToolTip
        Get
            Return "Zoom"
        End Get
    End Property

    ''' <summary>
    ''' The search text box, the find button tooltip and the find button text each return their own
    ''' "Rechercher" literal. A wording change has to be made in all three places to keep them
    ''' consistent.
    ''' </summary>
    Private ReadOnly Property SearchTextBoxToolTip As String Implements IReportViewerMessages.SearchTextBoxToolTip
        Get
            Return "Rechercher"
        End Get
    End Property

    Private ReadOnly Property FindButtonToolTip As String Implements IReportViewerMessages.FindButtonToolTip
        Get
            Return "Rechercher"
        End Get
    End Property

    ''' <summary>
    ''' The find-next tooltip and the find-next button text are likewise kept as two identical,
    ''' independent literals.
    ''' </summary>
    Private ReadOnly Property FindNextButtonToolTip As String Implements IReportViewerMessages.FindNextButtonToolTip
        Get
            Return "Rechercher suivant"
        End Get
    End Property

    ''' <summary>
    ''' This text and the one below name the two fixed zoom choices offered beside the percentage
    ''' levels in the zoom control.
    ''' </summary>
    Private ReadOnly Property ZoomToPageWidth As String Implements IReportViewerMessages.ZoomToPageWidth
        Get
            Return "Largeur de page"
        End Get
    End Property

    Private ReadOnly Property ZoomToWholePage As String Implements IReportViewerMessages.ZoomToWholePage
        Get
            Return "Page entière"
        End Get
    End Property

    Private ReadOnly Property FindButtonText As String Implements IReportViewerMessages.FindButtonText
        Get
            Return "Rechercher"
        End Get
    End Property

    ''' <summary>
    ''' This is the label on the button, as opposed to its tooltip further up. The two must be
    ''' edited together to stay the same.
    ''' </summary>
    Private ReadOnly Property FindNextButtonText As String Implements IReportViewerMessages.FindNextButtonText
        Get
            Return "Rechercher suivant"
        End Get
    End Property

    Private ReadOnly Property ViewReportButtonText As String Implements IReportViewerMessages.ViewReportButtonText
        Get
            Return "Voir rapport"
        End Get
    End Property

    ''' <summary>
    ''' This text is shown while the report is processing or rendering, before any page is
    ''' available.
    ''' </summary>
    Private ReadOnly Property ProgressText As String Implements IReportViewerMessages.ProgressText
        Get
            Return "En cours..."
        End Get
    End Property

    ''' <summary>
    ''' This is the message when a search finds nothing in the whole report. It differs from the
    ''' next property, which covers a Find Next that has run past the last match after earlier hits.
    ''' </summary>
    Private ReadOnly Property TextNotFound As String Implements IReportViewerMessages.TextNotFound
        Get
            Return "Texte non trouvé"
        End Get
    End Property

    Private ReadOnly Property NoMoreMatches As String Implements IReportViewerMessages.NoMoreMatches
        Get
            Return "Plus aucun trouvé"
        End Get
    End Property

    Private ReadOnly Property ChangeCredentialsText As String Implements IReportViewerMessages.ChangeCredentialsText
        Get
            Return "ChangeCredentialsText"
        End Get
    End Property

    Private ReadOnly Property NullCheckBoxText As String Implements IReportViewerMessages.NullCheckBoxText
        Get
            Return "NullCheckBoxText"
        End Get
    End Property

    Private ReadOnly Property NullValueText As String Implements IReportViewerMessages.NullValueText
        Get
            Return "NullValueText"
        End Get
    End Property

    Private ReadOnly Property TrueValueText As String Implements IReportViewerMessages.TrueValueText
        Get
            Return "TrueValueText"
        End Get
    End Property

    Private ReadOnly Property FalseValueText As String Implements IReportViewerMessages.FalseValueText
        Get
            Return "FalseValueText"
        End Get
    End Property

    Private ReadOnly Property SelectAValue As String Implements IReportViewerMessages.SelectAValue
        Get
            Return "Test"
        End Get
    End Property

    ''' <summary>
    ''' The user-name prompt appears in the parameter area when a data source asks for credentials
    ''' at run time. The password prompt below belongs with it.
    ''' </summary>
    Private ReadOnly Property UserNamePrompt As String Implements IReportViewerMessages.UserNamePrompt
        Get
            Return "Nom d'utilisateur"
        End Get
    End Property

    Private ReadOnly Property PasswordPrompt As String Implements IReportViewerMessages.PasswordPrompt
        Get
            Return "PasswordPrompt"
        End Get
    End Property

    ''' <summary>
    ''' This is the first entry of a multi-value parameter drop-down. Checking it selects every
    ''' available value.
    ''' </summary>
    Private ReadOnly Property SelectAll As String Implements IReportViewerMessages.SelectAll
        Get
            Return "Sélectionner tout"
        End Get
    End Property

    ''' <summary>
    ''' This tooltip returns the same text as PrintLayoutMenuItemText. The button and the menu entry
    ''' are bound to the same action, so the two should change together.
    ''' </summary>
    Private ReadOnly Property PrintLayoutButtonToolTip As String Implements IReportViewerMessages.PrintLayoutButtonToolTip
        Get
            Return "Orientation"
        End Get
    End Property

    ''' <summary>
    ''' This text is paired with PageSetupMenuItemText, which returns the same wording.
    ''' </summary>
    Private ReadOnly Property PageSetupButtonToolTip As String Implements IReportViewerMessages.PageSetupButtonToolTip
        Get
            Return "Mise en page"
        End Get
    End Property

    Private ReadOnly Property NullCheckBoxToolTip As String Implements IReportViewerMessages.NullCheckBoxToolTip
        Get
            Return "NullCheckBoxToolTip"
        End Get
    End Property

    ''' <summary>
    ''' This tooltip sits on the total-pages figure that follows the "de" connector in the toolbar.
    ''' </summary>
    Private ReadOnly Property TotalPagesToolTip As String Implements IReportViewerMessages.TotalPagesToolTip
        Get
            Return "Nombre total de pages"
        End Get
    End Property

    Private ReadOnly Property StopButtonToolTip As String Implements IReportViewerMessages.StopButtonToolTip
        Get
            Return "StopButtonToolTip"
        End Get
    End Property

    Private ReadOnly Property DocumentMapMenuItemText As String Implements IReportViewerMessages.DocumentMapMenuItemText
        Get
            Return "DocumentMapMenuItemText"
        End Get
    End Property

    Private ReadOnly Property BackMenuItemText As String Implements IReportViewerMessages.BackMenuItemText
        Get
            Return "BackMenuItemText"
        End Get
    End Property

    ''' <summary>
    ''' The context-menu texts from here down repeat the matching toolbar tooltips: refresh, print,
    ''' print layout, page setup, export and zoom. Each copy is an independent literal, so the
    ''' button and the menu can drift apart if only one is edited.
    ''' </summary>
    Private ReadOnly Property RefreshMenuItemText As String Implements IReportViewerMessages.RefreshMenuItemText
        Get
            Return "Rafraîchir"
        End Get
    End Property

    Private ReadOnly Property PrintMenuItemText As String Implements IReportViewerMessages.PrintMenuItemText
        Get
            Return "Imprimer"
        End Get
    End Property

    Private ReadOnly Property PrintLayoutMenuItemText As String Implements IReportViewerMessages.PrintLayoutMenuItemText
        Get
            Return "Orientation"
        End Get
    End Property

    Private ReadOnly Property PageSetupMenuItemText As String Implements IReportViewerMessages.PageSetupMenuItemText
        Get
            Return "Mise en page"
        End Get
    End Property

    Private ReadOnly Property ExportMenuItemText As String Implements IReportViewerMessages.ExportMenuItemText
        Get
            Return "Exporter"
        End Get
    End Property

    Private ReadOnly Property StopMenuItemText As String Implements IReportViewerMessages.StopMenuItemText
        Get
            Return "StopMenuItemText"
        End Get
    End Property

    Private ReadOnly Property ZoomMenuItemText As String Implements IReportViewerMessages.ZoomMenuItemText
        Get
            Return "Zoom"
        End Get
    End Property

    ''' <summary>
    ''' This tooltip repeats ViewReportButtonText, so hovering over the button shows the same words
    ''' as its label.
    ''' </summary>
    Private ReadOnly Property ViewReportButtonToolTip As String Implements IReportViewerMessages.ViewReportButtonToolTip
        Get
            Return "Voir rapport"
        End Get
    End Property
End Class
