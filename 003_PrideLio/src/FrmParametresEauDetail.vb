' Declares the designer-side part of a form for water measurements. Several parameters (salinity,
' strontium, boron, iodine, chlorine, potassium, redox) each get a checkbox, a NumericUpDown and a
' unit label, alongside unit pickers for KH and GH, an aquarium combo box and a rich-text comments
' box. Public string fields let other code set the opening mode, a value and an aquarium id, and
' read or write a status; all start as empty strings.
Option Strict On
Option Explicit On
Imports PrideLio.Presentation

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmParametresEauDetail
    Inherits FormBase
    Implements IFormBase

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblUniteCuivre As Label
    Friend WithEvents lblUniteFe As Label
    Friend WithEvents lblUniteCO2 As Label
    Friend WithEvents lblUniteO2 As Label
    Friend WithEvents lblUniteNO3 As Label
    Friend WithEvents lblUniteNO2 As Label
    Friend WithEvents lblUniteNH3 As Label
    Friend WithEvents gbxDurete As GroupBox
    Friend WithEvents lblUnitePO4 As Label
    Friend WithEvents lblUniteConductivite As Label
    Friend WithEvents lblUniteMagnesium As Label
    Friend WithEvents lblUniteSilicate As Label
    Friend WithEvents lblUniteCalcium As Label
    Friend WithEvents lblUniteAlcalin As Label
    Friend WithEvents lblUniteDensite As Label
    ''' <summary>
    ''' The control name, the txt-prefixed NumericUpDown and the lblUnite-prefixed label form one
    ''' group per parameter.
    ''' </summary>
    Friend WithEvents salinite As System.Windows.Forms.CheckBox
    Friend WithEvents txtSalinite As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblUniteSalinite As System.Windows.Forms.Label
    Friend WithEvents Label1 As Label
    Friend WithEvents cbxAquarium As ComboBox
    Friend WithEvents lblUniteStrontium As Label
    Friend WithEvents txtStrontium As NumericUpDown
    Friend WithEvents Strontium As CheckBox
    Friend WithEvents lblUniteBore As Label
    Friend WithEvents txtBore As NumericUpDown
    Friend WithEvents Bore As CheckBox
    Friend WithEvents lblUniteIode As Label
    Friend WithEvents txtIode As NumericUpDown
    Friend WithEvents Iode As CheckBox
    Friend WithEvents cbxUnitKH As ComboBox
    Friend WithEvents cbxUnitGH As ComboBox
    Friend WithEvents UcCommentaires As Obmetor.Common.UcRichTextBox
    Friend WithEvents txtChlore As NumericUpDown
    Friend WithEvents chlore As CheckBox
    Friend WithEvents lblUniteChlore As Label
    Friend WithEvents lblUnitePotassium As Label
    Friend WithEvents txtPotassium As NumericUpDown
    Friend WithEvents potassium As CheckBox
    Friend WithEvents lblUniteRedox As System.Windows.Forms.Label
    Friend WithEvents txtRedox As System.Windows.Forms.NumericUpDown
    Friend WithEvents Redox As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' These start empty rather than Nothing, so code reading them before a caller assigns them
    ''' gets an empty string.
    ''' </summary>
    Public inputModeOuverture As String = String.Empty
    Public inputValeur As String = String.Empty
    Public inputNumIdAqua As String = String.Empty

    Public statut As String = String.Empty
    ''' <summary>
    ''' Unlike the fields above, this one is private and can only be set from inside the class.
    ''' </summary>
    Private typeAqua As String = String.Empty

    ''' <summary>
    ''' InitializeComponent must run first, because until then every WithEvents control field above
    ''' is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when no container was created, and a dispose from the
            ' finalizer (disposing False) skips it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally, so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
