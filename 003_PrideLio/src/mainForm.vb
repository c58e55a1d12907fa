' Declares the state of the application's main window: its menu items, a tab control from
' Obmetor.Common that hosts child windows, two background workers, two thread references, a tray
' icon and two native Win32 entry points. Because the fields are declared WithEvents, any method
' of the class can attach to their events with a Handles clause.
Imports System.Threading
Imports Obmetor.Common
Imports System.ComponentModel
Imports Obmetor.Database
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class mainForm
    Inherits Form
    ''' <summary>
    ''' Container for components that are not controls, so they can be disposed together with the
    ''' form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents InventaireInvertebresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProfessionnelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListeDesClientsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttributionDesAquariumsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionDonateurToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' WithEvents means that assigning a new instance to this field detaches Handles-bound methods
    ''' from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents MdiTabControl As Obmetor.Common.MdiTabControl
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculDeQuantiteDeauOsmoseeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiagnosticsDeMaladiesPoissonsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParametresDeLeauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BudgetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HybridationCrevettesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiaporamaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsListePhotos As ToolStripMenuItem
    Friend WithEvents ParametresDeLeauDeConduiteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tsListeDecorations As ToolStripMenuItem
    Friend WithEvents AjouterDecorationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ModifierDecorationToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A BackgroundWorker runs DoWork on a thread-pool thread. ProgressChanged and
    ''' RunWorkerCompleted are raised back on the UI thread when the worker is started from it, so
    ''' control updates belong in those handlers, not in DoWork.
    ''' </summary>
    Friend WithEvents bgwExporter As BackgroundWorker
    Friend WithEvents bgwImporter As BackgroundWorker
    Friend WithEvents InventaireDecorationsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EntretienToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As ToolStripSeparator
    Friend WithEvents RéférentielToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ListeMarquesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ListeMagasinsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ListeDesAlimentationsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tsListeAxolotls As ToolStripMenuItem

    Friend WithEvents AjouterAxolotlToolStripMenuItem As ToolStripMenuItem

    Friend WithEvents ModifierAxolotlToolStripMenuItem As ToolStripMenuItem

    Private sb As System.Text.StringBuilder
    ''' <summary>
    ''' Kept as fields rather than locals so that other members can still reach each thread after it
    ''' has started.
    ''' </summary>
    Private majThread As Thread
    Private newsThread As Thread
    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon

    ''' <summary>
    ''' Declare Auto lets the runtime choose the ANSI or Unicode export of SendMessage. The call
    ''' does not return until the target window has processed the message.
    ''' </summary>
    Private Declare Auto Function SendMessage Lib "user32" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr

    ''' <summary>
    ''' Frees a native icon handle. A handle obtained from Icon.GetHicon is not released by the
    ''' managed Icon object, so it must be passed here exactly once and not used afterwards.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="DestroyIcon")>
    Private Shared Function DestroyIcon(ByVal handle As IntPtr) As Boolean
    End Function
End Class
