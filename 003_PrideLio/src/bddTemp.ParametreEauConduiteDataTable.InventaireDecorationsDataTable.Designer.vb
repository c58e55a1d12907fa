Option Strict Off
Option Explicit On

Partial Public Class bddTemp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParametreEauConduiteDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParametreEauConduiteRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParametreEauConduiteRowChanging As ParametreEauConduiteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParametreEauConduiteRowChanged As ParametreEauConduiteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParametreEauConduiteRowDeleting As ParametreEauConduiteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParametreEauConduiteRowDeleted As ParametreEauConduiteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PotassiumStatutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotassiumStatut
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ParametreEauConduiteRow
            Get
                Return CType(Me.Rows(index),ParametreEauConduiteRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddParametreEauConduiteRow(ByVal row As ParametreEauConduiteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddParametreEauConduiteRow(ByVal _date As String, ByVal PH As Decimal, ByVal PHStatut As String, ByVal GH As Decimal, ByVal unitGH As String, ByVal GHStatut As String, ByVal KH As Decimal, ByVal unitKH As String, ByVal KHStatut As String, ByVal NH3 As Decimal, ByVal NH3Statut As String, ByVal NO2 As Decimal, ByVal NO2Statut As String, ByVal NO3 As Decimal, ByVal NO3Statut As String, ByVal O2 As String, ByVal O2Statut As String, ByVal CO2 As Decimal, ByVal CO2Statut As String, ByVal Fe As Decimal, ByVal FeStatut As String, ByVal PO4 As Decimal, ByVal PO4Statut As String, ByVal commentaire As String, ByVal statut As String, ByVal Magnesium As String, ByVal MagnesiumStatut As String, ByVal Silicate As String, ByVal SilicateStatut As String, ByVal Cuivre As String, ByVal CuivreStatut As String, ByVal Conductivite As String, ByVal ConductiviteStatut As String, ByVal Chlore As String, ByVal ChloreStatut As String, ByVal Potassium As String, ByVal PotassiumStatut As String) As ParametreEauConduiteRow
            Dim rowParametreEauConduiteRow As ParametreEauConduiteRow = CType(Me.NewRow,ParametreEauConduiteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, _date, PH, PHStatut, GH, unitGH, GHStatut, KH, unitKH, KHStatut, NH3, NH3Statut, NO2, NO2Statut, NO3, NO3Statut, O2, O2Statut, CO2, CO2Statut, Fe, FeStatut, PO4, PO4Statut, commentaire, statut, Magnesium, MagnesiumStatut, Silicate, SilicateStatut, Cuivre, CuivreStatut, Conductivite, ConductiviteStatut, Chlore, ChloreStatut, Potassium, PotassiumStatut}
            rowParametreEauConduiteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowParametreEauConduiteRow)
            Return rowParametreEauConduiteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBynumIdParametreEau(ByVal numIdParametreEau As Integer) As ParametreEauConduiteRow
            Return CType(Me.Rows.Find(New Object() {numIdParametreEau}),ParametreEauConduiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParametreEauConduiteDataTable = CType(MyBase.Clone,ParametreEauConduiteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParametreEauConduiteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnumIdParametreEau = MyBase.Columns("numIdParametreEau")
            Me.columndate = MyBase.Columns("date")
            Me.columnPH = MyBase.Columns("PH")
            Me.columnPHStatut = MyBase.Columns("PHStatut")
            Me.columnGH = MyBase.Columns("GH")
            Me.columnunitGH = MyBase.Columns("unitGH")
            Me.columnGHStatut = MyBase.Columns("GHStatut")
            Me.columnKH = MyBase.Columns("KH")
            Me.columnunitKH = MyBase.Columns("unitKH")
            Me.columnKHStatut = MyBase.Columns("KHStatut")
            Me.columnNH3 = MyBase.Columns("NH3")
            Me.columnNH3Statut = MyBase.Columns("NH3Statut")
            Me.columnNO2 = MyBase.Columns("NO2")
            Me.columnNO2Statut = MyBase.Columns("NO2Statut")
            Me.columnNO3 = MyBase.Columns("NO3")
            Me.columnNO3Statut = MyBase.Columns("NO3Statut")
            Me.columnO2 = MyBase.Columns("O2")
            Me.columnO2Statut = MyBase.Columns("O2Statut")
            Me.columnCO2 = MyBase.Columns("CO2")
            Me.columnCO2Statut = MyBase.Columns("CO2Statut")
            Me.columnFe = MyBase.Columns("Fe")
            Me.columnFeStatut = MyBase.Columns("FeStatut")
            Me.columnPO4 = MyBase.Columns("PO4")
            Me.columnPO4Statut = MyBase.Columns("PO4Statut")
            Me.columncommentaire = MyBase.Columns("commentaire")
            Me.columnstatut = MyBase.Columns("statut")
            Me.columnMagnesium = MyBase.Columns("Magnesium")
            Me.columnMagnesiumStatut = MyBase.Columns("MagnesiumStatut")
            Me.columnSilicate = MyBase.Columns("Silicate")
            Me.columnSilicateStatut = MyBase.Columns("SilicateStatut")
            Me.columnCuivre = MyBase.Columns("Cuivre")
            Me.columnCuivreStatut = MyBase.Columns("CuivreStatut")
            Me.columnConductivite = MyBase.Columns("Conductivite")
            Me.columnConductiviteStatut = MyBase.Columns("ConductiviteStatut")
            Me.columnChlore = MyBase.Columns("Chlore")
            Me.columnChloreStatut = MyBase.Columns("ChloreStatut")
            Me.columnPotassium = MyBase.Columns("Potassium")
            Me.columnPotassiumStatut = MyBase.Columns("PotassiumStatut")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnumIdParametreEau = New Global.System.Data.DataColumn("numIdParametreEau", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumIdParametreEau)
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "dateColumn")
            Me.columndate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columndate")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columnPH = New Global.System.Data.DataColumn("PH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPH)
            Me.columnPHStatut = New Global.System.Data.DataColumn("PHStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHStatut)
            Me.columnGH = New Global.System.Data.DataColumn("GH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGH)
            Me.columnunitGH = New Global.System.Data.DataColumn("unitGH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunitGH)
            Me.columnGHStatut = New Global.System.Data.DataColumn("GHStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHStatut)
            Me.columnKH = New Global.System.Data.DataColumn("KH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKH)
            Me.columnunitKH = New Global.System.Data.DataColumn("unitKH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunitKH)
            Me.columnKHStatut = New Global.System.Data.DataColumn("KHStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKHStatut)
            Me.columnNH3 = New Global.System.Data.DataColumn("NH3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNH3)
            Me.columnNH3Statut = New Global.System.Data.DataColumn("NH3Statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNH3Statut)
            Me.columnNO2 = New Global.System.Data.DataColumn("NO2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO2)
            Me.columnNO2Statut = New Global.System.Data.DataColumn("NO2Statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO2Statut)
            Me.columnNO3 = New Global.System.Data.DataColumn("NO3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO3)
            Me.columnNO3Statut = New Global.System.Data.DataColumn("NO3Statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO3Statut)
            Me.columnO2 = New Global.System.Data.DataColumn("O2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO2)
            Me.columnO2Statut = New Global.System.Data.DataColumn("O2Statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO2Statut)
            Me.columnCO2 = New Global.System.Data.DataColumn("CO2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2)
            Me.columnCO2Statut = New Global.System.Data.DataColumn("CO2Statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2Statut)
            Me.columnFe = New Global.System.Data.DataColumn("Fe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFe)
            Me.columnFeStatut = New Global.System.Data.DataColumn("FeStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeStatut)
            Me.columnPO4 = New Global.System.Data.DataColumn("PO4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPO4)
            Me.columnPO4Statut = New Global.System.Data.DataColumn("PO4Statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPO4Statut)
            Me.columncommentaire = New Global.System.Data.DataColumn("commentaire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncommentaire)
            Me.columnstatut = New Global.System.Data.DataColumn("statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatut)
            Me.columnMagnesium = New Global.System.Data.DataColumn("Magnesium", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagnesium)
            Me.columnMagnesiumStatut = New Global.System.Data.DataColumn("MagnesiumStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagnesiumStatut)
            Me.columnSilicate = New Global.System.Data.DataColumn("Silicate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSilicate)
            Me.columnSilicateStatut = New Global.System.Data.DataColumn("SilicateStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSilicateStatut)
            Me.columnCuivre = New Global.System.Data.DataColumn("Cuivre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuivre)
            Me.columnCuivreStatut = New Global.System.Data.DataColumn("CuivreStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuivreStatut)
            Me.columnConductivite = New Global.System.Data.DataColumn("Conductivite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConductivite)
            Me.columnConductiviteStatut = New Global.System.Data.DataColumn("ConductiviteStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConductiviteStatut)
            Me.columnChlore = New Global.System.Data.DataColumn("Chlore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChlore)
            Me.columnChloreStatut = New Global.System.Data.DataColumn("ChloreStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChloreStatut)
            Me.columnPotassium = New Global.System.Data.DataColumn("Potassium", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotassium)
            Me.columnPotassiumStatut = New Global.System.Data.DataColumn("PotassiumStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotassiumStatut)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnumIdParametreEau}, true))
            Me.columnnumIdParametreEau.AutoIncrement = true
            Me.columnnumIdParametreEau.AllowDBNull = false
            Me.columnnumIdParametreEau.Unique = true
            Me.columndate.AllowDBNull = false
            Me.columnPH.Caption = "nom"
            Me.columnGH.Caption = "type"
            Me.columnunitGH.Caption = "DataColumn1"
            Me.columnKH.Caption = "longueur"
            Me.columnunitKH.Caption = "DataColumn1"
            Me.columnNH3.Caption = "largeur"
            Me.columnNO2.Caption = "hauteur"
            Me.columnNO3.Caption = "volumeCalc"
            Me.columnCO2.Caption = "volumeCalcBrut"
            Me.columnFe.Caption = "volumeCalcReel"
            Me.columnPO4.Caption = "prix"
            Me.columnChlore.Caption = "Silicate"
            Me.columnChloreStatut.Caption = "SilicateStatut"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewParametreEauConduiteRow() As ParametreEauConduiteRow
            Return CType(Me.NewRow,ParametreEauConduiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParametreEauConduiteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParametreEauConduiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ParametreEauConduiteRowChangedEvent) Is Nothing) Then
                RaiseEvent ParametreEauConduiteRowChanged(Me, New ParametreEauConduiteRowChangeEvent(CType(e.Row,ParametreEauConduiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ParametreEauConduiteRowChangingEvent) Is Nothing) Then
                RaiseEvent ParametreEauConduiteRowChanging(Me, New ParametreEauConduiteRowChangeEvent(CType(e.Row,ParametreEauConduiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ParametreEauConduiteRowDeletedEvent) Is Nothing) Then
                RaiseEvent ParametreEauConduiteRowDeleted(Me, New ParametreEauConduiteRowChangeEvent(CType(e.Row,ParametreEauConduiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ParametreEauConduiteRowDeletingEvent) Is Nothing) Then
                RaiseEvent ParametreEauConduiteRowDeleting(Me, New ParametreEauConduiteRowChangeEvent(CType(e.Row,ParametreEauConduiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveParametreEauConduiteRow(ByVal row As ParametreEauConduiteRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As bddTemp = New bddTemp()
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
            attribute2.FixedValue = "ParametreEauConduiteDataTable"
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
    Partial Public Class InventaireDecorationsDataTable
        Inherits Global.System.Data.TypedTableBase(Of InventaireDecorationsRow)
        
        Private columnnomMag As Global.System.Data.DataColumn
        
        Private columnnomAqua As Global.System.Data.DataColumn
        
        Private columnnom As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columntaille As Global.System.Data.DataColumn
        
        Private columnprix As Global.System.Data.DataColumn
        
        Private columndateAchat As Global.System.Data.DataColumn
        
        Private columnposition As Global.System.Data.DataColumn
        
        Private columnphoto As Global.System.Data.DataColumn
        
        Private columncommentaire As Global.System.Data.DataColumn
        
        Private columnstatut As Global.System.Data.DataColumn
        
        Private columnetat As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InventaireDecorations"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
