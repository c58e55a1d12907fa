Partial Public Class bdd
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AttributionClientRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numIdClient() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAttributionClient.numIdClientColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'numIdClient' dans la table 'AttributionClient' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttributionClient.numIdClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numIdAqua() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAttributionClient.numIdAquaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'numIdAqua' dans la table 'AttributionClient' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttributionClient.numIdAquaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property statut() As String
            Get
                Try 
                    Return CType(Me(Me.tableAttributionClient.statutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'statut' dans la table 'AttributionClient' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAttributionClient.statutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnumIdClientNull() As Boolean
            Return Me.IsNull(Me.tableAttributionClient.numIdClientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnumIdClientNull()
            Me(Me.tableAttributionClient.numIdClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnumIdAquaNull() As Boolean
            Return Me.IsNull(Me.tableAttributionClient.numIdAquaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnumIdAquaNull()
            Me(Me.tableAttributionClient.numIdAquaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsstatutNull() As Boolean
            Return Me.IsNull(Me.tableAttributionClient.statutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetstatutNull()
            Me(Me.tableAttributionClient.statutColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class ParametreEauSeuilsRow
        Inherits Global.System.Data.DataRow
        
        Private tableParametreEauSeuils As ParametreEauSeuilsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParametreEauSeuils = CType(Me.Table,ParametreEauSeuilsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numIdParametreEauSeuil() As Integer
            Get
                Return CType(Me(Me.tableParametreEauSeuils.numIdParametreEauSeuilColumn),Integer)
            End Get
            Set
                Me(Me.tableParametreEauSeuils.numIdParametreEauSeuilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numIdAqua() As Integer
            Get
                Return CType(Me(Me.tableParametreEauSeuils.numIdAquaColumn),Integer)
            End Get
            Set
                Me(Me.tableParametreEauSeuils.numIdAquaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tempMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.tempMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tempMin' dans la table 'ParametreEauSeuils' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.tempMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tempMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.tempMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tempMax' dans la table 'ParametreEauSeuils' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.tempMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tempStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.tempStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tempStatut' dans la table 'ParametreEauSeuils' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.tempStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PHMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.PHMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PHMin' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.PHMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PHMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.PHMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PHMax' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.PHMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PHStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.PHStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PHStatut' dans la table 'ParametreEauSeuils' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.PHStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GHMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.GHMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GHMin' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.GHMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GHMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.GHMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GHMax' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.GHMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unitGH() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.unitGHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'unitGH' dans la table 'ParametreEauSeuils' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.unitGHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GHStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.GHStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GHStatut' dans la table 'ParametreEauSeuils' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.GHStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KHMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.KHMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'KHMin' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.KHMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KHMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.KHMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'KHMax' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.KHMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unitKH() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.unitKHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'unitKH' dans la table 'ParametreEauSeuils' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.unitKHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KHStatut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.KHStatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'KHStatut' dans la table 'ParametreEauSeuils' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.KHStatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NH3Min() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.NH3MinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NH3Min' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.NH3MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NH3Max() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.NH3MaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NH3Max' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.NH3MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NH3Statut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.NH3StatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NH3Statut' dans la table 'ParametreEauSeuils' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.NH3StatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NO2Min() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.NO2MinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NO2Min' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.NO2MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NO2Max() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.NO2MaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NO2Max' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.NO2MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NO2Statut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.NO2StatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NO2Statut' dans la table 'ParametreEauSeuils' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.NO2StatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NO3Min() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.NO3MinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NO3Min' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.NO3MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NO3Max() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.NO3MaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NO3Max' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.NO3MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NO3Statut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.NO3StatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NO3Statut' dans la table 'ParametreEauSeuils' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.NO3StatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property O2Min() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.O2MinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'O2Min' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.O2MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property O2Max() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.O2MaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'O2Max' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.O2MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property O2Statut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.O2StatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'O2Statut' dans la table 'ParametreEauSeuils' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.O2StatutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CO2Min() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.CO2MinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CO2Min' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.CO2MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CO2Max() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.CO2MaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CO2Max' dans la table 'ParametreEauSeuils' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.CO2MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CO2Statut() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametreEauSeuils.CO2StatutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CO2Statut' dans la table 'ParametreEauSeuils' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametreEauSeuils.CO2StatutColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
