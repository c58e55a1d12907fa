'Descripteur des tables et fonctions de la base de données interne
Partial Public Class bddTemp
    Inherits System.Data.DataSet

#Region " Descripteur de données "
#Region " Evènements "
    Partial Public Class ParametreEauConduiteRowChangeEvent
        Inherits System.EventArgs

        <System.Diagnostics.DebuggerNonUserCode(), _
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for one InventaireDecorations row change: the row, and the DataRowAction that
    ''' says what happened to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class InventaireDecorationsRowChangeEvent
        Inherits System.EventArgs

        ''' <summary>
        ''' Both fields are set once in the constructor and only read afterwards, so every handler
        ''' of one event sees the same row and action.
        ''' </summary>
        Private eventRow As bddTemp.InventaireDecorationsRow
        Private eventAction As System.Data.DataRowAction

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these members and stop in the handler
        ''' code instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), _
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As bddTemp.InventaireDecorationsRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the same row object the constructor received, so edits made through it change
        ''' that row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), _
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As bddTemp.InventaireDecorationsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), _
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape as above, for InventaireEntretien rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class InventaireEntretienRowChangeEvent
        Inherits System.EventArgs

        Private eventRow As bddTemp.InventaireEntretienRow
        Private eventAction As System.Data.DataRowAction

        <System.Diagnostics.DebuggerNonUserCode(), _
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As bddTemp.InventaireEntretienRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCode(), _
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As bddTemp.InventaireEntretienRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), _
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape as above, for InventaireAxolotls rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class InventaireAxolotlsRowChangeEvent
        Inherits System.EventArgs

        Private eventRow As bddTemp.InventaireAxolotlsRow
        Private eventAction As System.Data.DataRowAction

        <System.Diagnostics.DebuggerNonUserCode(), _
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As bddTemp.InventaireAxolotlsRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCode(), _
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As bddTemp.InventaireAxolotlsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), _
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape as above, for lstAxolotls rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class lstAxolotlsRowChangeEvent
        Inherits System.EventArgs

        Private eventRow As bddTemp.lstAxolotlsRow
        Private eventAction As System.Data.DataRowAction

        <System.Diagnostics.DebuggerNonUserCode(), _
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As bddTemp.lstAxolotlsRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCode(), _
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As bddTemp.lstAxolotlsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), _
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
#End Region

#Region " Delégués "
    ''' <summary>
    ''' One handler type per table. Each takes only its own table's event type, so a handler written
    ''' for one table's event type cannot be attached to another table's event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub InventaireAxolotlsRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.InventaireAxolotlsRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub InventaireCorauxRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.InventaireCorauxRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub InventaireCrustacesRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.InventaireCrustacesRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub InventaireDecorationsRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.InventaireDecorationsRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub InventaireEntretienRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.InventaireEntretienRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub InventaireEscargotsRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.InventaireEscargotsRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub InventaireInvertebresRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.InventaireInvertebresRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub InventaireMaterielRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.InventaireMaterielRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub InventairePlantesRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.InventairePlantesRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub InventairePoissonsRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.InventairePoissonsRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub InventaireProduitsRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.InventaireProduitsRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub MaladiesRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.MaladiesRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub NewsRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.NewsRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub ParametreEauConduiteRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.ParametreEauConduiteRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub ParametreEauRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.ParametreEauRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub donneesInventaireRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.donneesInventaireRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub lstAxolotlsRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.lstAxolotlsRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub lstCorauxRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.lstCorauxRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub lstCrustacesRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.lstCrustacesRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub lstEscargotsRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.lstEscargotsRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub lstInvertebresRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.lstInvertebresRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub lstPlantesRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.lstPlantesRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub lstPoissonsRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.lstPoissonsRowChangeEvent)

    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub resultMaladiesRowChangeEventHandler(ByVal sender As Object, ByVal e As bddTemp.resultMaladiesRowChangeEvent)

#End Region
#End Region

End Class 'bddTemp
