Partial Public Class bdd
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParametreEauDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParametreEauRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SilicateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSilicate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SilicateStatutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSilicateStatut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CuivreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuivre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CuivreStatutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuivreStatut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ConductiviteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConductivite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ConductiviteStatutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConductiviteStatut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StrontiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrontium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StrontiumStatutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrontiumStatut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IodeStatutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIodeStatut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoreStatutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoreStatut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ChloreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChlore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ChloreStatutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChloreStatut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PotassiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotassium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PotassiumStatutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotassiumStatut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedoxStatutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedoxStatut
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ParametreEauRow
            Get
                Return CType(Me.Rows(index),ParametreEauRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParametreEauRowChanging As ParametreEauRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParametreEauRowChanged As ParametreEauRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParametreEauRowDeleting As ParametreEauRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParametreEauRowDeleted As ParametreEauRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddParametreEauRow(ByVal row As ParametreEauRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddParametreEauRow(ByVal _date As String, ByVal temp As Decimal, ByVal tempStatut As String, ByVal PH As Decimal, ByVal PHStatut As String, ByVal GH As Decimal, ByVal unitGH As String, ByVal GHStatut As String, ByVal KH As Decimal, ByVal unitKH As String, ByVal KHStatut As String, ByVal NH3 As Decimal, ByVal NH3Statut As String, ByVal NO2 As Decimal, ByVal NO2Statut As String, ByVal NO3 As Decimal, ByVal NO3Statut As String, ByVal O2 As String, ByVal O2Statut As String, ByVal CO2 As Decimal, ByVal CO2Statut As String, ByVal Fe As Decimal, ByVal FeStatut As String, ByVal PO4 As Decimal, ByVal PO4Statut As String, ByVal commentaire As String, ByVal statut As String, ByVal Densite As Decimal, ByVal DensiteStatut As String, ByVal Salinite As Decimal, ByVal SaliniteStatut As String, ByVal Calcium As Decimal, ByVal CalciumStatut As String, ByVal Alcalin As Decimal, ByVal AlcalinStatut As String, ByVal Magnesium As String, ByVal MagnesiumStatut As String, ByVal Silicate As String, ByVal SilicateStatut As String, ByVal Cuivre As String, ByVal CuivreStatut As String, ByVal Conductivite As String, ByVal ConductiviteStatut As String, ByVal Strontium As String, ByVal StrontiumStatut As String, ByVal Iode As String, ByVal IodeStatut As String, ByVal Bore As String, ByVal BoreStatut As String, ByVal Chlore As String, ByVal ChloreStatut As String, ByVal Potassium As String, ByVal PotassiumStatut As String, ByVal Redox As String, ByVal RedoxStatut As String) As ParametreEauRow
            Dim rowParametreEauRow As ParametreEauRow = CType(Me.NewRow,ParametreEauRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, _date, temp, tempStatut, PH, PHStatut, GH, unitGH, GHStatut, KH, unitKH, KHStatut, NH3, NH3Statut, NO2, NO2Statut, NO3, NO3Statut, O2, O2Statut, CO2, CO2Statut, Fe, FeStatut, PO4, PO4Statut, commentaire, statut, Densite, DensiteStatut, Salinite, SaliniteStatut, Calcium, CalciumStatut, Alcalin, AlcalinStatut, Magnesium, MagnesiumStatut, Silicate, SilicateStatut, Cuivre, CuivreStatut, Conductivite, ConductiviteStatut, Strontium, StrontiumStatut, Iode, IodeStatut, Bore, BoreStatut, Chlore, ChloreStatut, Potassium, PotassiumStatut, Redox, RedoxStatut}
            rowParametreEauRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowParametreEauRow)
            Return rowParametreEauRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBynumIdParametreEau(ByVal numIdParametreEau As Integer) As ParametreEauRow
            Return CType(Me.Rows.Find(New Object() {numIdParametreEau}),ParametreEauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParametreEauDataTable = CType(MyBase.Clone,ParametreEauDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParametreEauDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnumIdParametreEau = MyBase.Columns("numIdParametreEau")
            Me.columnnumIdAqua = MyBase.Columns("numIdAqua")
            Me.columndate = MyBase.Columns("date")
            Me.columntemp = MyBase.Columns("temp")
            Me.columntempStatut = MyBase.Columns("tempStatut")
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
            Me.columnDensite = MyBase.Columns("Densite")
            Me.columnDensiteStatut = MyBase.Columns("DensiteStatut")
            Me.columnSalinite = MyBase.Columns("Salinite")
            Me.columnSaliniteStatut = MyBase.Columns("SaliniteStatut")
            Me.columnCalcium = MyBase.Columns("Calcium")
            Me.columnCalciumStatut = MyBase.Columns("CalciumStatut")
            Me.columnAlcalin = MyBase.Columns("Alcalin")
            Me.columnAlcalinStatut = MyBase.Columns("AlcalinStatut")
            Me.columnMagnesium = MyBase.Columns("Magnesium")
            Me.columnMagnesiumStatut = MyBase.Columns("MagnesiumStatut")
            Me.columnSilicate = MyBase.Columns("Silicate")
            Me.columnSilicateStatut = MyBase.Columns("SilicateStatut")
            Me.columnCuivre = MyBase.Columns("Cuivre")
            Me.columnCuivreStatut = MyBase.Columns("CuivreStatut")
            Me.columnConductivite = MyBase.Columns("Conductivite")
            Me.columnConductiviteStatut = MyBase.Columns("ConductiviteStatut")
            Me.columnStrontium = MyBase.Columns("Strontium")
            Me.columnStrontiumStatut = MyBase.Columns("StrontiumStatut")
            Me.columnIode = MyBase.Columns("Iode")
            Me.columnIodeStatut = MyBase.Columns("IodeStatut")
            Me.columnBore = MyBase.Columns("Bore")
            Me.columnBoreStatut = MyBase.Columns("BoreStatut")
            Me.columnChlore = MyBase.Columns("Chlore")
            Me.columnChloreStatut = MyBase.Columns("ChloreStatut")
            Me.columnPotassium = MyBase.Columns("Potassium")
            Me.columnPotassiumStatut = MyBase.Columns("PotassiumStatut")
            Me.columnRedox = MyBase.Columns("Redox")
            Me.columnRedoxStatut = MyBase.Columns("RedoxStatut")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnumIdParametreEau = New Global.System.Data.DataColumn("numIdParametreEau", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumIdParametreEau)
            Me.columnnumIdAqua = New Global.System.Data.DataColumn("numIdAqua", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumIdAqua)
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "dateColumn")
            Me.columndate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columndate")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columntemp = New Global.System.Data.DataColumn("temp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntemp)
            Me.columntempStatut = New Global.System.Data.DataColumn("tempStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntempStatut)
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
            Me.columnDensite = New Global.System.Data.DataColumn("Densite", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDensite)
            Me.columnDensiteStatut = New Global.System.Data.DataColumn("DensiteStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDensiteStatut)
            Me.columnSalinite = New Global.System.Data.DataColumn("Salinite", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalinite)
            Me.columnSaliniteStatut = New Global.System.Data.DataColumn("SaliniteStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaliniteStatut)
            Me.columnCalcium = New Global.System.Data.DataColumn("Calcium", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcium)
            Me.columnCalciumStatut = New Global.System.Data.DataColumn("CalciumStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalciumStatut)
            Me.columnAlcalin = New Global.System.Data.DataColumn("Alcalin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlcalin)
            Me.columnAlcalinStatut = New Global.System.Data.DataColumn("AlcalinStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlcalinStatut)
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
            Me.columnStrontium = New Global.System.Data.DataColumn("Strontium", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrontium)
            Me.columnStrontiumStatut = New Global.System.Data.DataColumn("StrontiumStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrontiumStatut)
            Me.columnIode = New Global.System.Data.DataColumn("Iode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIode)
            Me.columnIodeStatut = New Global.System.Data.DataColumn("IodeStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIodeStatut)
            Me.columnBore = New Global.System.Data.DataColumn("Bore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBore)
            Me.columnBoreStatut = New Global.System.Data.DataColumn("BoreStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoreStatut)
            Me.columnChlore = New Global.System.Data.DataColumn("Chlore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChlore)
            Me.columnChloreStatut = New Global.System.Data.DataColumn("ChloreStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChloreStatut)
            Me.columnPotassium = New Global.System.Data.DataColumn("Potassium", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotassium)
            Me.columnPotassiumStatut = New Global.System.Data.DataColumn("PotassiumStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotassiumStatut)
            Me.columnRedox = New Global.System.Data.DataColumn("Redox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedox)
            Me.columnRedoxStatut = New Global.System.Data.DataColumn("RedoxStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedoxStatut)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnumIdParametreEau}, true))
            Me.columnnumIdParametreEau.AutoIncrement = true
            Me.columnnumIdParametreEau.AllowDBNull = false
            Me.columnnumIdParametreEau.Unique = true
            Me.columnnumIdAqua.AutoIncrement = true
            Me.columnnumIdAqua.AllowDBNull = false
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
            Me.columnStrontium.Caption = "Silicate"
            Me.columnStrontiumStatut.Caption = "SilicateStatut"
            Me.columnIode.Caption = "Silicate"
            Me.columnIodeStatut.Caption = "SilicateStatut"
            Me.columnBore.Caption = "Silicate"
            Me.columnBoreStatut.Caption = "SilicateStatut"
            Me.columnChlore.Caption = "Silicate"
            Me.columnChloreStatut.Caption = "SilicateStatut"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewParametreEauRow() As ParametreEauRow
            Return CType(Me.NewRow,ParametreEauRow)
        End Function
        
    End Class
    
End Class
