Partial Public Class bdd
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Aquarium")) Is Nothing) Then
                Me.Tables.Add(New AquariumDataTable(ds.Tables("Aquarium")))
            End If
            If (Not (ds.Tables("Magasin")) Is Nothing) Then
                Me.Tables.Add(New MagasinDataTable(ds.Tables("Magasin")))
            End If
            If (Not (ds.Tables("Poisson")) Is Nothing) Then
                Me.Tables.Add(New PoissonDataTable(ds.Tables("Poisson")))
            End If
            If (Not (ds.Tables("Plante")) Is Nothing) Then
                Me.Tables.Add(New PlanteDataTable(ds.Tables("Plante")))
            End If
            If (Not (ds.Tables("Marque")) Is Nothing) Then
                Me.Tables.Add(New MarqueDataTable(ds.Tables("Marque")))
            End If
            If (Not (ds.Tables("Materiel")) Is Nothing) Then
                Me.Tables.Add(New MaterielDataTable(ds.Tables("Materiel")))
            End If
            If (Not (ds.Tables("Rappels")) Is Nothing) Then
                Me.Tables.Add(New RappelsDataTable(ds.Tables("Rappels")))
            End If
            If (Not (ds.Tables("Options")) Is Nothing) Then
                Me.Tables.Add(New OptionsDataTable(ds.Tables("Options")))
            End If
            If (Not (ds.Tables("Entretien")) Is Nothing) Then
                Me.Tables.Add(New EntretienDataTable(ds.Tables("Entretien")))
            End If
            If (Not (ds.Tables("Escargot")) Is Nothing) Then
                Me.Tables.Add(New EscargotDataTable(ds.Tables("Escargot")))
            End If
            If (Not (ds.Tables("Crustace")) Is Nothing) Then
                Me.Tables.Add(New CrustaceDataTable(ds.Tables("Crustace")))
            End If
            If (Not (ds.Tables("ParametreEau")) Is Nothing) Then
                Me.Tables.Add(New ParametreEauDataTable(ds.Tables("ParametreEau")))
            End If
            If (Not (ds.Tables("Produit")) Is Nothing) Then
                Me.Tables.Add(New ProduitDataTable(ds.Tables("Produit")))
            End If
            If (Not (ds.Tables("Reproduction")) Is Nothing) Then
                Me.Tables.Add(New ReproductionDataTable(ds.Tables("Reproduction")))
            End If
            If (Not (ds.Tables("Alevin")) Is Nothing) Then
                Me.Tables.Add(New AlevinDataTable(ds.Tables("Alevin")))
            End If
            If (Not (ds.Tables("BlocNotes")) Is Nothing) Then
                Me.Tables.Add(New blocNotesDataTable(ds.Tables("BlocNotes")))
            End If
            If (Not (ds.Tables("Coraux")) Is Nothing) Then
                Me.Tables.Add(New CorauxDataTable(ds.Tables("Coraux")))
            End If
            If (Not (ds.Tables("Invertebre")) Is Nothing) Then
                Me.Tables.Add(New InvertebreDataTable(ds.Tables("Invertebre")))
            End If
            If (Not (ds.Tables("Client")) Is Nothing) Then
                Me.Tables.Add(New ClientDataTable(ds.Tables("Client")))
            End If
            If (Not (ds.Tables("AttributionClient")) Is Nothing) Then
                Me.Tables.Add(New AttributionClientDataTable(ds.Tables("AttributionClient")))
            End If
            If (Not (ds.Tables("ParametreEauSeuils")) Is Nothing) Then
                Me.Tables.Add(New ParametreEauSeuilsDataTable(ds.Tables("ParametreEauSeuils")))
            End If
            If (Not (ds.Tables("tabPagesOrder")) Is Nothing) Then
                Me.Tables.Add(New tabPagesOrderDataTable(ds.Tables("tabPagesOrder")))
            End If
            If (Not (ds.Tables("DiaporamaAqua")) Is Nothing) Then
                Me.Tables.Add(New DiaporamaAquaDataTable(ds.Tables("DiaporamaAqua")))
            End If
            If (Not (ds.Tables("PompeVoie")) Is Nothing) Then
                Me.Tables.Add(New PompeVoieDataTable(ds.Tables("PompeVoie")))
            End If
            If (Not (ds.Tables("ParametreEauConduite")) Is Nothing) Then
                Me.Tables.Add(New ParametreEauConduiteDataTable(ds.Tables("ParametreEauConduite")))
            End If
            If (Not (ds.Tables("Decoration")) Is Nothing) Then
                Me.Tables.Add(New DecorationDataTable(ds.Tables("Decoration")))
            End If
            If (Not (ds.Tables("Nourriture")) Is Nothing) Then
                Me.Tables.Add(New NourritureDataTable(ds.Tables("Nourriture")))
            End If
            If (Not (ds.Tables("Axolotl")) Is Nothing) Then
                Me.Tables.Add(New AxolotlDataTable(ds.Tables("Axolotl")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAquarium = CType(Me.Tables("Aquarium"),AquariumDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAquarium) Is Nothing) Then
                Me.tableAquarium.InitVars
            End If
        End If
        Me.tableMagasin = CType(Me.Tables("Magasin"),MagasinDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMagasin) Is Nothing) Then
                Me.tableMagasin.InitVars
            End If
        End If
        Me.tablePoisson = CType(Me.Tables("Poisson"),PoissonDataTable)
        If (initTable = True) Then
            If (Not (Me.tablePoisson) Is Nothing) Then
                Me.tablePoisson.InitVars
            End If
        End If
        Me.tablePlante = CType(Me.Tables("Plante"),PlanteDataTable)
        If (initTable = True) Then
            If (Not (Me.tablePlante) Is Nothing) Then
                Me.tablePlante.InitVars
            End If
        End If
        Me.tableMarque = CType(Me.Tables("Marque"),MarqueDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMarque) Is Nothing) Then
                Me.tableMarque.InitVars
            End If
        End If
        Me.tableMateriel = CType(Me.Tables("Materiel"),MaterielDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMateriel) Is Nothing) Then
                Me.tableMateriel.InitVars
            End If
        End If
        Me.tableRappels = CType(Me.Tables("Rappels"),RappelsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableRappels) Is Nothing) Then
                Me.tableRappels.InitVars
            End If
        End If
        Me.tableOptions = CType(Me.Tables("Options"),OptionsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableOptions) Is Nothing) Then
                Me.tableOptions.InitVars
            End If
        End If
        Me.tableEntretien = CType(Me.Tables("Entretien"),EntretienDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEntretien) Is Nothing) Then
                Me.tableEntretien.InitVars
            End If
        End If
        Me.tableEscargot = CType(Me.Tables("Escargot"),EscargotDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEscargot) Is Nothing) Then
                Me.tableEscargot.InitVars
            End If
        End If
        Me.tableCrustace = CType(Me.Tables("Crustace"),CrustaceDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCrustace) Is Nothing) Then
                Me.tableCrustace.InitVars
            End If
        End If
        Me.tableParametreEau = CType(Me.Tables("ParametreEau"),ParametreEauDataTable)
        If (initTable = True) Then
            If (Not (Me.tableParametreEau) Is Nothing) Then
                Me.tableParametreEau.InitVars
            End If
        End If
        Me.tableProduit = CType(Me.Tables("Produit"),ProduitDataTable)
        If (initTable = True) Then
            If (Not (Me.tableProduit) Is Nothing) Then
                Me.tableProduit.InitVars
            End If
        End If
        Me.tableReproduction = CType(Me.Tables("Reproduction"),ReproductionDataTable)
        If (initTable = True) Then
            If (Not (Me.tableReproduction) Is Nothing) Then
                Me.tableReproduction.InitVars
            End If
        End If
        Me.tableAlevin = CType(Me.Tables("Alevin"),AlevinDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAlevin) Is Nothing) Then
                Me.tableAlevin.InitVars
            End If
        End If
        Me.tableblocNotes = CType(Me.Tables("BlocNotes"),blocNotesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableblocNotes) Is Nothing) Then
                Me.tableblocNotes.InitVars
            End If
        End If
        Me.tableCoraux = CType(Me.Tables("Coraux"),CorauxDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCoraux) Is Nothing) Then
                Me.tableCoraux.InitVars
            End If
        End If
        Me.tableInvertebre = CType(Me.Tables("Invertebre"),InvertebreDataTable)
        If (initTable = True) Then
            If (Not (Me.tableInvertebre) Is Nothing) Then
                Me.tableInvertebre.InitVars
            End If
        End If
        Me.tableClient = CType(Me.Tables("Client"),ClientDataTable)
        If (initTable = True) Then
            If (Not (Me.tableClient) Is Nothing) Then
                Me.tableClient.InitVars
            End If
        End If
        Me.tableAttributionClient = CType(Me.Tables("AttributionClient"),AttributionClientDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAttributionClient) Is Nothing) Then
                Me.tableAttributionClient.InitVars
            End If
        End If
        Me.tableParametreEauSeuils = CType(Me.Tables("ParametreEauSeuils"),ParametreEauSeuilsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableParametreEauSeuils) Is Nothing) Then
                Me.tableParametreEauSeuils.InitVars
            End If
        End If
        Me.tabletabPagesOrder = CType(Me.Tables("tabPagesOrder"),tabPagesOrderDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletabPagesOrder) Is Nothing) Then
                Me.tabletabPagesOrder.InitVars
            End If
        End If
        Me.tableDiaporamaAqua = CType(Me.Tables("DiaporamaAqua"),DiaporamaAquaDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDiaporamaAqua) Is Nothing) Then
                Me.tableDiaporamaAqua.InitVars
            End If
        End If
        Me.tablePompeVoie = CType(Me.Tables("PompeVoie"),PompeVoieDataTable)
        If (initTable = True) Then
            If (Not (Me.tablePompeVoie) Is Nothing) Then
                Me.tablePompeVoie.InitVars
            End If
        End If
        Me.tableParametreEauConduite = CType(Me.Tables("ParametreEauConduite"),ParametreEauConduiteDataTable)
        If (initTable = True) Then
            If (Not (Me.tableParametreEauConduite) Is Nothing) Then
                Me.tableParametreEauConduite.InitVars
            End If
        End If
        Me.tableDecoration = CType(Me.Tables("Decoration"),DecorationDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDecoration) Is Nothing) Then
                Me.tableDecoration.InitVars
            End If
        End If
        Me.tableNourriture = CType(Me.Tables("Nourriture"),NourritureDataTable)
        If (initTable = True) Then
            If (Not (Me.tableNourriture) Is Nothing) Then
                Me.tableNourriture.InitVars
            End If
        End If
        Me.tableAxolotl = CType(Me.Tables("Axolotl"),AxolotlDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAxolotl) Is Nothing) Then
                Me.tableAxolotl.InitVars
            End If
        End If
        Me.relationMarque_Materiel = Me.Relations("Marque_Materiel")
        Me.relationMarque_Aquarium = Me.Relations("Marque_Aquarium")
        Me.relationMagasin_Aquarium = Me.Relations("Magasin_Aquarium")
        Me.relationMagasin_Materiel = Me.Relations("Magasin_Materiel")
        Me.relationMagasin_Poisson = Me.Relations("Magasin_Poisson")
        Me.relationMagasin_Plante = Me.Relations("Magasin_Plante")
        Me.relationAquarium_Poisson = Me.Relations("Aquarium_Poisson")
        Me.relationAquarium_Plante = Me.Relations("Aquarium_Plante")
        Me.relationAquarium_Materiel = Me.Relations("Aquarium_Materiel")
        Me.relationAquarium_Entretien = Me.Relations("Aquarium_Entretien")
        Me.relationMateriel_Entretien = Me.Relations("Materiel_Entretien")
        Me.relationAquarium_Coraux = Me.Relations("Aquarium_Coraux")
        Me.relationAquarium_Axolotl = Me.Relations("Aquarium_Axolotl")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "bdd"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/bdd.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAquarium = New AquariumDataTable()
        Me.Tables.Add(Me.tableAquarium)
        Me.tableMagasin = New MagasinDataTable()
        Me.Tables.Add(Me.tableMagasin)
        Me.tablePoisson = New PoissonDataTable()
        Me.Tables.Add(Me.tablePoisson)
        Me.tablePlante = New PlanteDataTable()
        Me.Tables.Add(Me.tablePlante)
        Me.tableMarque = New MarqueDataTable()
        Me.Tables.Add(Me.tableMarque)
        Me.tableMateriel = New MaterielDataTable()
        Me.Tables.Add(Me.tableMateriel)
        Me.tableRappels = New RappelsDataTable()
        Me.Tables.Add(Me.tableRappels)
        Me.tableOptions = New OptionsDataTable()
        Me.Tables.Add(Me.tableOptions)
        Me.tableEntretien = New EntretienDataTable()
        Me.Tables.Add(Me.tableEntretien)
        Me.tableEscargot = New EscargotDataTable()
        Me.Tables.Add(Me.tableEscargot)
        Me.tableCrustace = New CrustaceDataTable()
        Me.Tables.Add(Me.tableCrustace)
        Me.tableParametreEau = New ParametreEauDataTable()
        Me.Tables.Add(Me.tableParametreEau)
        Me.tableProduit = New ProduitDataTable()
        Me.Tables.Add(Me.tableProduit)
        Me.tableReproduction = New ReproductionDataTable()
        Me.Tables.Add(Me.tableReproduction)
        Me.tableAlevin = New AlevinDataTable()
        Me.Tables.Add(Me.tableAlevin)
        Me.tableblocNotes = New blocNotesDataTable()
        Me.Tables.Add(Me.tableblocNotes)
        Me.tableCoraux = New CorauxDataTable()
        Me.Tables.Add(Me.tableCoraux)
        Me.tableInvertebre = New InvertebreDataTable()
        Me.Tables.Add(Me.tableInvertebre)
        Me.tableClient = New ClientDataTable()
        Me.Tables.Add(Me.tableClient)
        Me.tableAttributionClient = New AttributionClientDataTable()
        Me.Tables.Add(Me.tableAttributionClient)
        Me.tableParametreEauSeuils = New ParametreEauSeuilsDataTable()
        Me.Tables.Add(Me.tableParametreEauSeuils)
        Me.tabletabPagesOrder = New tabPagesOrderDataTable()
        Me.Tables.Add(Me.tabletabPagesOrder)
        Me.tableDiaporamaAqua = New DiaporamaAquaDataTable()
        Me.Tables.Add(Me.tableDiaporamaAqua)
        Me.tablePompeVoie = New PompeVoieDataTable()
        Me.Tables.Add(Me.tablePompeVoie)
        Me.tableParametreEauConduite = New ParametreEauConduiteDataTable()
        Me.Tables.Add(Me.tableParametreEauConduite)
        Me.tableDecoration = New DecorationDataTable()
        Me.Tables.Add(Me.tableDecoration)
        Me.tableNourriture = New NourritureDataTable()
        Me.Tables.Add(Me.tableNourriture)
        Me.tableAxolotl = New AxolotlDataTable()
        Me.Tables.Add(Me.tableAxolotl)
        Me.relationMarque_Materiel = New Global.System.Data.DataRelation("Marque_Materiel", New Global.System.Data.DataColumn() {Me.tableMarque.numIdMarqueColumn}, New Global.System.Data.DataColumn() {Me.tableMateriel.numIdMarqueColumn}, false)
        Me.Relations.Add(Me.relationMarque_Materiel)
        Me.relationMarque_Aquarium = New Global.System.Data.DataRelation("Marque_Aquarium", New Global.System.Data.DataColumn() {Me.tableMarque.numIdMarqueColumn}, New Global.System.Data.DataColumn() {Me.tableAquarium.numIdMarqueColumn}, false)
        Me.Relations.Add(Me.relationMarque_Aquarium)
        Me.relationMagasin_Aquarium = New Global.System.Data.DataRelation("Magasin_Aquarium", New Global.System.Data.DataColumn() {Me.tableMagasin.numIdMagColumn}, New Global.System.Data.DataColumn() {Me.tableAquarium.numIdMagColumn}, false)
        Me.Relations.Add(Me.relationMagasin_Aquarium)
        Me.relationMagasin_Materiel = New Global.System.Data.DataRelation("Magasin_Materiel", New Global.System.Data.DataColumn() {Me.tableMagasin.numIdMagColumn}, New Global.System.Data.DataColumn() {Me.tableMateriel.numIdMagColumn}, false)
        Me.Relations.Add(Me.relationMagasin_Materiel)
        Me.relationMagasin_Poisson = New Global.System.Data.DataRelation("Magasin_Poisson", New Global.System.Data.DataColumn() {Me.tableMagasin.numIdMagColumn}, New Global.System.Data.DataColumn() {Me.tablePoisson.numIdMagColumn}, false)
        Me.Relations.Add(Me.relationMagasin_Poisson)
        Me.relationMagasin_Plante = New Global.System.Data.DataRelation("Magasin_Plante", New Global.System.Data.DataColumn() {Me.tableMagasin.numIdMagColumn}, New Global.System.Data.DataColumn() {Me.tablePlante.numIdMagColumn}, false)
        Me.Relations.Add(Me.relationMagasin_Plante)
        Me.relationAquarium_Poisson = New Global.System.Data.DataRelation("Aquarium_Poisson", New Global.System.Data.DataColumn() {Me.tableAquarium.numIdAquaColumn}, New Global.System.Data.DataColumn() {Me.tablePoisson.numIdAquaColumn}, false)
        Me.Relations.Add(Me.relationAquarium_Poisson)
        Me.relationAquarium_Plante = New Global.System.Data.DataRelation("Aquarium_Plante", New Global.System.Data.DataColumn() {Me.tableAquarium.numIdAquaColumn}, New Global.System.Data.DataColumn() {Me.tablePlante.numIdAquaColumn}, false)
        Me.Relations.Add(Me.relationAquarium_Plante)
        Me.relationAquarium_Materiel = New Global.System.Data.DataRelation("Aquarium_Materiel", New Global.System.Data.DataColumn() {Me.tableAquarium.numIdAquaColumn}, New Global.System.Data.DataColumn() {Me.tableMateriel.numIdAquaColumn}, false)
        Me.Relations.Add(Me.relationAquarium_Materiel)
        Me.relationAquarium_Entretien = New Global.System.Data.DataRelation("Aquarium_Entretien", New Global.System.Data.DataColumn() {Me.tableAquarium.numIdAquaColumn}, New Global.System.Data.DataColumn() {Me.tableEntretien.numIdAquaColumn}, false)
        Me.Relations.Add(Me.relationAquarium_Entretien)
        Me.relationMateriel_Entretien = New Global.System.Data.DataRelation("Materiel_Entretien", New Global.System.Data.DataColumn() {Me.tableMateriel.numIdMatColumn}, New Global.System.Data.DataColumn() {Me.tableEntretien.numIdMatColumn}, false)
        Me.Relations.Add(Me.relationMateriel_Entretien)
        Me.relationAquarium_Coraux = New Global.System.Data.DataRelation("Aquarium_Coraux", New Global.System.Data.DataColumn() {Me.tableAquarium.numIdAquaColumn}, New Global.System.Data.DataColumn() {Me.tableCoraux.numIdAquaColumn}, false)
        Me.Relations.Add(Me.relationAquarium_Coraux)
        Me.relationAquarium_Axolotl = New Global.System.Data.DataRelation("Aquarium_Axolotl", New Global.System.Data.DataColumn() {Me.tableAquarium.numIdAquaColumn}, New Global.System.Data.DataColumn() {Me.tableAxolotl.numIdAquaColumn}, false)
        Me.Relations.Add(Me.relationAquarium_Axolotl)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAquarium() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMagasin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePoisson() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePlante() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMarque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMateriel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRappels() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOptions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeEntretien() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeEscargot() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCrustace() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeParametreEau() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProduit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeReproduction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAlevin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeblocNotes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCoraux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInvertebre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeClient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAttributionClient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeParametreEauSeuils() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetabPagesOrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDiaporamaAqua() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePompeVoie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeParametreEauConduite() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDecoration() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeNourriture() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAxolotl() As Boolean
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
        Dim ds As bdd = New bdd()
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
End Class
