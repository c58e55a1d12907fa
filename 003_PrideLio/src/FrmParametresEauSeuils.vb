' Declares the designer part of a water-threshold settings form that inherits FormBase and
' implements IFormBase. Chlore, potassium and Redox each get a checkbox, a minimum and a maximum
' NumericUpDown and a unit label, with cbxUnitKH and cbxUnitGH beside them. Two public input
' strings and a private eauDeMer flag start as String.Empty and False until assigned.
Imports PrideLio.DBInteraction
Imports PrideLio.BusinessObjects
Imports PrideLio.Presentation
Imports Obmetor.Common
Imports PrideLio.Common

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmParametresEauSeuils
    Inherits PrideLio.Presentation.FormBase
    Implements PrideLio.Presentation.IFormBase

#Region " Windows Form Designer generated code "

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cbxUnitKH As System.Windows.Forms.ComboBox
    Friend WithEvents cbxUnitGH As System.Windows.Forms.ComboBox
    Friend WithEvents txtChloreMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblUniteChlore As System.Windows.Forms.Label
    Friend WithEvents txtChloreMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents chlore As System.Windows.Forms.CheckBox
    Friend WithEvents lblUnitePotassium As System.Windows.Forms.Label
    Friend WithEvents txtPotassiumMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtPotassiumMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents potassium As System.Windows.Forms.CheckBox
    Friend WithEvents txtRedoxMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblUniteRedox As System.Windows.Forms.Label
    Friend WithEvents txtRedoxMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Redox As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Builds the controls through InitializeComponent; WithEvents fields stay Nothing until it
    ''' runs, so their handlers only attach afterwards.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components may be Nothing when no designer components exist, hence the check before
            ' disposing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form still releases its resources if disposing
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

#Region "Variables et constantes"
    ''' <summary>
    ''' Initialised to String.Empty so reads before assignment see an empty string rather than
    ''' Nothing.
    ''' </summary>
    Public inputNomAqua As String = String.Empty
    Public inputNumIdAqua As String = String.Empty

    ''' <summary>
    ''' Defaults to False and is private, so only code in this class can change it.
    ''' </summary>
    Private eauDeMer As Boolean = False

#End Region

End Class
