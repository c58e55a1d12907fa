Partial Public Class bdd
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OptionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property motDePasseActif() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.motDePasseActifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'motDePasseActif' dans la table 'Options' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.motDePasseActifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property motDePasse() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.motDePasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'motDePasse' dans la table 'Options' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.motDePasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListeAlevins() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListeAlevinsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListeAlevins' dans la table 'Options' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListeAlevinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListeCoraux() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListeCorauxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListeCoraux' dans la table 'Options' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListeCorauxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListeCrustaces() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListeCrustacesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListeCrustaces' dans la table 'Options' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListeCrustacesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListeEscargots() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListeEscargotsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListeEscargots' dans la table 'Options' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListeEscargotsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListeInvertebresMarins() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListeInvertebresMarinsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListeInvertebresMarins' dans la table 'Option"& _ 
                            "s' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListeInvertebresMarinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListeMagasins() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListeMagasinsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListeMagasins' dans la table 'Options' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListeMagasinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListeMarques() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListeMarquesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListeMarques' dans la table 'Options' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListeMarquesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListeMateriels() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListeMaterielsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListeMateriels' dans la table 'Options' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListeMaterielsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListePlantes() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListePlantesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListePlantes' dans la table 'Options' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListePlantesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListePoissons() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListePoissonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListePoissons' dans la table 'Options' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListePoissonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListeProduits() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListeProduitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListeProduits' dans la table 'Options' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListeProduitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListeReproductions() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListeReproductionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListeReproductions' dans la table 'Options' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListeReproductionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property proxyAdr() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.proxyAdrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'proxyAdr' dans la table 'Options' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.proxyAdrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property proxyPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOptions.proxyPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'proxyPort' dans la table 'Options' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.proxyPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property proxyUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.proxyUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'proxyUser' dans la table 'Options' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.proxyUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property proxypwd() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.proxypwdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'proxyPwd' dans la table 'Options' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.proxypwdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unitAutres() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.unitAutresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'unitAutres' dans la table 'Options' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.unitAutresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListeDecorations() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListeDecorationsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListeDecorations' dans la table 'Options' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListeDecorationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnvoiDonnees() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.EnvoiDonneesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'envoiDonnees' dans la table 'Options' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.EnvoiDonneesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grouperListeAxolotls() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.grouperListeAxolotlsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'grouperListeAxolotls' dans la table 'Options' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.grouperListeAxolotlsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AxolotlsPrecharges() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.AxolotlsPrechargesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'AxolotlsPrecharges' dans la table 'Options' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.AxolotlsPrechargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsafficherNoSemaineNull() As Boolean
            Return Me.IsNull(Me.tableOptions.afficherNoSemaineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetafficherNoSemaineNull()
            Me(Me.tableOptions.afficherNoSemaineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnbJoursAvantRappelsNull() As Boolean
            Return Me.IsNull(Me.tableOptions.nbJoursAvantRappelsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnbJoursAvantRappelsNull()
            Me(Me.tableOptions.nbJoursAvantRappelsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscouleurIncompletNull() As Boolean
            Return Me.IsNull(Me.tableOptions.couleurIncompletColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcouleurIncompletNull()
            Me(Me.tableOptions.couleurIncompletColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscouleurInvalideNull() As Boolean
            Return Me.IsNull(Me.tableOptions.couleurInvalideColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcouleurInvalideNull()
            Me(Me.tableOptions.couleurInvalideColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslargeurTraitsNull() As Boolean
            Return Me.IsNull(Me.tableOptions.largeurTraitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlargeurTraitsNull()
            Me(Me.tableOptions.largeurTraitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsaquariumParDefautNull() As Boolean
            Return Me.IsNull(Me.tableOptions.aquariumParDefautColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetaquariumParDefautNull()
            Me(Me.tableOptions.aquariumParDefautColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarquesPrechargeesNull() As Boolean
            Return Me.IsNull(Me.tableOptions.MarquesPrechargeesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarquesPrechargeesNull()
            Me(Me.tableOptions.MarquesPrechargeesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMagasinsPrechargeesNull() As Boolean
            Return Me.IsNull(Me.tableOptions.MagasinsPrechargeesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMagasinsPrechargeesNull()
            Me(Me.tableOptions.MagasinsPrechargeesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPoissonsPrechargesNull() As Boolean
            Return Me.IsNull(Me.tableOptions.PoissonsPrechargesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPoissonsPrechargesNull()
            Me(Me.tableOptions.PoissonsPrechargesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPlantesPrechargeesNull() As Boolean
            Return Me.IsNull(Me.tableOptions.PlantesPrechargeesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPlantesPrechargeesNull()
            Me(Me.tableOptions.PlantesPrechargeesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsversionBddUserNull() As Boolean
            Return Me.IsNull(Me.tableOptions.versionBddUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetversionBddUserNull()
            Me(Me.tableOptions.versionBddUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEscargotsPrechargesNull() As Boolean
            Return Me.IsNull(Me.tableOptions.EscargotsPrechargesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEscargotsPrechargesNull()
            Me(Me.tableOptions.EscargotsPrechargesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCrustacesPrechargesNull() As Boolean
            Return Me.IsNull(Me.tableOptions.CrustacesPrechargesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCrustacesPrechargesNull()
            Me(Me.tableOptions.CrustacesPrechargesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdemarrageAutoRappelsNull() As Boolean
            Return Me.IsNull(Me.tableOptions.demarrageAutoRappelsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdemarrageAutoRappelsNull()
            Me(Me.tableOptions.demarrageAutoRappelsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslangueNull() As Boolean
            Return Me.IsNull(Me.tableOptions.langueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlangueNull()
            Me(Me.tableOptions.langueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCorauxPrechargesNull() As Boolean
            Return Me.IsNull(Me.tableOptions.CorauxPrechargesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCorauxPrechargesNull()
            Me(Me.tableOptions.CorauxPrechargesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsderniereNewsAfficheeNull() As Boolean
            Return Me.IsNull(Me.tableOptions.derniereNewsAfficheeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetderniereNewsAfficheeNull()
            Me(Me.tableOptions.derniereNewsAfficheeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscouleurThemeNull() As Boolean
            Return Me.IsNull(Me.tableOptions.couleurThemeColumn)
        End Function
        
    End Class
    
End Class
