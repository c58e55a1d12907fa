Partial Public Class bdd
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParametreEauSeuilsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.FeMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'FeMin' dans la table 'ParametreEauSeuils' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.FeMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.FeMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'FeMax' dans la table 'ParametreEauSeuils' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.FeMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.FeStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'FeStatut' dans la table 'ParametreEauSeuils' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.FeStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PO4Min() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.PO4MinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PO4Min' dans la table 'ParametreEauSeuils' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.PO4MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PO4Max() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.PO4MaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PO4Max' dans la table 'ParametreEauSeuils' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.PO4MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PO4Statut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.PO4StatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PO4Statut' dans la table 'ParametreEauSeuils' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.PO4StatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DensiteMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.DensiteMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DensiteMin' dans la table 'ParametreEauSeuils' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.DensiteMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DensiteMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.DensiteMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DensiteMax' dans la table 'ParametreEauSeuils' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.DensiteMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DensiteStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.DensiteStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DensiteStatut' dans la table 'ParametreEauSeuils' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.DensiteStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaliniteMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.SaliniteMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SaliniteMin' dans la table 'ParametreEauSeuils' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.SaliniteMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaliniteMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.SaliniteMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SaliniteMax' dans la table 'ParametreEauSeuils' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.SaliniteMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaliniteStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.SaliniteStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SaliniteStatut' dans la table 'ParametreEauSeuils' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.SaliniteStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalciumMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.CalciumMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CalciumMin' dans la table 'ParametreEauSeuils' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.CalciumMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalciumMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.CalciumMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CalciumMax' dans la table 'ParametreEauSeuils' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.CalciumMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalciumStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.CalciumStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CalciumStatut' dans la table 'ParametreEauSeuils' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.CalciumStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AlcalinMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.AlcalinMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'AlcalinMin' dans la table 'ParametreEauSeuils' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.AlcalinMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AlcalinMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.AlcalinMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'AlcalinMax' dans la table 'ParametreEauSeuils' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.AlcalinMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AlcalinStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.AlcalinStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'AlcalinStatut' dans la table 'ParametreEauSeuils' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.AlcalinStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MagnesiumMin() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.MagnesiumMinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MagnesiumMin' dans la table 'ParametreEauSeuils' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.MagnesiumMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MagnesiumMax() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.MagnesiumMaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MagnesiumMax' dans la table 'ParametreEauSeuils' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.MagnesiumMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MagnesiumStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.MagnesiumStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MagnesiumStatut' dans la table 'ParametreEauSeuils' e"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.MagnesiumStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SilicateMin() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.SilicateMinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SilicateMin' dans la table 'ParametreEauSeuils' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.SilicateMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SilicateMax() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.SilicateMaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SilicateMax' dans la table 'ParametreEauSeuils' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.SilicateMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SilicateStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.SilicateStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SilicateStatut' dans la table 'ParametreEauSeuils' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.SilicateStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CuivreMin() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.CuivreMinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CuivreMin' dans la table 'ParametreEauSeuils' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.CuivreMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CuivreMax() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.CuivreMaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CuivreMax' dans la table 'ParametreEauSeuils' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.CuivreMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CuivreStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.CuivreStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CuivreStatut' dans la table 'ParametreEauSeuils' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.CuivreStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConductiviteMin() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.ConductiviteMinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ConductiviteMin' dans la table 'ParametreEauSeuils' e"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.ConductiviteMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConductiviteMax() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.ConductiviteMaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ConductiviteMax' dans la table 'ParametreEauSeuils' e"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.ConductiviteMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConductiviteStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.ConductiviteStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ConductiviteStatut' dans la table 'ParametreEauSeuils'"& _ 
                            " est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.ConductiviteStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StrontiumMin() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.StrontiumMinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'StrontiumMin' dans la table 'ParametreEauSeuils' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.StrontiumMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StrontiumMax() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.StrontiumMaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'StrontiumMax' dans la table 'ParametreEauSeuils' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.StrontiumMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StrontiumStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.StrontiumStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'StrontiumStatut' dans la table 'ParametreEauSeuils' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.StrontiumStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IodeMin() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.IodeMinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IodeMin' dans la table 'ParametreEauSeuils' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.IodeMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IodeMax() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.IodeMaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IodeMax' dans la table 'ParametreEauSeuils' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.IodeMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IodeStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.IodeStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IodeStatut' dans la table 'ParametreEauSeuils' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.IodeStatutColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
