Imports PrideLio.Presentation
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmParametresEauListe
    Inherits PrideLio.Presentation.FormBase
    Implements IFormBase

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents colDensite As DataGridViewTextBoxColumn
    Friend WithEvents colSalinite As DataGridViewTextBoxColumn
    Friend WithEvents colCalcium As DataGridViewTextBoxColumn
    Friend WithEvents colPotassium As DataGridViewTextBoxColumn
    Friend WithEvents colMagnesium As DataGridViewTextBoxColumn
    Friend WithEvents colStrontium As DataGridViewTextBoxColumn
    Friend WithEvents colIode As DataGridViewTextBoxColumn
    Friend WithEvents colBore As DataGridViewTextBoxColumn
    Friend WithEvents colRedox As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Both fields start as empty strings rather than Nothing, so string operations on them work
    ''' before anything is assigned.
    ''' </summary>
    Public statut As String = String.Empty
    Public inputNumIdAqua As String = String.Empty

    Private sortedColumn As DataGridViewColumn ' Stocke la colonne trié

    ''' <summary>
    ''' The controls below are Nothing until InitializeComponent runs, so any setup that touches
    ''' them must come after this call.
    ''' </summary>
    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base disposal run even if disposing the components throws.
        Try
            ' disposing is False when called from the finalizer, and other managed objects must
            ' not be touched then. components stays Nothing if the designer added no component
            ' needing disposal.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
