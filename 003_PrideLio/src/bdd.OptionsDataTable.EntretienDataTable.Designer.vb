Option Strict Off
Option Explicit On

Partial Public Class bdd
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OptionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of OptionsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OptionsRowDeleting As OptionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OptionsRowDeleted As OptionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddOptionsRow(ByVal row As OptionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddOptionsRow( _
                    ByVal afficherNoSemaine As String,  _
                    ByVal nbJoursAvantRappels As String,  _
                    ByVal couleurIncomplet As String,  _
                    ByVal couleurInvalide As String,  _
                    ByVal largeurTraits As String,  _
                    ByVal aquariumParDefaut As String,  _
                    ByVal MarquesPrechargees As String,  _
                    ByVal MagasinsPrechargees As String,  _
                    ByVal PoissonsPrecharges As String,  _
                    ByVal PlantesPrechargees As String,  _
                    ByVal versionBddUser As String,  _
                    ByVal EscargotsPrecharges As String,  _
                    ByVal CrustacesPrecharges As String,  _
                    ByVal demarrageAutoRappels As String,  _
                    ByVal langue As String,  _
                    ByVal CorauxPrecharges As String,  _
                    ByVal derniereNewsAffichee As String,  _
                    ByVal couleurTheme As String,  _
                    ByVal devise As String,  _
                    ByVal InvertebresPrecharges As String,  _
                    ByVal pro As String,  _
                    ByVal unitGH As String,  _
                    ByVal unitKH As String,  _
                    ByVal motDePasseActif As String,  _
                    ByVal motDePasse As String,  _
                    ByVal grouperListeAlevins As String,  _
                    ByVal grouperListeCoraux As String,  _
                    ByVal grouperListeCrustaces As String,  _
                    ByVal grouperListeEscargots As String,  _
                    ByVal grouperListeInvertebresMarins As String,  _
                    ByVal grouperListeMagasins As String,  _
                    ByVal grouperListeMarques As String,  _
                    ByVal grouperListeMateriels As String,  _
                    ByVal grouperListePlantes As String,  _
                    ByVal grouperListePoissons As String,  _
                    ByVal grouperListeProduits As String,  _
                    ByVal grouperListeReproductions As String,  _
                    ByVal proxyAdr As String,  _
                    ByVal proxyPort As Integer,  _
                    ByVal proxyUser As String,  _
                    ByVal proxypwd As String,  _
                    ByVal unitAutres As String,  _
                    ByVal grouperListeDecorations As String,  _
                    ByVal EnvoiDonnees As String,  _
                    ByVal grouperListeAxolotls As String,  _
                    ByVal AxolotlsPrecharges As String) As OptionsRow
            Dim rowOptionsRow As OptionsRow = CType(Me.NewRow,OptionsRow)
            Dim columnValuesArray() As Object = New Object() {afficherNoSemaine, nbJoursAvantRappels, couleurIncomplet, couleurInvalide, largeurTraits, aquariumParDefaut, MarquesPrechargees, MagasinsPrechargees, PoissonsPrecharges, PlantesPrechargees, versionBddUser, EscargotsPrecharges, CrustacesPrecharges, demarrageAutoRappels, langue, CorauxPrecharges, derniereNewsAffichee, couleurTheme, devise, InvertebresPrecharges, pro, unitGH, unitKH, motDePasseActif, motDePasse, grouperListeAlevins, grouperListeCoraux, grouperListeCrustaces, grouperListeEscargots, grouperListeInvertebresMarins, grouperListeMagasins, grouperListeMarques, grouperListeMateriels, grouperListePlantes, grouperListePoissons, grouperListeProduits, grouperListeReproductions, proxyAdr, proxyPort, proxyUser, proxypwd, unitAutres, grouperListeDecorations, EnvoiDonnees, grouperListeAxolotls, AxolotlsPrecharges}
            rowOptionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOptionsRow)
            Return rowOptionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OptionsDataTable = CType(MyBase.Clone,OptionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OptionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnafficherNoSemaine = MyBase.Columns("afficherNoSemaine")
            Me.columnnbJoursAvantRappels = MyBase.Columns("nbJoursAvantRappels")
            Me.columncouleurIncomplet = MyBase.Columns("couleurIncomplet")
            Me.columncouleurInvalide = MyBase.Columns("couleurInvalide")
            Me.columnlargeurTraits = MyBase.Columns("largeurTraits")
            Me.columnaquariumParDefaut = MyBase.Columns("aquariumParDefaut")
            Me.columnMarquesPrechargees = MyBase.Columns("MarquesPrechargees")
            Me.columnMagasinsPrechargees = MyBase.Columns("MagasinsPrechargees")
            Me.columnPoissonsPrecharges = MyBase.Columns("PoissonsPrecharges")
            Me.columnPlantesPrechargees = MyBase.Columns("PlantesPrechargees")
            Me.columnversionBddUser = MyBase.Columns("versionBddUser")
            Me.columnEscargotsPrecharges = MyBase.Columns("EscargotsPrecharges")
            Me.columnCrustacesPrecharges = MyBase.Columns("CrustacesPrecharges")
            Me.columndemarrageAutoRappels = MyBase.Columns("demarrageAutoRappels")
            Me.columnlangue = MyBase.Columns("langue")
            Me.columnCorauxPrecharges = MyBase.Columns("CorauxPrecharges")
            Me.columnderniereNewsAffichee = MyBase.Columns("derniereNewsAffichee")
            Me.columncouleurTheme = MyBase.Columns("couleurTheme")
            Me.columndevise = MyBase.Columns("devise")
            Me.columnInvertebresPrecharges = MyBase.Columns("InvertebresPrecharges")
            Me.columnpro = MyBase.Columns("pro")
            Me.columnunitGH = MyBase.Columns("unitGH")
            Me.columnunitKH = MyBase.Columns("unitKH")
            Me.columnmotDePasseActif = MyBase.Columns("motDePasseActif")
            Me.columnmotDePasse = MyBase.Columns("motDePasse")
            Me.columngrouperListeAlevins = MyBase.Columns("grouperListeAlevins")
            Me.columngrouperListeCoraux = MyBase.Columns("grouperListeCoraux")
            Me.columngrouperListeCrustaces = MyBase.Columns("grouperListeCrustaces")
            Me.columngrouperListeEscargots = MyBase.Columns("grouperListeEscargots")
            Me.columngrouperListeInvertebresMarins = MyBase.Columns("grouperListeInvertebresMarins")
            Me.columngrouperListeMagasins = MyBase.Columns("grouperListeMagasins")
            Me.columngrouperListeMarques = MyBase.Columns("grouperListeMarques")
            Me.columngrouperListeMateriels = MyBase.Columns("grouperListeMateriels")
            Me.columngrouperListePlantes = MyBase.Columns("grouperListePlantes")
            Me.columngrouperListePoissons = MyBase.Columns("grouperListePoissons")
            Me.columngrouperListeProduits = MyBase.Columns("grouperListeProduits")
            Me.columngrouperListeReproductions = MyBase.Columns("grouperListeReproductions")
            Me.columnproxyAdr = MyBase.Columns("proxyAdr")
            Me.columnproxyPort = MyBase.Columns("proxyPort")
            Me.columnproxyUser = MyBase.Columns("proxyUser")
            Me.columnproxypwd = MyBase.Columns("proxyPwd")
            Me.columnunitAutres = MyBase.Columns("unitAutres")
            Me.columngrouperListeDecorations = MyBase.Columns("grouperListeDecorations")
            Me.columnEnvoiDonnees = MyBase.Columns("envoiDonnees")
            Me.columngrouperListeAxolotls = MyBase.Columns("grouperListeAxolotls")
            Me.columnAxolotlsPrecharges = MyBase.Columns("AxolotlsPrecharges")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnafficherNoSemaine = New Global.System.Data.DataColumn("afficherNoSemaine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnafficherNoSemaine)
            Me.columnnbJoursAvantRappels = New Global.System.Data.DataColumn("nbJoursAvantRappels", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbJoursAvantRappels)
            Me.columncouleurIncomplet = New Global.System.Data.DataColumn("couleurIncomplet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncouleurIncomplet)
            Me.columncouleurInvalide = New Global.System.Data.DataColumn("couleurInvalide", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncouleurInvalide)
            Me.columnlargeurTraits = New Global.System.Data.DataColumn("largeurTraits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlargeurTraits)
            Me.columnaquariumParDefaut = New Global.System.Data.DataColumn("aquariumParDefaut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaquariumParDefaut)
            Me.columnMarquesPrechargees = New Global.System.Data.DataColumn("MarquesPrechargees", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarquesPrechargees)
            Me.columnMagasinsPrechargees = New Global.System.Data.DataColumn("MagasinsPrechargees", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagasinsPrechargees)
            Me.columnPoissonsPrecharges = New Global.System.Data.DataColumn("PoissonsPrecharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoissonsPrecharges)
            Me.columnPlantesPrechargees = New Global.System.Data.DataColumn("PlantesPrechargees", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantesPrechargees)
            Me.columnversionBddUser = New Global.System.Data.DataColumn("versionBddUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnversionBddUser)
            Me.columnEscargotsPrecharges = New Global.System.Data.DataColumn("EscargotsPrecharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEscargotsPrecharges)
            Me.columnCrustacesPrecharges = New Global.System.Data.DataColumn("CrustacesPrecharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrustacesPrecharges)
            Me.columndemarrageAutoRappels = New Global.System.Data.DataColumn("demarrageAutoRappels", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndemarrageAutoRappels)
            Me.columnlangue = New Global.System.Data.DataColumn("langue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlangue)
            Me.columnCorauxPrecharges = New Global.System.Data.DataColumn("CorauxPrecharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorauxPrecharges)
            Me.columnderniereNewsAffichee = New Global.System.Data.DataColumn("derniereNewsAffichee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnderniereNewsAffichee)
            Me.columncouleurTheme = New Global.System.Data.DataColumn("couleurTheme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncouleurTheme)
            Me.columndevise = New Global.System.Data.DataColumn("devise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndevise)
            Me.columnInvertebresPrecharges = New Global.System.Data.DataColumn("InvertebresPrecharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvertebresPrecharges)
            Me.columnpro = New Global.System.Data.DataColumn("pro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpro)
            Me.columnunitGH = New Global.System.Data.DataColumn("unitGH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunitGH)
            Me.columnunitKH = New Global.System.Data.DataColumn("unitKH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunitKH)
            Me.columnmotDePasseActif = New Global.System.Data.DataColumn("motDePasseActif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotDePasseActif)
            Me.columnmotDePasse = New Global.System.Data.DataColumn("motDePasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotDePasse)
            Me.columngrouperListeAlevins = New Global.System.Data.DataColumn("grouperListeAlevins", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListeAlevins)
            Me.columngrouperListeCoraux = New Global.System.Data.DataColumn("grouperListeCoraux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListeCoraux)
            Me.columngrouperListeCrustaces = New Global.System.Data.DataColumn("grouperListeCrustaces", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListeCrustaces)
            Me.columngrouperListeEscargots = New Global.System.Data.DataColumn("grouperListeEscargots", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListeEscargots)
            Me.columngrouperListeInvertebresMarins = New Global.System.Data.DataColumn("grouperListeInvertebresMarins", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListeInvertebresMarins)
            Me.columngrouperListeMagasins = New Global.System.Data.DataColumn("grouperListeMagasins", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListeMagasins)
            Me.columngrouperListeMarques = New Global.System.Data.DataColumn("grouperListeMarques", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListeMarques)
            Me.columngrouperListeMateriels = New Global.System.Data.DataColumn("grouperListeMateriels", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListeMateriels)
            Me.columngrouperListePlantes = New Global.System.Data.DataColumn("grouperListePlantes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListePlantes)
            Me.columngrouperListePoissons = New Global.System.Data.DataColumn("grouperListePoissons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListePoissons)
            Me.columngrouperListeProduits = New Global.System.Data.DataColumn("grouperListeProduits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListeProduits)
            Me.columngrouperListeReproductions = New Global.System.Data.DataColumn("grouperListeReproductions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListeReproductions)
            Me.columnproxyAdr = New Global.System.Data.DataColumn("proxyAdr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproxyAdr)
            Me.columnproxyPort = New Global.System.Data.DataColumn("proxyPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproxyPort)
            Me.columnproxyUser = New Global.System.Data.DataColumn("proxyUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproxyUser)
            Me.columnproxypwd = New Global.System.Data.DataColumn("proxyPwd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnproxypwd.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "proxypwd")
            Me.columnproxypwd.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "proxypwdColumn")
            Me.columnproxypwd.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnproxypwd")
            Me.columnproxypwd.ExtendedProperties.Add("Generator_UserColumnName", "proxyPwd")
            MyBase.Columns.Add(Me.columnproxypwd)
            Me.columnunitAutres = New Global.System.Data.DataColumn("unitAutres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunitAutres)
            Me.columngrouperListeDecorations = New Global.System.Data.DataColumn("grouperListeDecorations", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListeDecorations)
            Me.columnEnvoiDonnees = New Global.System.Data.DataColumn("envoiDonnees", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnEnvoiDonnees.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "EnvoiDonnees")
            Me.columnEnvoiDonnees.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "EnvoiDonneesColumn")
            Me.columnEnvoiDonnees.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnEnvoiDonnees")
            Me.columnEnvoiDonnees.ExtendedProperties.Add("Generator_UserColumnName", "envoiDonnees")
            MyBase.Columns.Add(Me.columnEnvoiDonnees)
            Me.columngrouperListeAxolotls = New Global.System.Data.DataColumn("grouperListeAxolotls", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouperListeAxolotls)
            Me.columnAxolotlsPrecharges = New Global.System.Data.DataColumn("AxolotlsPrecharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAxolotlsPrecharges)
            Me.columnCrustacesPrecharges.Caption = "EscargotsPrecharges"
            Me.columnpro.Caption = "DataColumn1"
            Me.columnunitGH.Caption = "DataColumn1"
            Me.columnAxolotlsPrecharges.Caption = "PoissonsPrecharges"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewOptionsRow() As OptionsRow
            Return CType(Me.NewRow,OptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OptionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OptionsRowChangedEvent) Is Nothing) Then
                RaiseEvent OptionsRowChanged(Me, New OptionsRowChangeEvent(CType(e.Row,OptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OptionsRowChangingEvent) Is Nothing) Then
                RaiseEvent OptionsRowChanging(Me, New OptionsRowChangeEvent(CType(e.Row,OptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OptionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent OptionsRowDeleted(Me, New OptionsRowChangeEvent(CType(e.Row,OptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OptionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent OptionsRowDeleting(Me, New OptionsRowChangeEvent(CType(e.Row,OptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveOptionsRow(ByVal row As OptionsRow)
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
            attribute2.FixedValue = "OptionsDataTable"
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
    Partial Public Class EntretienDataTable
        Inherits Global.System.Data.TypedTableBase(Of EntretienRow)
        
        Private columnnumIdEntretien As Global.System.Data.DataColumn
        
        Private columntypeAquaMat As Global.System.Data.DataColumn
        
        Private columnnumIdAqua As Global.System.Data.DataColumn
        
        Private columnnumIdMat As Global.System.Data.DataColumn
        
        Private columnnumIdProduit As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
        
        Private columnperiodicite As Global.System.Data.DataColumn
        
        Private columnnbJours As Global.System.Data.DataColumn
        
        Private columncommentaire As Global.System.Data.DataColumn
        
        Private columnstatut As Global.System.Data.DataColumn
        
        Private columnnumIdVoie As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Entretien"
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
        Public ReadOnly Property numIdEntretienColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumIdEntretien
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property typeAquaMatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntypeAquaMat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property numIdAquaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumIdAqua
            End Get
        End Property
        
    End Class
    
End Class
