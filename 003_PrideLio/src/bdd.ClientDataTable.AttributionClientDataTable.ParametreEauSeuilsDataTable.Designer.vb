Option Strict Off
Option Explicit On

Partial Public Class bdd
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As bdd = New bdd()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ClientDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AttributionClientDataTable
        Inherits Global.System.Data.TypedTableBase(Of AttributionClientRow)
        
        Private columnnumIdAttribution As Global.System.Data.DataColumn
        
        Private columnnumIdClient As Global.System.Data.DataColumn
        
        Private columnnumIdAqua As Global.System.Data.DataColumn
        
        Private columnstatut As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AttributionClient"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property numIdAttributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumIdAttribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property numIdClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumIdClient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property numIdAquaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumIdAqua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property statutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AttributionClientRow
            Get
                Return CType(Me.Rows(index),AttributionClientRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AttributionClientRowChanging As AttributionClientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AttributionClientRowChanged As AttributionClientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AttributionClientRowDeleting As AttributionClientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AttributionClientRowDeleted As AttributionClientRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAttributionClientRow(ByVal row As AttributionClientRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAttributionClientRow(ByVal numIdClient As Integer, ByVal numIdAqua As Integer, ByVal statut As String) As AttributionClientRow
            Dim rowAttributionClientRow As AttributionClientRow = CType(Me.NewRow,AttributionClientRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, numIdClient, numIdAqua, statut}
            rowAttributionClientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAttributionClientRow)
            Return rowAttributionClientRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBynumIdAttribution(ByVal numIdAttribution As Integer) As AttributionClientRow
            Return CType(Me.Rows.Find(New Object() {numIdAttribution}),AttributionClientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AttributionClientDataTable = CType(MyBase.Clone,AttributionClientDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AttributionClientDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnumIdAttribution = MyBase.Columns("numIdAttribution")
            Me.columnnumIdClient = MyBase.Columns("numIdClient")
            Me.columnnumIdAqua = MyBase.Columns("numIdAqua")
            Me.columnstatut = MyBase.Columns("statut")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnumIdAttribution = New Global.System.Data.DataColumn("numIdAttribution", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumIdAttribution)
            Me.columnnumIdClient = New Global.System.Data.DataColumn("numIdClient", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumIdClient)
            Me.columnnumIdAqua = New Global.System.Data.DataColumn("numIdAqua", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumIdAqua)
            Me.columnstatut = New Global.System.Data.DataColumn("statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatut)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnumIdAttribution}, true))
            Me.columnnumIdAttribution.AutoIncrement = true
            Me.columnnumIdAttribution.AllowDBNull = false
            Me.columnnumIdAttribution.Unique = true
            Me.columnnumIdAttribution.Caption = "numIdMag"
            Me.columnnumIdClient.Caption = "nom"
            Me.columnnumIdAqua.Caption = "prenom"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAttributionClientRow() As AttributionClientRow
            Return CType(Me.NewRow,AttributionClientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AttributionClientRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AttributionClientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AttributionClientRowChangedEvent) Is Nothing) Then
                RaiseEvent AttributionClientRowChanged(Me, New AttributionClientRowChangeEvent(CType(e.Row,AttributionClientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AttributionClientRowChangingEvent) Is Nothing) Then
                RaiseEvent AttributionClientRowChanging(Me, New AttributionClientRowChangeEvent(CType(e.Row,AttributionClientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AttributionClientRowDeletedEvent) Is Nothing) Then
                RaiseEvent AttributionClientRowDeleted(Me, New AttributionClientRowChangeEvent(CType(e.Row,AttributionClientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AttributionClientRowDeletingEvent) Is Nothing) Then
                RaiseEvent AttributionClientRowDeleting(Me, New AttributionClientRowChangeEvent(CType(e.Row,AttributionClientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAttributionClientRow(ByVal row As AttributionClientRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As bdd = New bdd()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AttributionClientDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ParametreEauSeuilsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParametreEauSeuilsRow)
        
        Private columnnumIdParametreEauSeuil As Global.System.Data.DataColumn
        
        Private columnnumIdAqua As Global.System.Data.DataColumn
        
        Private columntempMin As Global.System.Data.DataColumn
        
        Private columntempMax As Global.System.Data.DataColumn
        
        Private columntempStatut As Global.System.Data.DataColumn
        
        Private columnPHMin As Global.System.Data.DataColumn
        
        Private columnPHMax As Global.System.Data.DataColumn
        
        Private columnPHStatut As Global.System.Data.DataColumn
        
        Private columnGHMin As Global.System.Data.DataColumn
        
        Private columnGHMax As Global.System.Data.DataColumn
        
        Private columnunitGH As Global.System.Data.DataColumn
        
        Private columnGHStatut As Global.System.Data.DataColumn
        
        Private columnKHMin As Global.System.Data.DataColumn
        
        Private columnKHMax As Global.System.Data.DataColumn
        
        Private columnunitKH As Global.System.Data.DataColumn
        
        Private columnKHStatut As Global.System.Data.DataColumn
        
        Private columnNH3Min As Global.System.Data.DataColumn
        
        Private columnNH3Max As Global.System.Data.DataColumn
        
        Private columnNH3Statut As Global.System.Data.DataColumn
        
        Private columnNO2Min As Global.System.Data.DataColumn
        
        Private columnNO2Max As Global.System.Data.DataColumn
        
        Private columnNO2Statut As Global.System.Data.DataColumn
        
        Private columnNO3Min As Global.System.Data.DataColumn
        
        Private columnNO3Max As Global.System.Data.DataColumn
        
        Private columnNO3Statut As Global.System.Data.DataColumn
        
        Private columnO2Min As Global.System.Data.DataColumn
        
        Private columnO2Max As Global.System.Data.DataColumn
        
        Private columnO2Statut As Global.System.Data.DataColumn
        
        Private columnCO2Min As Global.System.Data.DataColumn
        
        Private columnCO2Max As Global.System.Data.DataColumn
        
        Private columnCO2Statut As Global.System.Data.DataColumn
        
        Private columnFeMin As Global.System.Data.DataColumn
        
        Private columnFeMax As Global.System.Data.DataColumn
        
        Private columnFeStatut As Global.System.Data.DataColumn
        
        Private columnPO4Min As Global.System.Data.DataColumn
        
        Private columnPO4Max As Global.System.Data.DataColumn
        
        Private columnPO4Statut As Global.System.Data.DataColumn
        
        Private columnDensiteMin As Global.System.Data.DataColumn
        
        Private columnDensiteMax As Global.System.Data.DataColumn
        
        Private columnDensiteStatut As Global.System.Data.DataColumn
        
        Private columnSaliniteMin As Global.System.Data.DataColumn
        
        Private columnSaliniteMax As Global.System.Data.DataColumn
        
        Private columnSaliniteStatut As Global.System.Data.DataColumn
        
        Private columnCalciumMin As Global.System.Data.DataColumn
        
        Private columnCalciumMax As Global.System.Data.DataColumn
        
        Private columnCalciumStatut As Global.System.Data.DataColumn
        
        Private columnAlcalinMin As Global.System.Data.DataColumn
        
        Private columnAlcalinMax As Global.System.Data.DataColumn
        
        Private columnAlcalinStatut As Global.System.Data.DataColumn
        
        Private columnMagnesiumMin As Global.System.Data.DataColumn
        
        Private columnMagnesiumMax As Global.System.Data.DataColumn
        
        Private columnMagnesiumStatut As Global.System.Data.DataColumn
        
        Private columnSilicateMin As Global.System.Data.DataColumn
        
        Private columnSilicateMax As Global.System.Data.DataColumn
        
        Private columnSilicateStatut As Global.System.Data.DataColumn
        
        Private columnCuivreMin As Global.System.Data.DataColumn
        
        Private columnCuivreMax As Global.System.Data.DataColumn
        
        Private columnCuivreStatut As Global.System.Data.DataColumn
        
        Private columnConductiviteMin As Global.System.Data.DataColumn
        
        Private columnConductiviteMax As Global.System.Data.DataColumn
        
        Private columnConductiviteStatut As Global.System.Data.DataColumn
        
        Private columnStrontiumMin As Global.System.Data.DataColumn
        
        Private columnStrontiumMax As Global.System.Data.DataColumn
        
        Private columnStrontiumStatut As Global.System.Data.DataColumn
        
        Private columnIodeMin As Global.System.Data.DataColumn
        
        Private columnIodeMax As Global.System.Data.DataColumn
        
        Private columnIodeStatut As Global.System.Data.DataColumn
        
        Private columnBoreMin As Global.System.Data.DataColumn
        
        Private columnBoreMax As Global.System.Data.DataColumn
        
        Private columnBoreStatut As Global.System.Data.DataColumn
        
        Private columnChloreMin As Global.System.Data.DataColumn
        
        Private columnChloreMax As Global.System.Data.DataColumn
        
        Private columnChloreStatut As Global.System.Data.DataColumn
        
        Private columnPotassiumMin As Global.System.Data.DataColumn
        
        Private columnPotassiumMax As Global.System.Data.DataColumn
        
        Private columnPotassiumStatut As Global.System.Data.DataColumn
        
        Private columnRedoxMin As Global.System.Data.DataColumn
        
        Private columnRedoxMax As Global.System.Data.DataColumn
        
        Private columnRedoxStatut As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ParametreEauSeuils"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParametreEauSeuilsRowChanging As ParametreEauSeuilsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParametreEauSeuilsRowChanged As ParametreEauSeuilsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParametreEauSeuilsRowDeleting As ParametreEauSeuilsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParametreEauSeuilsRowDeleted As ParametreEauSeuilsRowChangeEventHandler
        
    End Class
    
End Class
