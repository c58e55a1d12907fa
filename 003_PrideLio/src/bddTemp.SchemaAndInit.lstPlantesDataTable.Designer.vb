Option Strict Off
Option Explicit On

Partial Public Class bddTemp
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablelstPlantes = CType(MyBase.Tables("lstPlantes"),lstPlantesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstPlantes) Is Nothing) Then
                Me.tablelstPlantes.InitVars
            End If
        End If
        Me.tablelstPoissons = CType(MyBase.Tables("lstPoissons"),lstPoissonsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstPoissons) Is Nothing) Then
                Me.tablelstPoissons.InitVars
            End If
        End If
        Me.tableInventairePoissons = CType(MyBase.Tables("InventairePoissons"),InventairePoissonsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventairePoissons) Is Nothing) Then
                Me.tableInventairePoissons.InitVars
            End If
        End If
        Me.tabledonneesInventaire = CType(MyBase.Tables("donneesInventaire"),donneesInventaireDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledonneesInventaire) Is Nothing) Then
                Me.tabledonneesInventaire.InitVars
            End If
        End If
        Me.tableInventairePlantes = CType(MyBase.Tables("InventairePlantes"),InventairePlantesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventairePlantes) Is Nothing) Then
                Me.tableInventairePlantes.InitVars
            End If
        End If
        Me.tablelstEscargots = CType(MyBase.Tables("lstEscargots"),lstEscargotsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstEscargots) Is Nothing) Then
                Me.tablelstEscargots.InitVars
            End If
        End If
        Me.tablelstCrustaces = CType(MyBase.Tables("lstCrustaces"),lstCrustacesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstCrustaces) Is Nothing) Then
                Me.tablelstCrustaces.InitVars
            End If
        End If
        Me.tableInventaireEscargots = CType(MyBase.Tables("InventaireEscargots"),InventaireEscargotsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventaireEscargots) Is Nothing) Then
                Me.tableInventaireEscargots.InitVars
            End If
        End If
        Me.tableInventaireCrustaces = CType(MyBase.Tables("InventaireCrustaces"),InventaireCrustacesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventaireCrustaces) Is Nothing) Then
                Me.tableInventaireCrustaces.InitVars
            End If
        End If
        Me.tableMaladies = CType(MyBase.Tables("Maladies"),MaladiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaladies) Is Nothing) Then
                Me.tableMaladies.InitVars
            End If
        End If
        Me.tableresultMaladies = CType(MyBase.Tables("resultMaladies"),resultMaladiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableresultMaladies) Is Nothing) Then
                Me.tableresultMaladies.InitVars
            End If
        End If
        Me.tableParametreEau = CType(MyBase.Tables("ParametreEau"),ParametreEauDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParametreEau) Is Nothing) Then
                Me.tableParametreEau.InitVars
            End If
        End If
        Me.tablelstCoraux = CType(MyBase.Tables("lstCoraux"),lstCorauxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstCoraux) Is Nothing) Then
                Me.tablelstCoraux.InitVars
            End If
        End If
        Me.tableNews = CType(MyBase.Tables("News"),NewsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNews) Is Nothing) Then
                Me.tableNews.InitVars
            End If
        End If
        Me.tableInventaireMateriel = CType(MyBase.Tables("InventaireMateriel"),InventaireMaterielDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventaireMateriel) Is Nothing) Then
                Me.tableInventaireMateriel.InitVars
            End If
        End If
        Me.tableInventaireProduits = CType(MyBase.Tables("InventaireProduits"),InventaireProduitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventaireProduits) Is Nothing) Then
                Me.tableInventaireProduits.InitVars
            End If
        End If
        Me.tableInventaireCoraux = CType(MyBase.Tables("InventaireCoraux"),InventaireCorauxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventaireCoraux) Is Nothing) Then
                Me.tableInventaireCoraux.InitVars
            End If
        End If
        Me.tablelstInvertebres = CType(MyBase.Tables("lstInvertebres"),lstInvertebresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstInvertebres) Is Nothing) Then
                Me.tablelstInvertebres.InitVars
            End If
        End If
        Me.tableInventaireInvertebres = CType(MyBase.Tables("InventaireInvertebres"),InventaireInvertebresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventaireInvertebres) Is Nothing) Then
                Me.tableInventaireInvertebres.InitVars
            End If
        End If
        Me.tableParametreEauConduite = CType(MyBase.Tables("ParametreEauConduite"),ParametreEauConduiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParametreEauConduite) Is Nothing) Then
                Me.tableParametreEauConduite.InitVars
            End If
        End If
        Me.tableInventaireDecorations = CType(MyBase.Tables("InventaireDecorations"),InventaireDecorationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventaireDecorations) Is Nothing) Then
                Me.tableInventaireDecorations.InitVars
            End If
        End If
        Me.tableInventaireEntretien = CType(MyBase.Tables("InventaireEntretien"),InventaireEntretienDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventaireEntretien) Is Nothing) Then
                Me.tableInventaireEntretien.InitVars
            End If
        End If
        Me.tableInventaireAxolotls = CType(MyBase.Tables("InventaireAxolotls"),InventaireAxolotlsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventaireAxolotls) Is Nothing) Then
                Me.tableInventaireAxolotls.InitVars
            End If
        End If
        Me.tablelstAxolotls = CType(MyBase.Tables("lstAxolotls"),lstAxolotlsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstAxolotls) Is Nothing) Then
                Me.tablelstAxolotls.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "bddTemp"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/bddTemp.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelstPlantes = New lstPlantesDataTable()
        MyBase.Tables.Add(Me.tablelstPlantes)
        Me.tablelstPoissons = New lstPoissonsDataTable()
        MyBase.Tables.Add(Me.tablelstPoissons)
        Me.tableInventairePoissons = New InventairePoissonsDataTable()
        MyBase.Tables.Add(Me.tableInventairePoissons)
        Me.tabledonneesInventaire = New donneesInventaireDataTable()
        MyBase.Tables.Add(Me.tabledonneesInventaire)
        Me.tableInventairePlantes = New InventairePlantesDataTable()
        MyBase.Tables.Add(Me.tableInventairePlantes)
        Me.tablelstEscargots = New lstEscargotsDataTable()
        MyBase.Tables.Add(Me.tablelstEscargots)
        Me.tablelstCrustaces = New lstCrustacesDataTable()
        MyBase.Tables.Add(Me.tablelstCrustaces)
        Me.tableInventaireEscargots = New InventaireEscargotsDataTable()
        MyBase.Tables.Add(Me.tableInventaireEscargots)
        Me.tableInventaireCrustaces = New InventaireCrustacesDataTable()
        MyBase.Tables.Add(Me.tableInventaireCrustaces)
        Me.tableMaladies = New MaladiesDataTable()
        MyBase.Tables.Add(Me.tableMaladies)
        Me.tableresultMaladies = New resultMaladiesDataTable()
        MyBase.Tables.Add(Me.tableresultMaladies)
        Me.tableParametreEau = New ParametreEauDataTable()
        MyBase.Tables.Add(Me.tableParametreEau)
        Me.tablelstCoraux = New lstCorauxDataTable()
        MyBase.Tables.Add(Me.tablelstCoraux)
        Me.tableNews = New NewsDataTable()
        MyBase.Tables.Add(Me.tableNews)
        Me.tableInventaireMateriel = New InventaireMaterielDataTable()
        MyBase.Tables.Add(Me.tableInventaireMateriel)
        Me.tableInventaireProduits = New InventaireProduitsDataTable()
        MyBase.Tables.Add(Me.tableInventaireProduits)
        Me.tableInventaireCoraux = New InventaireCorauxDataTable()
        MyBase.Tables.Add(Me.tableInventaireCoraux)
        Me.tablelstInvertebres = New lstInvertebresDataTable()
        MyBase.Tables.Add(Me.tablelstInvertebres)
        Me.tableInventaireInvertebres = New InventaireInvertebresDataTable()
        MyBase.Tables.Add(Me.tableInventaireInvertebres)
        Me.tableParametreEauConduite = New ParametreEauConduiteDataTable()
        MyBase.Tables.Add(Me.tableParametreEauConduite)
        Me.tableInventaireDecorations = New InventaireDecorationsDataTable()
        MyBase.Tables.Add(Me.tableInventaireDecorations)
        Me.tableInventaireEntretien = New InventaireEntretienDataTable()
        MyBase.Tables.Add(Me.tableInventaireEntretien)
        Me.tableInventaireAxolotls = New InventaireAxolotlsDataTable()
        MyBase.Tables.Add(Me.tableInventaireAxolotls)
        Me.tablelstAxolotls = New lstAxolotlsDataTable()
        MyBase.Tables.Add(Me.tablelstAxolotls)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelstPlantes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelstPoissons() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInventairePoissons() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedonneesInventaire() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInventairePlantes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelstEscargots() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelstCrustaces() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInventaireEscargots() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInventaireCrustaces() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMaladies() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeresultMaladies() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeParametreEau() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelstCoraux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeNews() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInventaireMateriel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInventaireProduits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInventaireCoraux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelstInvertebres() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInventaireInvertebres() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeParametreEauConduite() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInventaireDecorations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInventaireEntretien() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInventaireAxolotls() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelstAxolotls() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As bddTemp = New bddTemp()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class lstPlantesDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstPlantesRow)
        
        Private columnnomSci As Global.System.Data.DataColumn
        
        Private columnnomCommun As Global.System.Data.DataColumn
        
        Private columnnomSciCommun As Global.System.Data.DataColumn
        
        Private columntempMin As Global.System.Data.DataColumn
        
        Private columntempMax As Global.System.Data.DataColumn
        
        Private columnphMin As Global.System.Data.DataColumn
        
        Private columnpHMax As Global.System.Data.DataColumn
        
        Private columnGHMin As Global.System.Data.DataColumn
        
        Private columnGHMax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstPlantes"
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
        Public ReadOnly Property nomSciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomSci
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nomCommunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomCommun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nomSciCommunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomSciCommun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tempMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntempMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tempMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntempMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property phMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pHMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpHMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GHMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GHMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHMax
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lstPlantesRow
            Get
                Return CType(Me.Rows(index),lstPlantesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event lstPlantesRowChanging As lstPlantesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event lstPlantesRowChanged As lstPlantesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event lstPlantesRowDeleting As lstPlantesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event lstPlantesRowDeleted As lstPlantesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddlstPlantesRow(ByVal row As lstPlantesRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
