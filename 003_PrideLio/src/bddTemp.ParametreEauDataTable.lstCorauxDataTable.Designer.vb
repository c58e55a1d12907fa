Partial Public Class bddTemp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParametreEauDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParametreEauRow)
        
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
        Public Overloads Function AddParametreEauRow( _
                    ByVal _date As Date,  _
                    ByVal temp As Decimal,  _
                    ByVal tempStatut As String,  _
                    ByVal PH As Decimal,  _
                    ByVal PHStatut As String,  _
                    ByVal GH As Decimal,  _
                    ByVal unitGH As String,  _
                    ByVal GHStatut As String,  _
                    ByVal KH As Decimal,  _
                    ByVal unitKH As String,  _
                    ByVal KHStatut As String,  _
                    ByVal NH3 As Decimal,  _
                    ByVal NH3Statut As String,  _
                    ByVal NO2 As Decimal,  _
                    ByVal NO2Statut As String,  _
                    ByVal NO3 As Decimal,  _
                    ByVal NO3Statut As String,  _
                    ByVal O2 As String,  _
                    ByVal O2Statut As String,  _
                    ByVal CO2 As Decimal,  _
                    ByVal CO2Statut As String,  _
                    ByVal Fe As Decimal,  _
                    ByVal FeStatut As String,  _
                    ByVal PO4 As Decimal,  _
                    ByVal PO4Statut As String,  _
                    ByVal commentaire As String,  _
                    ByVal statut As String,  _
                    ByVal Densite As Decimal,  _
                    ByVal DensiteStatut As String,  _
                    ByVal Salinite As Decimal,  _
                    ByVal SaliniteStatut As String,  _
                    ByVal Calcium As Decimal,  _
                    ByVal CalciumStatut As String,  _
                    ByVal Alcalin As Decimal,  _
                    ByVal AlcalinStatut As String,  _
                    ByVal Magnesium As String,  _
                    ByVal MagnesiumStatut As String,  _
                    ByVal Silicate As String,  _
                    ByVal SilicateStatut As String,  _
                    ByVal Cuivre As String,  _
                    ByVal CuivreStatut As String,  _
                    ByVal Conductivite As String,  _
                    ByVal ConductiviteStatut As String,  _
                    ByVal Strontium As String,  _
                    ByVal StrontiumStatut As String,  _
                    ByVal Iode As String,  _
                    ByVal IodeStatut As String,  _
                    ByVal Bore As String,  _
                    ByVal BoreStatut As String,  _
                    ByVal nomAqua As String,  _
                    ByVal MerOuiNon As String,  _
                    ByVal Chlore As String,  _
                    ByVal ChloreStatut As String,  _
                    ByVal Potassium As String,  _
                    ByVal PotassiumStatut As String,  _
                    ByVal Redox As String,  _
                    ByVal RedoxStatut As String) As ParametreEauRow
            Dim rowParametreEauRow As ParametreEauRow = CType(Me.NewRow,ParametreEauRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, _date, temp, tempStatut, PH, PHStatut, GH, unitGH, GHStatut, KH, unitKH, KHStatut, NH3, NH3Statut, NO2, NO2Statut, NO3, NO3Statut, O2, O2Statut, CO2, CO2Statut, Fe, FeStatut, PO4, PO4Statut, commentaire, statut, Densite, DensiteStatut, Salinite, SaliniteStatut, Calcium, CalciumStatut, Alcalin, AlcalinStatut, Magnesium, MagnesiumStatut, Silicate, SilicateStatut, Cuivre, CuivreStatut, Conductivite, ConductiviteStatut, Strontium, StrontiumStatut, Iode, IodeStatut, Bore, BoreStatut, nomAqua, MerOuiNon, Chlore, ChloreStatut, Potassium, PotassiumStatut, Redox, RedoxStatut}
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
            Me.columnnomAqua = MyBase.Columns("nomAqua")
            Me.columnMerOuiNon = MyBase.Columns("MerOuiNon")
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
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnnomAqua = New Global.System.Data.DataColumn("nomAqua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomAqua)
            Me.columnMerOuiNon = New Global.System.Data.DataColumn("MerOuiNon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerOuiNon)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParametreEauRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParametreEauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ParametreEauRowChangedEvent) Is Nothing) Then
                RaiseEvent ParametreEauRowChanged(Me, New ParametreEauRowChangeEvent(CType(e.Row,ParametreEauRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ParametreEauRowChangingEvent) Is Nothing) Then
                RaiseEvent ParametreEauRowChanging(Me, New ParametreEauRowChangeEvent(CType(e.Row,ParametreEauRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ParametreEauRowDeletedEvent) Is Nothing) Then
                RaiseEvent ParametreEauRowDeleted(Me, New ParametreEauRowChangeEvent(CType(e.Row,ParametreEauRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ParametreEauRowDeletingEvent) Is Nothing) Then
                RaiseEvent ParametreEauRowDeleting(Me, New ParametreEauRowChangeEvent(CType(e.Row,ParametreEauRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveParametreEauRow(ByVal row As ParametreEauRow)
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
            attribute2.FixedValue = "ParametreEauDataTable"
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
    Partial Public Class lstCorauxDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstCorauxRow)
        
        Private columnnomSci As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstCoraux"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
