'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("bddTemp"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class bddTemp
    Inherits Global.System.Data.DataSet
    
    Private tablelstPlantes As lstPlantesDataTable
    
    Private tablelstPoissons As lstPoissonsDataTable
    
    Private tableInventairePoissons As InventairePoissonsDataTable
    
    Private tabledonneesInventaire As donneesInventaireDataTable
    
    Private tableInventairePlantes As InventairePlantesDataTable
    
    Private tablelstEscargots As lstEscargotsDataTable
    
    Private tablelstCrustaces As lstCrustacesDataTable
    
    Private tableInventaireEscargots As InventaireEscargotsDataTable
    
    Private tableInventaireCrustaces As InventaireCrustacesDataTable
    
    Private tableMaladies As MaladiesDataTable
    
    Private tableresultMaladies As resultMaladiesDataTable
    
    Private tableParametreEau As ParametreEauDataTable
    
    Private tablelstCoraux As lstCorauxDataTable
    
    Private tableNews As NewsDataTable
    
    Private tableInventaireMateriel As InventaireMaterielDataTable
    
    Private tableInventaireProduits As InventaireProduitsDataTable
    
    Private tableInventaireCoraux As InventaireCorauxDataTable
    
    Private tablelstInvertebres As lstInvertebresDataTable
    
    Private tableInventaireInvertebres As InventaireInvertebresDataTable
    
    Private tableParametreEauConduite As ParametreEauConduiteDataTable
    
    Private tableInventaireDecorations As InventaireDecorationsDataTable
    
    Private tableInventaireEntretien As InventaireEntretienDataTable
    
    Private tableInventaireAxolotls As InventaireAxolotlsDataTable
    
    Private tablelstAxolotls As lstAxolotlsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("lstPlantes")) Is Nothing) Then
                MyBase.Tables.Add(New lstPlantesDataTable(ds.Tables("lstPlantes")))
            End If
            If (Not (ds.Tables("lstPoissons")) Is Nothing) Then
                MyBase.Tables.Add(New lstPoissonsDataTable(ds.Tables("lstPoissons")))
            End If
            If (Not (ds.Tables("InventairePoissons")) Is Nothing) Then
                MyBase.Tables.Add(New InventairePoissonsDataTable(ds.Tables("InventairePoissons")))
            End If
            If (Not (ds.Tables("donneesInventaire")) Is Nothing) Then
                MyBase.Tables.Add(New donneesInventaireDataTable(ds.Tables("donneesInventaire")))
            End If
            If (Not (ds.Tables("InventairePlantes")) Is Nothing) Then
                MyBase.Tables.Add(New InventairePlantesDataTable(ds.Tables("InventairePlantes")))
            End If
            If (Not (ds.Tables("lstEscargots")) Is Nothing) Then
                MyBase.Tables.Add(New lstEscargotsDataTable(ds.Tables("lstEscargots")))
            End If
            If (Not (ds.Tables("lstCrustaces")) Is Nothing) Then
                MyBase.Tables.Add(New lstCrustacesDataTable(ds.Tables("lstCrustaces")))
            End If
            If (Not (ds.Tables("InventaireEscargots")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireEscargotsDataTable(ds.Tables("InventaireEscargots")))
            End If
            If (Not (ds.Tables("InventaireCrustaces")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireCrustacesDataTable(ds.Tables("InventaireCrustaces")))
            End If
            If (Not (ds.Tables("Maladies")) Is Nothing) Then
                MyBase.Tables.Add(New MaladiesDataTable(ds.Tables("Maladies")))
            End If
            If (Not (ds.Tables("resultMaladies")) Is Nothing) Then
                MyBase.Tables.Add(New resultMaladiesDataTable(ds.Tables("resultMaladies")))
            End If
            If (Not (ds.Tables("ParametreEau")) Is Nothing) Then
                MyBase.Tables.Add(New ParametreEauDataTable(ds.Tables("ParametreEau")))
            End If
            If (Not (ds.Tables("lstCoraux")) Is Nothing) Then
                MyBase.Tables.Add(New lstCorauxDataTable(ds.Tables("lstCoraux")))
            End If
            If (Not (ds.Tables("News")) Is Nothing) Then
                MyBase.Tables.Add(New NewsDataTable(ds.Tables("News")))
            End If
            If (Not (ds.Tables("InventaireMateriel")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireMaterielDataTable(ds.Tables("InventaireMateriel")))
            End If
            If (Not (ds.Tables("InventaireProduits")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireProduitsDataTable(ds.Tables("InventaireProduits")))
            End If
            If (Not (ds.Tables("InventaireCoraux")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireCorauxDataTable(ds.Tables("InventaireCoraux")))
            End If
            If (Not (ds.Tables("lstInvertebres")) Is Nothing) Then
                MyBase.Tables.Add(New lstInvertebresDataTable(ds.Tables("lstInvertebres")))
            End If
            If (Not (ds.Tables("InventaireInvertebres")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireInvertebresDataTable(ds.Tables("InventaireInvertebres")))
            End If
            If (Not (ds.Tables("ParametreEauConduite")) Is Nothing) Then
                MyBase.Tables.Add(New ParametreEauConduiteDataTable(ds.Tables("ParametreEauConduite")))
            End If
            If (Not (ds.Tables("InventaireDecorations")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireDecorationsDataTable(ds.Tables("InventaireDecorations")))
            End If
            If (Not (ds.Tables("InventaireEntretien")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireEntretienDataTable(ds.Tables("InventaireEntretien")))
            End If
            If (Not (ds.Tables("InventaireAxolotls")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireAxolotlsDataTable(ds.Tables("InventaireAxolotls")))
            End If
            If (Not (ds.Tables("lstAxolotls")) Is Nothing) Then
                MyBase.Tables.Add(New lstAxolotlsDataTable(ds.Tables("lstAxolotls")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstPlantes() As lstPlantesDataTable
        Get
            Return Me.tablelstPlantes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstPoissons() As lstPoissonsDataTable
        Get
            Return Me.tablelstPoissons
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InventairePoissons() As InventairePoissonsDataTable
        Get
            Return Me.tableInventairePoissons
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property donneesInventaire() As donneesInventaireDataTable
        Get
            Return Me.tabledonneesInventaire
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InventairePlantes() As InventairePlantesDataTable
        Get
            Return Me.tableInventairePlantes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstEscargots() As lstEscargotsDataTable
        Get
            Return Me.tablelstEscargots
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstCrustaces() As lstCrustacesDataTable
        Get
            Return Me.tablelstCrustaces
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InventaireEscargots() As InventaireEscargotsDataTable
        Get
            Return Me.tableInventaireEscargots
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InventaireCrustaces() As InventaireCrustacesDataTable
        Get
            Return Me.tableInventaireCrustaces
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Maladies() As MaladiesDataTable
        Get
            Return Me.tableMaladies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property resultMaladies() As resultMaladiesDataTable
        Get
            Return Me.tableresultMaladies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ParametreEau() As ParametreEauDataTable
        Get
            Return Me.tableParametreEau
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstCoraux() As lstCorauxDataTable
        Get
            Return Me.tablelstCoraux
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property News() As NewsDataTable
        Get
            Return Me.tableNews
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InventaireMateriel() As InventaireMaterielDataTable
        Get
            Return Me.tableInventaireMateriel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InventaireProduits() As InventaireProduitsDataTable
        Get
            Return Me.tableInventaireProduits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InventaireCoraux() As InventaireCorauxDataTable
        Get
            Return Me.tableInventaireCoraux
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstInvertebres() As lstInvertebresDataTable
        Get
            Return Me.tablelstInvertebres
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InventaireInvertebres() As InventaireInvertebresDataTable
        Get
            Return Me.tableInventaireInvertebres
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ParametreEauConduite() As ParametreEauConduiteDataTable
        Get
            Return Me.tableParametreEauConduite
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InventaireDecorations() As InventaireDecorationsDataTable
        Get
            Return Me.tableInventaireDecorations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InventaireEntretien() As InventaireEntretienDataTable
        Get
            Return Me.tableInventaireEntretien
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InventaireAxolotls() As InventaireAxolotlsDataTable
        Get
            Return Me.tableInventaireAxolotls
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstAxolotls() As lstAxolotlsDataTable
        Get
            Return Me.tablelstAxolotls
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As bddTemp = CType(MyBase.Clone,bddTemp)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("lstPlantes")) Is Nothing) Then
                MyBase.Tables.Add(New lstPlantesDataTable(ds.Tables("lstPlantes")))
            End If
            If (Not (ds.Tables("lstPoissons")) Is Nothing) Then
                MyBase.Tables.Add(New lstPoissonsDataTable(ds.Tables("lstPoissons")))
            End If
            If (Not (ds.Tables("InventairePoissons")) Is Nothing) Then
                MyBase.Tables.Add(New InventairePoissonsDataTable(ds.Tables("InventairePoissons")))
            End If
            If (Not (ds.Tables("donneesInventaire")) Is Nothing) Then
                MyBase.Tables.Add(New donneesInventaireDataTable(ds.Tables("donneesInventaire")))
            End If
            If (Not (ds.Tables("InventairePlantes")) Is Nothing) Then
                MyBase.Tables.Add(New InventairePlantesDataTable(ds.Tables("InventairePlantes")))
            End If
            If (Not (ds.Tables("lstEscargots")) Is Nothing) Then
                MyBase.Tables.Add(New lstEscargotsDataTable(ds.Tables("lstEscargots")))
            End If
            If (Not (ds.Tables("lstCrustaces")) Is Nothing) Then
                MyBase.Tables.Add(New lstCrustacesDataTable(ds.Tables("lstCrustaces")))
            End If
            If (Not (ds.Tables("InventaireEscargots")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireEscargotsDataTable(ds.Tables("InventaireEscargots")))
            End If
            If (Not (ds.Tables("InventaireCrustaces")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireCrustacesDataTable(ds.Tables("InventaireCrustaces")))
            End If
            If (Not (ds.Tables("Maladies")) Is Nothing) Then
                MyBase.Tables.Add(New MaladiesDataTable(ds.Tables("Maladies")))
            End If
            If (Not (ds.Tables("resultMaladies")) Is Nothing) Then
                MyBase.Tables.Add(New resultMaladiesDataTable(ds.Tables("resultMaladies")))
            End If
            If (Not (ds.Tables("ParametreEau")) Is Nothing) Then
                MyBase.Tables.Add(New ParametreEauDataTable(ds.Tables("ParametreEau")))
            End If
            If (Not (ds.Tables("lstCoraux")) Is Nothing) Then
                MyBase.Tables.Add(New lstCorauxDataTable(ds.Tables("lstCoraux")))
            End If
            If (Not (ds.Tables("News")) Is Nothing) Then
                MyBase.Tables.Add(New NewsDataTable(ds.Tables("News")))
            End If
            If (Not (ds.Tables("InventaireMateriel")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireMaterielDataTable(ds.Tables("InventaireMateriel")))
            End If
            If (Not (ds.Tables("InventaireProduits")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireProduitsDataTable(ds.Tables("InventaireProduits")))
            End If
            If (Not (ds.Tables("InventaireCoraux")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireCorauxDataTable(ds.Tables("InventaireCoraux")))
            End If
            If (Not (ds.Tables("lstInvertebres")) Is Nothing) Then
                MyBase.Tables.Add(New lstInvertebresDataTable(ds.Tables("lstInvertebres")))
            End If
            If (Not (ds.Tables("InventaireInvertebres")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireInvertebresDataTable(ds.Tables("InventaireInvertebres")))
            End If
            If (Not (ds.Tables("ParametreEauConduite")) Is Nothing) Then
                MyBase.Tables.Add(New ParametreEauConduiteDataTable(ds.Tables("ParametreEauConduite")))
            End If
            If (Not (ds.Tables("InventaireDecorations")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireDecorationsDataTable(ds.Tables("InventaireDecorations")))
            End If
            If (Not (ds.Tables("InventaireEntretien")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireEntretienDataTable(ds.Tables("InventaireEntretien")))
            End If
            If (Not (ds.Tables("InventaireAxolotls")) Is Nothing) Then
                MyBase.Tables.Add(New InventaireAxolotlsDataTable(ds.Tables("InventaireAxolotls")))
            End If
            If (Not (ds.Tables("lstAxolotls")) Is Nothing) Then
                MyBase.Tables.Add(New lstAxolotlsDataTable(ds.Tables("lstAxolotls")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
