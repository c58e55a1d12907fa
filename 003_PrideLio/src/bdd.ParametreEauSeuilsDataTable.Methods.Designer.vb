Partial Public Class bdd
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParametreEauSeuilsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParametreEauSeuilsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddParametreEauSeuilsRow(ByVal row As ParametreEauSeuilsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddParametreEauSeuilsRow( _
                    ByVal tempMin As Decimal,  _
                    ByVal tempMax As Decimal,  _
                    ByVal tempStatut As String,  _
                    ByVal PHMin As Decimal,  _
                    ByVal PHMax As Decimal,  _
                    ByVal PHStatut As String,  _
                    ByVal GHMin As Decimal,  _
                    ByVal GHMax As Decimal,  _
                    ByVal unitGH As String,  _
                    ByVal GHStatut As String,  _
                    ByVal KHMin As Decimal,  _
                    ByVal KHMax As Decimal,  _
                    ByVal unitKH As String,  _
                    ByVal KHStatut As String,  _
                    ByVal NH3Min As Decimal,  _
                    ByVal NH3Max As Decimal,  _
                    ByVal NH3Statut As String,  _
                    ByVal NO2Min As Decimal,  _
                    ByVal NO2Max As Decimal,  _
                    ByVal NO2Statut As String,  _
                    ByVal NO3Min As Decimal,  _
                    ByVal NO3Max As Decimal,  _
                    ByVal NO3Statut As String,  _
                    ByVal O2Min As String,  _
                    ByVal O2Max As String,  _
                    ByVal O2Statut As String,  _
                    ByVal CO2Min As Decimal,  _
                    ByVal CO2Max As Decimal,  _
                    ByVal CO2Statut As String,  _
                    ByVal FeMin As Decimal,  _
                    ByVal FeMax As Decimal,  _
                    ByVal FeStatut As String,  _
                    ByVal PO4Min As Decimal,  _
                    ByVal PO4Max As Decimal,  _
                    ByVal PO4Statut As String,  _
                    ByVal DensiteMin As Decimal,  _
                    ByVal DensiteMax As Decimal,  _
                    ByVal DensiteStatut As String,  _
                    ByVal SaliniteMin As Decimal,  _
                    ByVal SaliniteMax As Decimal,  _
                    ByVal SaliniteStatut As String,  _
                    ByVal CalciumMin As Decimal,  _
                    ByVal CalciumMax As Decimal,  _
                    ByVal CalciumStatut As String,  _
                    ByVal AlcalinMin As Decimal,  _
                    ByVal AlcalinMax As Decimal,  _
                    ByVal AlcalinStatut As String,  _
                    ByVal MagnesiumMin As String,  _
                    ByVal MagnesiumMax As String,  _
                    ByVal MagnesiumStatut As String,  _
                    ByVal SilicateMin As String,  _
                    ByVal SilicateMax As String,  _
                    ByVal SilicateStatut As String,  _
                    ByVal CuivreMin As String,  _
                    ByVal CuivreMax As String,  _
                    ByVal CuivreStatut As String,  _
                    ByVal ConductiviteMin As String,  _
                    ByVal ConductiviteMax As String,  _
                    ByVal ConductiviteStatut As String,  _
                    ByVal StrontiumMin As String,  _
                    ByVal StrontiumMax As String,  _
                    ByVal StrontiumStatut As String,  _
                    ByVal IodeMin As String,  _
                    ByVal IodeMax As String,  _
                    ByVal IodeStatut As String,  _
                    ByVal BoreMin As String,  _
                    ByVal BoreMax As String,  _
                    ByVal BoreStatut As String,  _
                    ByVal ChloreMin As String,  _
                    ByVal ChloreMax As String,  _
                    ByVal ChloreStatut As String,  _
                    ByVal PotassiumMin As String,  _
                    ByVal PotassiumMax As String,  _
                    ByVal PotassiumStatut As String,  _
                    ByVal RedoxMin As String,  _
                    ByVal RedoxMax As String,  _
                    ByVal RedoxStatut As String) As ParametreEauSeuilsRow
            Dim rowParametreEauSeuilsRow As ParametreEauSeuilsRow = CType(Me.NewRow,ParametreEauSeuilsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, tempMin, tempMax, tempStatut, PHMin, PHMax, PHStatut, GHMin, GHMax, unitGH, GHStatut, KHMin, KHMax, unitKH, KHStatut, NH3Min, NH3Max, NH3Statut, NO2Min, NO2Max, NO2Statut, NO3Min, NO3Max, NO3Statut, O2Min, O2Max, O2Statut, CO2Min, CO2Max, CO2Statut, FeMin, FeMax, FeStatut, PO4Min, PO4Max, PO4Statut, DensiteMin, DensiteMax, DensiteStatut, SaliniteMin, SaliniteMax, SaliniteStatut, CalciumMin, CalciumMax, CalciumStatut, AlcalinMin, AlcalinMax, AlcalinStatut, MagnesiumMin, MagnesiumMax, MagnesiumStatut, SilicateMin, SilicateMax, SilicateStatut, CuivreMin, CuivreMax, CuivreStatut, ConductiviteMin, ConductiviteMax, ConductiviteStatut, StrontiumMin, StrontiumMax, StrontiumStatut, IodeMin, IodeMax, IodeStatut, BoreMin, BoreMax, BoreStatut, ChloreMin, ChloreMax, ChloreStatut, PotassiumMin, PotassiumMax, PotassiumStatut, RedoxMin, RedoxMax, RedoxStatut}
            rowParametreEauSeuilsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowParametreEauSeuilsRow)
            Return rowParametreEauSeuilsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBynumIdParametreEauSeuil(ByVal numIdParametreEauSeuil As Integer) As ParametreEauSeuilsRow
            Return CType(Me.Rows.Find(New Object() {numIdParametreEauSeuil}),ParametreEauSeuilsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParametreEauSeuilsDataTable = CType(MyBase.Clone,ParametreEauSeuilsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParametreEauSeuilsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnumIdParametreEauSeuil = MyBase.Columns("numIdParametreEauSeuil")
            Me.columnnumIdAqua = MyBase.Columns("numIdAqua")
            Me.columntempMin = MyBase.Columns("tempMin")
            Me.columntempMax = MyBase.Columns("tempMax")
            Me.columntempStatut = MyBase.Columns("tempStatut")
            Me.columnPHMin = MyBase.Columns("PHMin")
            Me.columnPHMax = MyBase.Columns("PHMax")
            Me.columnPHStatut = MyBase.Columns("PHStatut")
            Me.columnGHMin = MyBase.Columns("GHMin")
            Me.columnGHMax = MyBase.Columns("GHMax")
            Me.columnunitGH = MyBase.Columns("unitGH")
            Me.columnGHStatut = MyBase.Columns("GHStatut")
            Me.columnKHMin = MyBase.Columns("KHMin")
            Me.columnKHMax = MyBase.Columns("KHMax")
            Me.columnunitKH = MyBase.Columns("unitKH")
            Me.columnKHStatut = MyBase.Columns("KHStatut")
            Me.columnNH3Min = MyBase.Columns("NH3Min")
            Me.columnNH3Max = MyBase.Columns("NH3Max")
            Me.columnNH3Statut = MyBase.Columns("NH3Statut")
            Me.columnNO2Min = MyBase.Columns("NO2Min")
            Me.columnNO2Max = MyBase.Columns("NO2Max")
            Me.columnNO2Statut = MyBase.Columns("NO2Statut")
            Me.columnNO3Min = MyBase.Columns("NO3Min")
            Me.columnNO3Max = MyBase.Columns("NO3Max")
            Me.columnNO3Statut = MyBase.Columns("NO3Statut")
            Me.columnO2Min = MyBase.Columns("O2Min")
            Me.columnO2Max = MyBase.Columns("O2Max")
            Me.columnO2Statut = MyBase.Columns("O2Statut")
            Me.columnCO2Min = MyBase.Columns("CO2Min")
            Me.columnCO2Max = MyBase.Columns("CO2Max")
            Me.columnCO2Statut = MyBase.Columns("CO2Statut")
            Me.columnFeMin = MyBase.Columns("FeMin")
            Me.columnFeMax = MyBase.Columns("FeMax")
            Me.columnFeStatut = MyBase.Columns("FeStatut")
            Me.columnPO4Min = MyBase.Columns("PO4Min")
            Me.columnPO4Max = MyBase.Columns("PO4Max")
            Me.columnPO4Statut = MyBase.Columns("PO4Statut")
            Me.columnDensiteMin = MyBase.Columns("DensiteMin")
            Me.columnDensiteMax = MyBase.Columns("DensiteMax")
            Me.columnDensiteStatut = MyBase.Columns("DensiteStatut")
            Me.columnSaliniteMin = MyBase.Columns("SaliniteMin")
            Me.columnSaliniteMax = MyBase.Columns("SaliniteMax")
            Me.columnSaliniteStatut = MyBase.Columns("SaliniteStatut")
            Me.columnCalciumMin = MyBase.Columns("CalciumMin")
            Me.columnCalciumMax = MyBase.Columns("CalciumMax")
            Me.columnCalciumStatut = MyBase.Columns("CalciumStatut")
            Me.columnAlcalinMin = MyBase.Columns("AlcalinMin")
            Me.columnAlcalinMax = MyBase.Columns("AlcalinMax")
            Me.columnAlcalinStatut = MyBase.Columns("AlcalinStatut")
            Me.columnMagnesiumMin = MyBase.Columns("MagnesiumMin")
            Me.columnMagnesiumMax = MyBase.Columns("MagnesiumMax")
            Me.columnMagnesiumStatut = MyBase.Columns("MagnesiumStatut")
            Me.columnSilicateMin = MyBase.Columns("SilicateMin")
            Me.columnSilicateMax = MyBase.Columns("SilicateMax")
            Me.columnSilicateStatut = MyBase.Columns("SilicateStatut")
            Me.columnCuivreMin = MyBase.Columns("CuivreMin")
            Me.columnCuivreMax = MyBase.Columns("CuivreMax")
            Me.columnCuivreStatut = MyBase.Columns("CuivreStatut")
            Me.columnConductiviteMin = MyBase.Columns("ConductiviteMin")
            Me.columnConductiviteMax = MyBase.Columns("ConductiviteMax")
            Me.columnConductiviteStatut = MyBase.Columns("ConductiviteStatut")
            Me.columnStrontiumMin = MyBase.Columns("StrontiumMin")
            Me.columnStrontiumMax = MyBase.Columns("StrontiumMax")
            Me.columnStrontiumStatut = MyBase.Columns("StrontiumStatut")
            Me.columnIodeMin = MyBase.Columns("IodeMin")
            Me.columnIodeMax = MyBase.Columns("IodeMax")
            Me.columnIodeStatut = MyBase.Columns("IodeStatut")
            Me.columnBoreMin = MyBase.Columns("BoreMin")
            Me.columnBoreMax = MyBase.Columns("BoreMax")
            Me.columnBoreStatut = MyBase.Columns("BoreStatut")
            Me.columnChloreMin = MyBase.Columns("ChloreMin")
            Me.columnChloreMax = MyBase.Columns("ChloreMax")
            Me.columnChloreStatut = MyBase.Columns("ChloreStatut")
            Me.columnPotassiumMin = MyBase.Columns("PotassiumMin")
            Me.columnPotassiumMax = MyBase.Columns("PotassiumMax")
            Me.columnPotassiumStatut = MyBase.Columns("PotassiumStatut")
            Me.columnRedoxMin = MyBase.Columns("RedoxMin")
            Me.columnRedoxMax = MyBase.Columns("RedoxMax")
            Me.columnRedoxStatut = MyBase.Columns("RedoxStatut")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnumIdParametreEauSeuil = New Global.System.Data.DataColumn("numIdParametreEauSeuil", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumIdParametreEauSeuil)
            Me.columnnumIdAqua = New Global.System.Data.DataColumn("numIdAqua", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumIdAqua)
            Me.columntempMin = New Global.System.Data.DataColumn("tempMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntempMin)
            Me.columntempMax = New Global.System.Data.DataColumn("tempMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntempMax)
            Me.columntempStatut = New Global.System.Data.DataColumn("tempStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntempStatut)
            Me.columnPHMin = New Global.System.Data.DataColumn("PHMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHMin)
            Me.columnPHMax = New Global.System.Data.DataColumn("PHMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHMax)
            Me.columnPHStatut = New Global.System.Data.DataColumn("PHStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHStatut)
            Me.columnGHMin = New Global.System.Data.DataColumn("GHMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHMin)
            Me.columnGHMax = New Global.System.Data.DataColumn("GHMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHMax)
            Me.columnunitGH = New Global.System.Data.DataColumn("unitGH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunitGH)
            Me.columnGHStatut = New Global.System.Data.DataColumn("GHStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHStatut)
            Me.columnKHMin = New Global.System.Data.DataColumn("KHMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKHMin)
            Me.columnKHMax = New Global.System.Data.DataColumn("KHMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKHMax)
            Me.columnunitKH = New Global.System.Data.DataColumn("unitKH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunitKH)
            Me.columnKHStatut = New Global.System.Data.DataColumn("KHStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKHStatut)
            Me.columnNH3Min = New Global.System.Data.DataColumn("NH3Min", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNH3Min)
            Me.columnNH3Max = New Global.System.Data.DataColumn("NH3Max", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNH3Max)
            Me.columnNH3Statut = New Global.System.Data.DataColumn("NH3Statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNH3Statut)
            Me.columnNO2Min = New Global.System.Data.DataColumn("NO2Min", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO2Min)
            Me.columnNO2Max = New Global.System.Data.DataColumn("NO2Max", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO2Max)
            Me.columnNO2Statut = New Global.System.Data.DataColumn("NO2Statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO2Statut)
            Me.columnNO3Min = New Global.System.Data.DataColumn("NO3Min", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO3Min)
            Me.columnNO3Max = New Global.System.Data.DataColumn("NO3Max", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO3Max)
            Me.columnNO3Statut = New Global.System.Data.DataColumn("NO3Statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO3Statut)
            Me.columnO2Min = New Global.System.Data.DataColumn("O2Min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO2Min)
            Me.columnO2Max = New Global.System.Data.DataColumn("O2Max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO2Max)
            Me.columnO2Statut = New Global.System.Data.DataColumn("O2Statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO2Statut)
            Me.columnCO2Min = New Global.System.Data.DataColumn("CO2Min", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2Min)
            Me.columnCO2Max = New Global.System.Data.DataColumn("CO2Max", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2Max)
            Me.columnCO2Statut = New Global.System.Data.DataColumn("CO2Statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2Statut)
            Me.columnFeMin = New Global.System.Data.DataColumn("FeMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeMin)
            Me.columnFeMax = New Global.System.Data.DataColumn("FeMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeMax)
            Me.columnFeStatut = New Global.System.Data.DataColumn("FeStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeStatut)
            Me.columnPO4Min = New Global.System.Data.DataColumn("PO4Min", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPO4Min)
            Me.columnPO4Max = New Global.System.Data.DataColumn("PO4Max", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPO4Max)
            Me.columnPO4Statut = New Global.System.Data.DataColumn("PO4Statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPO4Statut)
            Me.columnDensiteMin = New Global.System.Data.DataColumn("DensiteMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDensiteMin)
            Me.columnDensiteMax = New Global.System.Data.DataColumn("DensiteMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDensiteMax)
            Me.columnDensiteStatut = New Global.System.Data.DataColumn("DensiteStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDensiteStatut)
            Me.columnSaliniteMin = New Global.System.Data.DataColumn("SaliniteMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaliniteMin)
            Me.columnSaliniteMax = New Global.System.Data.DataColumn("SaliniteMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaliniteMax)
            Me.columnSaliniteStatut = New Global.System.Data.DataColumn("SaliniteStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaliniteStatut)
            Me.columnCalciumMin = New Global.System.Data.DataColumn("CalciumMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalciumMin)
            Me.columnCalciumMax = New Global.System.Data.DataColumn("CalciumMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalciumMax)
            Me.columnCalciumStatut = New Global.System.Data.DataColumn("CalciumStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalciumStatut)
            Me.columnAlcalinMin = New Global.System.Data.DataColumn("AlcalinMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlcalinMin)
            Me.columnAlcalinMax = New Global.System.Data.DataColumn("AlcalinMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlcalinMax)
            Me.columnAlcalinStatut = New Global.System.Data.DataColumn("AlcalinStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlcalinStatut)
            Me.columnMagnesiumMin = New Global.System.Data.DataColumn("MagnesiumMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagnesiumMin)
            Me.columnMagnesiumMax = New Global.System.Data.DataColumn("MagnesiumMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagnesiumMax)
            Me.columnMagnesiumStatut = New Global.System.Data.DataColumn("MagnesiumStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagnesiumStatut)
            Me.columnSilicateMin = New Global.System.Data.DataColumn("SilicateMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSilicateMin)
            Me.columnSilicateMax = New Global.System.Data.DataColumn("SilicateMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSilicateMax)
            Me.columnSilicateStatut = New Global.System.Data.DataColumn("SilicateStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSilicateStatut)
            Me.columnCuivreMin = New Global.System.Data.DataColumn("CuivreMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuivreMin)
            Me.columnCuivreMax = New Global.System.Data.DataColumn("CuivreMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuivreMax)
            Me.columnCuivreStatut = New Global.System.Data.DataColumn("CuivreStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuivreStatut)
            Me.columnConductiviteMin = New Global.System.Data.DataColumn("ConductiviteMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConductiviteMin)
            Me.columnConductiviteMax = New Global.System.Data.DataColumn("ConductiviteMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConductiviteMax)
            Me.columnConductiviteStatut = New Global.System.Data.DataColumn("ConductiviteStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConductiviteStatut)
            Me.columnStrontiumMin = New Global.System.Data.DataColumn("StrontiumMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrontiumMin)
            Me.columnStrontiumMax = New Global.System.Data.DataColumn("StrontiumMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrontiumMax)
            Me.columnStrontiumStatut = New Global.System.Data.DataColumn("StrontiumStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrontiumStatut)
            Me.columnIodeMin = New Global.System.Data.DataColumn("IodeMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIodeMin)
            Me.columnIodeMax = New Global.System.Data.DataColumn("IodeMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIodeMax)
            Me.columnIodeStatut = New Global.System.Data.DataColumn("IodeStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIodeStatut)
            Me.columnBoreMin = New Global.System.Data.DataColumn("BoreMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoreMin)
            Me.columnBoreMax = New Global.System.Data.DataColumn("BoreMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoreMax)
            Me.columnBoreStatut = New Global.System.Data.DataColumn("BoreStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoreStatut)
            Me.columnChloreMin = New Global.System.Data.DataColumn("ChloreMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChloreMin)
            Me.columnChloreMax = New Global.System.Data.DataColumn("ChloreMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChloreMax)
            Me.columnChloreStatut = New Global.System.Data.DataColumn("ChloreStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChloreStatut)
            Me.columnPotassiumMin = New Global.System.Data.DataColumn("PotassiumMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotassiumMin)
            Me.columnPotassiumMax = New Global.System.Data.DataColumn("PotassiumMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotassiumMax)
            Me.columnPotassiumStatut = New Global.System.Data.DataColumn("PotassiumStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotassiumStatut)
            Me.columnRedoxMin = New Global.System.Data.DataColumn("RedoxMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedoxMin)
            Me.columnRedoxMax = New Global.System.Data.DataColumn("RedoxMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedoxMax)
            Me.columnRedoxStatut = New Global.System.Data.DataColumn("RedoxStatut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedoxStatut)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnumIdParametreEauSeuil}, true))
            Me.columnnumIdParametreEauSeuil.AutoIncrement = true
            Me.columnnumIdParametreEauSeuil.AllowDBNull = false
            Me.columnnumIdParametreEauSeuil.Unique = true
            Me.columnnumIdParametreEauSeuil.Caption = "numIdParametreEau"
            Me.columnnumIdAqua.AutoIncrement = true
            Me.columnnumIdAqua.AllowDBNull = false
            Me.columntempMin.Caption = "temp"
            Me.columntempMax.Caption = "temp"
            Me.columnPHMin.Caption = "nom"
            Me.columnPHMax.Caption = "nom"
            Me.columnGHMin.Caption = "type"
            Me.columnGHMax.Caption = "type"
            Me.columnunitGH.Caption = "DataColumn1"
            Me.columnKHMin.Caption = "longueur"
            Me.columnKHMax.Caption = "longueur"
            Me.columnunitKH.Caption = "DataColumn1"
            Me.columnNH3Min.Caption = "largeur"
            Me.columnNH3Max.Caption = "largeur"
            Me.columnNO2Min.Caption = "hauteur"
            Me.columnNO2Max.Caption = "hauteur"
            Me.columnNO3Min.Caption = "volumeCalc"
            Me.columnNO3Max.Caption = "volumeCalc"
            Me.columnO2Min.Caption = "O2"
            Me.columnO2Max.Caption = "O2"
            Me.columnCO2Min.Caption = "volumeCalcBrut"
            Me.columnCO2Max.Caption = "volumeCalcBrut"
            Me.columnFeMin.Caption = "volumeCalcReel"
            Me.columnFeMax.Caption = "volumeCalcReel"
            Me.columnPO4Min.Caption = "prix"
            Me.columnPO4Max.Caption = "prix"
            Me.columnDensiteMin.Caption = "Densite"
            Me.columnDensiteMax.Caption = "Densite"
            Me.columnSaliniteMin.Caption = "Salinite"
            Me.columnSaliniteMax.Caption = "Salinite"
            Me.columnCalciumMin.Caption = "Calcium"
            Me.columnCalciumMax.Caption = "Calcium"
            Me.columnAlcalinMin.Caption = "Alcalin"
            Me.columnAlcalinMax.Caption = "Alcalin"
            Me.columnMagnesiumMin.Caption = "Magnesium"
            Me.columnMagnesiumMax.Caption = "Magnesium"
            Me.columnSilicateMin.Caption = "Silicate"
            Me.columnSilicateMax.Caption = "Silicate"
            Me.columnCuivreMin.Caption = "Cuivre"
            Me.columnCuivreMax.Caption = "Cuivre"
            Me.columnConductiviteMin.Caption = "Conductivite"
            Me.columnConductiviteMax.Caption = "Conductivite"
            Me.columnStrontiumMin.Caption = "Silicate"
            Me.columnStrontiumMax.Caption = "Silicate"
            Me.columnStrontiumStatut.Caption = "SilicateStatut"
            Me.columnIodeMin.Caption = "Silicate"
            Me.columnIodeMax.Caption = "Silicate"
            Me.columnIodeStatut.Caption = "SilicateStatut"
            Me.columnBoreMin.Caption = "Silicate"
            Me.columnBoreMax.Caption = "Silicate"
            Me.columnBoreStatut.Caption = "SilicateStatut"
            Me.columnChloreMin.Caption = "Silicate"
            Me.columnChloreMax.Caption = "Silicate"
            Me.columnChloreStatut.Caption = "SilicateStatut"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewParametreEauSeuilsRow() As ParametreEauSeuilsRow
            Return CType(Me.NewRow,ParametreEauSeuilsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParametreEauSeuilsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParametreEauSeuilsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ParametreEauSeuilsRowChangedEvent) Is Nothing) Then
                RaiseEvent ParametreEauSeuilsRowChanged(Me, New ParametreEauSeuilsRowChangeEvent(CType(e.Row,ParametreEauSeuilsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
