Option Strict Off
Option Explicit On

Partial Public Class bdd
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AquariumDataTable
        Inherits Global.System.Data.TypedTableBase(Of AquariumRow)
        
        Private columnnumIdAqua As Global.System.Data.DataColumn
        
        Private columnnumIdMag As Global.System.Data.DataColumn
        
        Private columnnumIdMarque As Global.System.Data.DataColumn
        
        Private columnnom As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columnforme As Global.System.Data.DataColumn
        
        Private columnlongueur As Global.System.Data.DataColumn
        
        Private columnlargeur As Global.System.Data.DataColumn
        
        Private columnhauteur As Global.System.Data.DataColumn
        
        Private columndimSuppl1 As Global.System.Data.DataColumn
        
        Private columndimSuppl2 As Global.System.Data.DataColumn
        
        Private columnvolumeCalc As Global.System.Data.DataColumn
        
        Private columnvolumeCalcBrut As Global.System.Data.DataColumn
        
        Private columnvolumeCalcReel As Global.System.Data.DataColumn
        
        Private columndateMiseEnEau As Global.System.Data.DataColumn
        
        Private columnprix As Global.System.Data.DataColumn
        
        Private columnnotePerso As Global.System.Data.DataColumn
        
        Private columnphoto As Global.System.Data.DataColumn
        
        Private columncommentaire As Global.System.Data.DataColumn
        
        Private columnstatut As Global.System.Data.DataColumn
        
        Private columndateAchat As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Aquarium"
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
        Public ReadOnly Property numIdAquaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumIdAqua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property numIdMagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumIdMag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property numIdMarqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumIdMarque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property formeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property longueurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlongueur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property largeurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlargeur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property hauteurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhauteur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dimSuppl1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndimSuppl1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dimSuppl2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndimSuppl2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property volumeCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvolumeCalc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property volumeCalcBrutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvolumeCalcBrut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property volumeCalcReelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvolumeCalcReel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dateMiseEnEauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateMiseEnEau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property prixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property notePersoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotePerso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property photoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property commentaireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncommentaire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property statutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dateAchatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateAchat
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AquariumRow
            Get
                Return CType(Me.Rows(index),AquariumRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AquariumRowChanging As AquariumRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AquariumRowChanged As AquariumRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AquariumRowDeleting As AquariumRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AquariumRowDeleted As AquariumRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAquariumRow(ByVal row As AquariumRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAquariumRow(ByVal parentMagasinRowByMagasin_Aquarium As MagasinRow, ByVal parentMarqueRowByMarque_Aquarium As MarqueRow, ByVal nom As String, ByVal type As String, ByVal forme As String, ByVal longueur As String, ByVal largeur As String, ByVal hauteur As String, ByVal dimSuppl1 As String, ByVal dimSuppl2 As String, ByVal volumeCalc As String, ByVal volumeCalcBrut As String, ByVal volumeCalcReel As String, ByVal dateMiseEnEau As String, ByVal prix As String, ByVal notePerso As String, ByVal photo() As Byte, ByVal commentaire As String, ByVal statut As String, ByVal dateAchat As String) As AquariumRow
            Dim rowAquariumRow As AquariumRow = CType(Me.NewRow,AquariumRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, nom, type, forme, longueur, largeur, hauteur, dimSuppl1, dimSuppl2, volumeCalc, volumeCalcBrut, volumeCalcReel, dateMiseEnEau, prix, notePerso, photo, commentaire, statut, dateAchat}
            If (Not (parentMagasinRowByMagasin_Aquarium) Is Nothing) Then
                columnValuesArray(1) = parentMagasinRowByMagasin_Aquarium(0)
            End If
            If (Not (parentMarqueRowByMarque_Aquarium) Is Nothing) Then
                columnValuesArray(2) = parentMarqueRowByMarque_Aquarium(0)
            End If
            rowAquariumRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAquariumRow)
            Return rowAquariumRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBynumIdAqua(ByVal numIdAqua As Integer) As AquariumRow
            Return CType(Me.Rows.Find(New Object() {numIdAqua}),AquariumRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AquariumDataTable = CType(MyBase.Clone,AquariumDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AquariumDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnumIdAqua = MyBase.Columns("numIdAqua")
            Me.columnnumIdMag = MyBase.Columns("numIdMag")
            Me.columnnumIdMarque = MyBase.Columns("numIdMarque")
            Me.columnnom = MyBase.Columns("nom")
            Me.columntype = MyBase.Columns("type")
            Me.columnforme = MyBase.Columns("forme")
            Me.columnlongueur = MyBase.Columns("longueur")
            Me.columnlargeur = MyBase.Columns("largeur")
            Me.columnhauteur = MyBase.Columns("hauteur")
            Me.columndimSuppl1 = MyBase.Columns("dimSuppl1")
            Me.columndimSuppl2 = MyBase.Columns("dimSuppl2")
            Me.columnvolumeCalc = MyBase.Columns("volumeCalc")
            Me.columnvolumeCalcBrut = MyBase.Columns("volumeCalcBrut")
            Me.columnvolumeCalcReel = MyBase.Columns("volumeCalcReel")
            Me.columndateMiseEnEau = MyBase.Columns("dateMiseEnEau")
            Me.columnprix = MyBase.Columns("prix")
            Me.columnnotePerso = MyBase.Columns("notePerso")
            Me.columnphoto = MyBase.Columns("photo")
            Me.columncommentaire = MyBase.Columns("commentaire")
            Me.columnstatut = MyBase.Columns("statut")
            Me.columndateAchat = MyBase.Columns("dateAchat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnumIdAqua = New Global.System.Data.DataColumn("numIdAqua", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumIdAqua)
            Me.columnnumIdMag = New Global.System.Data.DataColumn("numIdMag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumIdMag)
            Me.columnnumIdMarque = New Global.System.Data.DataColumn("numIdMarque", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumIdMarque)
            Me.columnnom = New Global.System.Data.DataColumn("nom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnom)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columnforme = New Global.System.Data.DataColumn("forme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforme)
            Me.columnlongueur = New Global.System.Data.DataColumn("longueur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlongueur)
            Me.columnlargeur = New Global.System.Data.DataColumn("largeur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlargeur)
            Me.columnhauteur = New Global.System.Data.DataColumn("hauteur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhauteur)
            Me.columndimSuppl1 = New Global.System.Data.DataColumn("dimSuppl1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndimSuppl1)
            Me.columndimSuppl2 = New Global.System.Data.DataColumn("dimSuppl2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndimSuppl2)
            Me.columnvolumeCalc = New Global.System.Data.DataColumn("volumeCalc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvolumeCalc)
            Me.columnvolumeCalcBrut = New Global.System.Data.DataColumn("volumeCalcBrut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvolumeCalcBrut)
            Me.columnvolumeCalcReel = New Global.System.Data.DataColumn("volumeCalcReel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvolumeCalcReel)
            Me.columndateMiseEnEau = New Global.System.Data.DataColumn("dateMiseEnEau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateMiseEnEau)
            Me.columnprix = New Global.System.Data.DataColumn("prix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprix)
            Me.columnnotePerso = New Global.System.Data.DataColumn("notePerso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotePerso)
            Me.columnphoto = New Global.System.Data.DataColumn("photo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphoto)
            Me.columncommentaire = New Global.System.Data.DataColumn("commentaire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncommentaire)
            Me.columnstatut = New Global.System.Data.DataColumn("statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatut)
            Me.columndateAchat = New Global.System.Data.DataColumn("dateAchat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateAchat)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnumIdAqua}, true))
            Me.columnnumIdAqua.AutoIncrement = true
            Me.columnnumIdAqua.AllowDBNull = false
            Me.columnnumIdAqua.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAquariumRow() As AquariumRow
            Return CType(Me.NewRow,AquariumRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AquariumRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AquariumRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AquariumRowChangedEvent) Is Nothing) Then
                RaiseEvent AquariumRowChanged(Me, New AquariumRowChangeEvent(CType(e.Row,AquariumRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AquariumRowChangingEvent) Is Nothing) Then
                RaiseEvent AquariumRowChanging(Me, New AquariumRowChangeEvent(CType(e.Row,AquariumRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AquariumRowDeletedEvent) Is Nothing) Then
                RaiseEvent AquariumRowDeleted(Me, New AquariumRowChangeEvent(CType(e.Row,AquariumRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AquariumRowDeletingEvent) Is Nothing) Then
                RaiseEvent AquariumRowDeleting(Me, New AquariumRowChangeEvent(CType(e.Row,AquariumRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAquariumRow(ByVal row As AquariumRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
