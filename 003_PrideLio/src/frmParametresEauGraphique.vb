' Draws a ZedGraph time chart of the water measurements recorded for one aquarium. Each ticked
' check box adds one parameter curve, and red min/max lines plus a green mean line come from the
' aquarium's threshold row. Callers must set inputNumIdAqua and inputNomAqua before the form
' loads. Form_Load reads the aquarium's type, sets eauDeMer, shows or moves the check boxes for
' sea or fresh water, then calls CreateChart. Every later tick or untick calls CreateChart again,
' which re-selects the rows, rebuilds every point list from scratch and clears the pane before
' adding curves. The two input fields and eauDeMer are the only state CreateChart reads besides
' the check boxes and the shared data sets on mainForm.
Imports Obmetor.Common

''' <summary>
''' Adds the chart behaviour to the project's base form: the help hook, the check box layout chosen
''' at load, the shared toggle handler and the chart builder. The IFormBase member is implemented
''' with no body.
''' </summary>
Public Class frmParametresEauGraphique
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

#Region "Attributs"

    ''' <summary>
    ''' Aquarium name. It is the {0} argument of the chart title format string and is also passed to
    ''' ChargeParametreEauTemp on every rebuild.
    ''' </summary>
    Public inputNomAqua As String = String.Empty
    ''' <summary>
    ''' Aquarium id kept as text and concatenated straight into DataTable.Select filters such as
    ''' "numIdAqua=" &amp; id. It must therefore form a valid filter expression, in practice a bare
    ''' number, and must be set before the form loads.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty
    ''' <summary>
    ''' True when the aquarium row's type matches the sea-water label. It is set in Form_Load before
    ''' the first CreateChart there, and it is forwarded to ChargeParametreEauTemp on each rebuild
    ''' so the loader knows the water type.
    ''' </summary>
    Private eauDeMer As Boolean = False

#End Region

#Region "Events"

    ''' <summary>
    ''' F1 on the form opens the water-analysis page of the help wiki through the shared helper,
    ''' with an empty second argument.
    ''' </summary>
    Private Sub FrmParametresEauGraphique_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        FonctionsCommunes.ExecuteShellWiki("Analyses_de_l'eau", String.Empty)
    End Sub

    ''' <summary>
    ''' Chooses the sea-water or fresh-water check box layout, then draws the first chart. It
    ''' depends on inputNumIdAqua naming an existing aquarium.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        ' Temperature is the curve shown by default. If the designer leaves this box unchecked,
        ' this assignment raises CheckedChanged, so CreateChart already runs once here, before
        ' eauDeMer and the layout below are decided.
        CheckBoxTemp.Checked = True

        ' Select(...)(0) takes the first aquarium row with this id; with no matching row the (0)
        ' index throws. The stored type is compared with what FonctionsPrideLio.TypeAquaEnFrancais
        ' returns for the sea-water resource label, so only an exact text match selects the sea
        ' layout.
        If mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0)("type").ToString() = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer) Then
            eauDeMer = True

            ' Sea-water layout: chlorine and potassium are hidden and the marine parameters are
            ' shown. Only Visible changes here. A hidden box keeps its Checked state, and
            ' CreateChart reads Checked, never Visible.
            CheckBoxChlore.Visible = False
            CheckBoxDensite.Visible = True
            CheckBoxSalinite.Visible = True
            CheckBoxCalcium.Visible = True
            CheckBoxAlcalin.Visible = True
            CheckBoxMagnesium.Visible = True
            CheckBoxPotassium.Visible = False
            CheckBoxChlore.Visible = False
            ' Both branches give the second panel the same height, so the branch choice changes
            ' only which boxes show and where.
            Panel2.Height = 65
        Else
            eauDeMer = False

            ' Fresh-water layout: the marine-only boxes are hidden and their screen positions are
            ' reused by the boxes that stay visible.
            CheckBoxDensite.Visible = False
            CheckBoxSalinite.Visible = False
            CheckBoxCalcium.Visible = False
            CheckBoxAlcalin.Visible = False
            CheckBoxMagnesium.Visible = True
            ' Magnesium takes alcalin's slot, since alcalin is hidden just above; the move has to
            ' read CheckBoxAlcalin.Location, which is unchanged by hiding it.
            CheckBoxMagnesium.Location = CheckBoxAlcalin.Location
            CheckBoxPotassium.Visible = True
            ' Potassium takes the place of the hidden densité box.
            CheckBoxPotassium.Location = CheckBoxDensite.Location

            CheckBoxChlore.Visible = True
            ' Strontium, iode and bore are hidden only in fresh water. The sea branch does not
            ' touch them, so there their visibility comes from the designer.
            CheckBoxStrontium.Visible = False
            CheckBoxIode.Visible = False
            CheckBoxBore.Visible = False

            ' Redox is made visible only in this branch and moved to the hidden salinité box's
            ' position. In sea water its visibility is also left to the designer.
            CheckBoxRedox.Visible = True
            CheckBoxRedox.Location = CheckBoxSalinite.Location
            Panel2.Height = 65
        End If

        ' First full build after eauDeMer is known, so the loader inside CreateChart receives the
        ' right water type.
        CreateChart(ZedGraphControl1)

        ' The form is shown before Design is called with a Resize event.
        Me.Visible = True
        Design(ConstantesCommunes.EventType.Resize)
    End Sub

    ''' <summary>
    ''' Closing the form is the only action of the quit button; nothing is saved from this form.
    ''' </summary>
    Private Sub BtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    Private Sub Frm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
    End Sub

    Private Sub Design(ByVal evenenement As ConstantesCommunes.EventType)
    End Sub

    ''' <summary>
    ''' Shared handler for all twenty-five parameter boxes. Any tick or untick rebuilds the whole
    ''' chart, re-reading the tables and re-running the loader, rather than adding or removing one
    ''' curve.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
         CheckBoxPH.CheckedChanged,
           CheckBoxGH.CheckedChanged,
           CheckBoxKH.CheckedChanged,
           CheckBoxCO2.CheckedChanged,
           CheckBoxO2.CheckedChanged,
           CheckBoxNH3.CheckedChanged,
           CheckBoxNO2.CheckedChanged,
           CheckBoxNO3.CheckedChanged,
           CheckBoxTemp.CheckedChanged,
           CheckBoxPO4.CheckedChanged,
           CheckBoxDensite.CheckedChanged,
           CheckBoxSalinite.CheckedChanged,
           CheckBoxCalcium.CheckedChanged,
           CheckBoxAlcalin.CheckedChanged,
           CheckBoxMagnesium.CheckedChanged,
           CheckBoxPotassium.CheckedChanged,
           CheckBoxSilicate.CheckedChanged,
           CheckBoxChlore.CheckedChanged,
           CheckBoxStrontium.CheckedChanged,
           CheckBoxIode.CheckedChanged,
           CheckBoxBore.CheckedChanged,
           CheckBoxRedox.CheckedChanged,
           CheckBoxCuivre.CheckedChanged,
           CheckBoxConductivite.CheckedChanged,
           CheckBoxFe.CheckedChanged

        ' Always rebuilds ZedGraphControl1 from the current Checked states of every box.
        CreateChart(ZedGraphControl1)

    End Sub

#End Region

#Region "Functions"

    ''' <summary>
    ''' Création du graphique
    ''' </summary>
    ''' <param name="zgc">zgc</param>
    Private Sub CreateChart(ByVal zgc As ZedGraph.ZedGraphControl)

        ' get a reference to the GraphPane
        Dim myPane As ZedGraph.GraphPane = zgc.GraphPane

        ' Créer le titre
        myPane.Title.Text = String.Format(My.Resources.parametresEauAquariumNom, inputNomAqua)

        ' Légende sur x
        myPane.XAxis.Title.Text = My.Resources.libDate

        ' Légende sur y
        myPane.YAxis.Title.Text = My.Resources.libValeurs

        ' Précise chaque colonne à générer
        Dim CO2points As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        ' One point list per parameter, created fresh on every call. Each holds (date, value)
        ' pairs in row order for a single curve. Being local, nothing from a previous build
        ' survives into the next one.
        Dim NH3points As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim O2points As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim GHpoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim KHpoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim NO2points As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim NO3points As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim PHpoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim Fepoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim Tempopoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim PO4points As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim Densitepoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim Salinitepoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim Calciumpoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim Alcalinpoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim Magnesiumpoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim Potassiumpoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList
        Dim Silicatepoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList
        Dim Chlorepoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList
        Dim Strontiumpoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList
        Dim Iodepoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList
        Dim Borepoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim Redoxpoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim Cuivrepoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim Conductivitepoints As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()

        'Trier les paramètres de l'eau par date les plus anciens aux plus récents
        Dim paramEauARecup() As DataRow = mainForm.Bdd1.ParametreEau.Select("statut ='Actif' and numIdAqua=" & inputNumIdAqua, "date ASC")
        ' dateGraph is the X coordinate of the current row as a ZedGraph date number.
        ' valeurPourGraph is the Y coordinate, reused by each parameter in turn within a row.
        Dim dateGraph As Double
        Dim valeurPourGraph As Double
        Dim dateRelevé As DateTime

        ' Charger 
        FonctionsPrideLio.ChargeParametreEauTemp(mainForm.BddTemp1.ParametreEau, paramEauARecup, inputNomAqua, eauDeMer)

        'Trier les paramètres de l'eau par date les plus anciens aux plus récents
        paramEauARecup = mainForm.BddTemp1.ParametreEau.Select("statut ='Actif' and numIdAqua=" & inputNumIdAqua, "date ASC")

        ' The rows plotted are the ones re-selected from BddTemp1 after the loader call above, not
        ' the Bdd1 rows first selected, so that call decides which rows and values reach the
        ' chart. The filter keeps only rows with statut 'Actif' for this aquarium, oldest first,
        ' so every list grows in date order. The min and max lists are shared: every plotted
        ' parameter appends its own bounds here at each date it contributes. The mean list is
        ' filled from them when the curves are added.
        Dim graphValueMinList As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim graphValueMaxList As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()
        Dim graphValueMoyList As List(Of ZedGraph.PointPair) = New ZedGraph.PointPairList()

        'Récupération des seuils
        Dim seuilRow As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEauSeuils, "numIdAqua", inputNumIdAqua)
        ' Every bound starts at 0 and stays 0 when no threshold row is found or its column is
        ' DBNull, so an unset bound is drawn as a line at zero.
        Dim tempMin As Decimal = 0
        Dim tempMax As Decimal = 0
        Dim PHMin As Decimal = 0
        Dim PHMax As Decimal = 0
        Dim GHMin As Decimal = 0
        Dim GHMax As Decimal = 0
        Dim KHMin As Decimal = 0
        Dim KHMax As Decimal = 0
        Dim O2Min As Decimal = 0
        Dim O2Max As Decimal = 0
        Dim CO2Min As Decimal = 0
        Dim CO2Max As Decimal = 0
        Dim FeMin As Decimal = 0
        Dim FeMax As Decimal = 0
        Dim NH3Min As Decimal = 0
        Dim NH3Max As Decimal = 0
        Dim NO2Min As Decimal = 0
        Dim NO2Max As Decimal = 0
        Dim NO3Min As Decimal = 0
        Dim NO3Max As Decimal = 0
        Dim PO4Min As Decimal = 0
        Dim PO4Max As Decimal = 0
        Dim DensiteMin As Decimal = 0
        Dim DensiteMax As Decimal = 0
        Dim SaliniteMin As Decimal = 0
        Dim SaliniteMax As Decimal = 0
        Dim CalciumMin As Decimal = 0
        Dim CalciumMax As Decimal = 0
        Dim AlcalinMin As Decimal = 0
        Dim AlcalinMax As Decimal = 0
        Dim PotassiumMin As Decimal = 0
        Dim PotassiumMax As Decimal = 0
        Dim SilicateMin As Decimal = 0
        Dim SilicateMax As Decimal = 0
        Dim MagnesiumMin As Decimal = 0
        Dim MagnesiumMax As Decimal = 0
        Dim ChloreMin As Decimal = 0
        Dim ChloreMax As Decimal = 0
        Dim StrontiumMin As Decimal = 0
        Dim StrontiumMax As Decimal = 0
        Dim IodeMin As Decimal = 0
        Dim IodeMax As Decimal = 0
        Dim BoreMin As Decimal = 0
        Dim BoreMax As Decimal = 0
        Dim RedoxMin As Decimal = 0
        Dim RedoxMax As Decimal = 0
        Dim CuivreMin As Decimal = 0
        Dim CuivreMax As Decimal = 0
        Dim ConductiviteMin As Decimal = 0
        Dim ConductiviteMax As Decimal = 0
        ' Counts contributions, not boxes. For most parameters it rises by one per row whenever
        ' the box is checked, but for KH and pH only on rows where that value is active and
        ' present. It is later compared with the row count to decide whether the reference lines
        ' are drawn.
        Dim nbElementCochés As Integer = 0


        ' When no threshold row comes back, none of the columns below are read and every bound
        ' keeps its 0 default.
        If Not IsNothing(seuilRow) Then
            ' Each bound is read only when not DBNull. Convert.ToDecimal throws on a value it
            ' cannot convert, and nothing here catches that.
            If Not IsDBNull(seuilRow("tempMin")) Then
                tempMin = Convert.ToDecimal(seuilRow("tempMin"))
            End If
            If Not IsDBNull(seuilRow("tempMax")) Then
                tempMax = Convert.ToDecimal(seuilRow("tempMax"))
            End If
            If Not IsDBNull(seuilRow("PHMin")) Then
                PHMin = Convert.ToDecimal(seuilRow("PHMin"))
            End If
            If Not IsDBNull(seuilRow("PHMax")) Then
                PHMax = Convert.ToDecimal(seuilRow("PHMax"))
            End If
            ' GH bounds are brought to the scale of the plotted GH readings. A DGH bound is kept,
            ' a mg/L bound is multiplied by 0.05603 and a TH bound is divided by 1.7848, so 17.848
            ' TH becomes 10. Any other unit, including an empty one, keeps the raw value.
            If Not IsDBNull(seuilRow("GHMin")) Then
                ' The unit column is read through ToString, so a DBNull unit gives an empty string
                ' and falls to Case Else.
                Select Case seuilRow("unitGH").ToString
                    Case ConstantesCommunes.DGH
                        GHMin = Convert.ToDecimal(seuilRow("GHMin"))
                    Case ConstantesCommunes.MGL
                        ' Example: a 178.5 mg/L bound times 0.05603 gives about 10.0, matching a
                        ' 10 DGH reading on the chart.
                        GHMin = Convert.ToDecimal(seuilRow("GHMin")) * 0.05603
                    Case ConstantesCommunes.TH
                        GHMin = Convert.ToDecimal(seuilRow("GHMin")) / 1.7848
                    Case Else
                        GHMin = Convert.ToDecimal(seuilRow("GHMin"))
                End Select
            End If
            ' The max bound uses the same unit column and the same factors as the min, so both
            ' bounds of a pair stay on one scale.
            If Not IsDBNull(seuilRow("GHMax")) Then
                Select Case seuilRow("unitGH").ToString
                    Case ConstantesCommunes.DGH
                        GHMax = Convert.ToDecimal(seuilRow("GHMax"))
                    Case ConstantesCommunes.MGL
                        GHMax = Convert.ToDecimal(seuilRow("GHMax")) * 0.05603
                    Case ConstantesCommunes.TH
                        GHMax = Convert.ToDecimal(seuilRow("GHMax")) / 1.7848
                    Case Else
                        GHMax = Convert.ToDecimal(seuilRow("GHMax"))
                End Select
            End If

            ' KH bounds follow the same scheme, with DKH as the plotted unit and TAC as the
            ' divided one. For example, a TAC bound of 8.924 becomes 8.924 / 1.7848 = 5.
            If Not IsDBNull(seuilRow("KHMin")) Then
                Select Case seuilRow("unitKH").ToString
                    Case ConstantesCommunes.DKH
                        KHMin = Convert.ToDecimal(seuilRow("KHMin"))
                    Case ConstantesCommunes.MGL
                        KHMin = Convert.ToDecimal(seuilRow("KHMin")) * 0.05603
                    Case ConstantesCommunes.TAC
                        KHMin = Convert.ToDecimal(seuilRow("KHMin")) / 1.7848
                    Case Else
                        KHMin = Convert.ToDecimal(seuilRow("KHMin"))
                End Select
            End If
            ' The mg/L factor for KH is the same 0.05603 used for GH.
            If Not IsDBNull(seuilRow("KHMax")) Then
                Select Case seuilRow("unitKH").ToString
                    Case ConstantesCommunes.DKH
                        KHMax = Convert.ToDecimal(seuilRow("KHMax"))
                    Case ConstantesCommunes.MGL
                        KHMax = Convert.ToDecimal(seuilRow("KHMax")) * 0.05603
                    Case ConstantesCommunes.TAC
                        KHMax = Convert.ToDecimal(seuilRow("KHMax")) / 1.7848
                    Case Else
                        KHMax = Convert.ToDecimal(seuilRow("KHMax"))
                End Select
            End If
            ' The remaining bounds are copied with no unit conversion, so they must already be
            ' stored in the unit of the matching readings.
            If Not IsDBNull(seuilRow("O2Min")) Then
                O2Min = Convert.ToDecimal(seuilRow("O2Min"))
            End If
            If Not IsDBNull(seuilRow("O2Max")) Then
                O2Max = Convert.ToDecimal(seuilRow("O2Max"))
            End If

            ' CO2 bounds are compared against the stored CO2 column, which is also what the CO2
            ' curve plots.
            If Not IsDBNull(seuilRow("CO2Min")) Then
                CO2Min = Convert.ToDecimal(seuilRow("CO2Min"))
            End If
            If Not IsDBNull(seuilRow("CO2Max")) Then
                CO2Max = Convert.ToDecimal(seuilRow("CO2Max"))
            End If
            If Not IsDBNull(seuilRow("FeMin")) Then
                FeMin = Convert.ToDecimal(seuilRow("FeMin"))
            End If
            If Not IsDBNull(seuilRow("FeMax")) Then
                FeMax = Convert.ToDecimal(seuilRow("FeMax"))
            End If
            If Not IsDBNull(seuilRow("NH3Min")) Then
                NH3Min = Convert.ToDecimal(seuilRow("NH3Min"))
            End If
            If Not IsDBNull(seuilRow("NH3Max")) Then
                NH3Max = Convert.ToDecimal(seuilRow("NH3Max"))
            End If
            If Not IsDBNull(seuilRow("NO2Min")) Then
                NO2Min = Convert.ToDecimal(seuilRow("NO2Min"))
            End If
            If Not IsDBNull(seuilRow("NO2Max")) Then
                NO2Max = Convert.ToDecimal(seuilRow("NO2Max"))
            End If
            If Not IsDBNull(seuilRow("NO3Min")) Then
                NO3Min = Convert.ToDecimal(seuilRow("NO3Min"))
            End If
            If Not IsDBNull(seuilRow("NO3Max")) Then
                NO3Max = Convert.ToDecimal(seuilRow("NO3Max"))
            End If
            If Not IsDBNull(seuilRow("PO4Min")) Then
                PO4Min = Convert.ToDecimal(seuilRow("PO4Min"))
            End If
            If Not IsDBNull(seuilRow("PO4Max")) Then
                PO4Max = Convert.ToDecimal(seuilRow("PO4Max"))
            End If
            ' Marine bounds are read for every aquarium, whatever the water type. They are drawn
            ' only when the matching box is checked.
            If Not IsDBNull(seuilRow("DensiteMin")) Then
                DensiteMin = Convert.ToDecimal(seuilRow("DensiteMin"))
            End If
            If Not IsDBNull(seuilRow("DensiteMax")) Then
                DensiteMax = Convert.ToDecimal(seuilRow("DensiteMax"))
            End If
            If Not IsDBNull(seuilRow("SaliniteMin")) Then
                SaliniteMin = Convert.ToDecimal(seuilRow("SaliniteMin"))
            End If
            If Not IsDBNull(seuilRow("SaliniteMax")) Then
                SaliniteMax = Convert.ToDecimal(seuilRow("SaliniteMax"))
            End If
            If Not IsDBNull(seuilRow("CalciumMin")) Then
                CalciumMin = Convert.ToDecimal(seuilRow("CalciumMin"))
            End If
            If Not IsDBNull(seuilRow("CalciumMax")) Then
                CalciumMax = Convert.ToDecimal(seuilRow("CalciumMax"))
            End If
            If Not IsDBNull(seuilRow("AlcalinMin")) Then
                AlcalinMin = Convert.ToDecimal(seuilRow("AlcalinMin"))
            End If
            If Not IsDBNull(seuilRow("AlcalinMax")) Then
                AlcalinMax = Convert.ToDecimal(seuilRow("AlcalinMax"))
            End If
            ' Potassium and silicate bounds follow the same DBNull-guarded copy as the others.
            If Not IsDBNull(seuilRow("PotassiumMin")) Then
                PotassiumMin = Convert.ToDecimal(seuilRow("PotassiumMin"))
            End If
            If Not IsDBNull(seuilRow("PotassiumMax")) Then
                PotassiumMax = Convert.ToDecimal(seuilRow("PotassiumMax"))
            End If
            If Not IsDBNull(seuilRow("SilicateMin")) Then
                SilicateMin = Convert.ToDecimal(seuilRow("SilicateMin"))
            End If
            If Not IsDBNull(seuilRow("SilicateMax")) Then
                SilicateMax = Convert.ToDecimal(seuilRow("SilicateMax"))
            End If
            If Not IsDBNull(seuilRow("MagnesiumMin")) Then
                MagnesiumMin = Convert.ToDecimal(seuilRow("MagnesiumMin"))
            End If
            If Not IsDBNull(seuilRow("MagnesiumMax")) Then
                MagnesiumMax = Convert.ToDecimal(seuilRow("MagnesiumMax"))
            End If
            If Not IsDBNull(seuilRow("ChloreMin")) Then
                ChloreMin = Convert.ToDecimal(seuilRow("ChloreMin"))
            End If
            If Not IsDBNull(seuilRow("ChloreMax")) Then
                ChloreMax = Convert.ToDecimal(seuilRow("ChloreMax"))
            End If
            If Not IsDBNull(seuilRow("StrontiumMin")) Then
                StrontiumMin = Convert.ToDecimal(seuilRow("StrontiumMin"))
            End If
            If Not IsDBNull(seuilRow("StrontiumMax")) Then
                StrontiumMax = Convert.ToDecimal(seuilRow("StrontiumMax"))
            End If
            If Not IsDBNull(seuilRow("IodeMin")) Then
                IodeMin = Convert.ToDecimal(seuilRow("IodeMin"))
            End If
            If Not IsDBNull(seuilRow("IodeMax")) Then
                IodeMax = Convert.ToDecimal(seuilRow("IodeMax"))
            End If
            If Not IsDBNull(seuilRow("BoreMin")) Then
                BoreMin = Convert.ToDecimal(seuilRow("BoreMin"))
            End If
            If Not IsDBNull(seuilRow("BoreMax")) Then
                BoreMax = Convert.ToDecimal(seuilRow("BoreMax"))
            End If
            ' Redox bounds, like all the rest, are taken as stored with no scaling.
            If Not IsDBNull(seuilRow("RedoxMin")) Then
                RedoxMin = Convert.ToDecimal(seuilRow("RedoxMin"))
            End If
            If Not IsDBNull(seuilRow("RedoxMax")) Then
                RedoxMax = Convert.ToDecimal(seuilRow("RedoxMax"))
            End If
            If Not IsDBNull(seuilRow("CuivreMin")) Then
                CuivreMin = Convert.ToDecimal(seuilRow("CuivreMin"))
            End If
            If Not IsDBNull(seuilRow("CuivreMax")) Then
                CuivreMax = Convert.ToDecimal(seuilRow("CuivreMax"))
            End If
            If Not IsDBNull(seuilRow("ConductiviteMin")) Then
                ConductiviteMin = Convert.ToDecimal(seuilRow("ConductiviteMin"))
            End If
            If Not IsDBNull(seuilRow("ConductiviteMax")) Then
                ConductiviteMax = Convert.ToDecimal(seuilRow("ConductiviteMax"))
            End If

        End If


        ' i is reused by the mean-line loops after this row loop has ended.
        Dim i As Integer

        ' One pass over the rows, oldest first, and each row adds at most one point per parameter.
        ' With no rows, every list stays empty and each checked curve is still added, empty.
        For i = 0 To paramEauARecup.Length - 1

            ' CType to Date throws if the date cell is DBNull; rows reaching here need a date.
            dateRelevé = CType(paramEauARecup(i)("date"), Date)
            ' Only year, month and day are kept, so two readings on the same day share one X and
            ' are drawn at the same date. XLDate is ZedGraph's numeric date, matching the Date
            ' axis type set before the curves are added.
            dateGraph = New ZedGraph.XDate(dateRelevé.Year, dateRelevé.Month, dateRelevé.Day).XLDate

            ' GH differs from most parameters. While its box is checked, the counter and the
            ' min/max pair are added for every row, even when GH is missing or inactive. Only the
            ' GH point itself depends on the value.
            If CheckBoxGH.Checked Then

                nbElementCochés += 1
                ' Status rule used for every parameter: a value counts when its status column is
                ' DBNull or reads exactly "Actif". Any other status hides that value for this row.
                If (Not IsDBNull(paramEauARecup(i)("GHStatut")) AndAlso paramEauARecup(i)("GHStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("GHStatut")) Then
                    ' A DBNull GH with an active status adds no point; the threshold pair below is
                    ' still added.
                    If Not IsDBNull(paramEauARecup(i)("GH")) Then

                        ' A DGH reading, or one with no unit, is plotted as is. A mg/L reading is
                        ' divided by 17.85714, so 178.5714 mg/L gives 10. Every other unit is
                        ' divided by 1.7848, which puts TH values on the thresholds' scale.
                        If Not IsDBNull(paramEauARecup(i)("unitGH")) Then
                            If paramEauARecup(i)("unitGH").ToString() = ConstantesCommunes.DGH Then
                                valeurPourGraph = CType(paramEauARecup(i)("GH"), Double)
                            ElseIf paramEauARecup(i)("unitGH").ToString() = ConstantesCommunes.MGL Then
                                valeurPourGraph = CType(paramEauARecup(i)("GH"), Double) / 17.85714
                            Else
                                ' This branch catches every unit that is neither DGH nor mg/L, not
                                ' only TH.
                                valeurPourGraph = CType(paramEauARecup(i)("GH"), Double) / 1.7848
                            End If
                        Else
                            valeurPourGraph = CType(paramEauARecup(i)("GH"), Double)
                        End If

                        GHpoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                    End If
                End If

                ' GH bounds are appended for every row while the box is checked, so the threshold
                ' lists span all dates even when GH points are missing.
                graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, GHMin))
                graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, GHMax))

            End If

            ' Per-row inputs for the CO2 estimate below. They are re-declared for each row, so a
            ' missing KH or pH never carries over from the previous row.
            Dim unitKH As String = String.Empty
            Dim strKHpourCO2 As String = String.Empty


            ' KH is processed whether or not its box is checked, because the CO2 estimate needs
            ' it. The box only controls plotting and counting.
            If (Not IsDBNull(paramEauARecup(i)("KHStatut")) AndAlso paramEauARecup(i)("KHStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("KHStatut")) Then
                If Not IsDBNull(paramEauARecup(i)("KH")) Then

                    If Not IsDBNull(paramEauARecup(i)("unitKH")) Then
                        ' strKHpourCO2 keeps the KH converted the same way as the plotted value,
                        ' while unitKH keeps the row's original unit text.
                        If paramEauARecup(i)("unitKH").ToString() = ConstantesCommunes.DKH Then
                            valeurPourGraph = CType(paramEauARecup(i)("KH"), Double)
                            strKHpourCO2 = paramEauARecup(i)("KH").ToString()
                        ElseIf paramEauARecup(i)("unitKH").ToString() = ConstantesCommunes.MGL Then
                            ' Same mg/L divisor as for GH readings: 107.14 mg/L becomes 6.
                            valeurPourGraph = CType(paramEauARecup(i)("KH"), Double) / 17.85714
                            strKHpourCO2 = (CType(paramEauARecup(i)("KH"), Double) / 17.85714).ToString
                        Else
                            valeurPourGraph = CType(paramEauARecup(i)("KH"), Double) / 1.7848
                            strKHpourCO2 = (CType(paramEauARecup(i)("KH"), Double) / 1.7848).ToString
                        End If
                        unitKH = paramEauARecup(i)("unitKH").ToString()
                    Else
                        ' A KH with no unit is taken as DKH, and unitKH records DKH so the CO2
                        ' branch treats it the same way.
                        valeurPourGraph = CType(paramEauARecup(i)("KH"), Double)
                        strKHpourCO2 = paramEauARecup(i)("KH").ToString()
                        unitKH = ConstantesCommunes.DKH
                    End If

                    ' Unlike GH, the KH counter and threshold pair are added only for rows where
                    ' KH is active and present. Example: with only KH checked, 5 rows and KH
                    ' present in 4, the counter ends at 4 and no reference lines are drawn.
                    If CheckBoxKH.Checked Then
                        nbElementCochés += 1
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, KHMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, KHMax))
                        KHpoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                    End If
                End If
            End If

            ' Reset per row, so the CO2 estimate only uses a pH from the same row.
            Dim strPHpourCO2 As String = String.Empty

            ' pH is also read whether or not its box is checked, to feed the CO2 estimate. The
            ' value is plotted with no conversion.
            If (Not IsDBNull(paramEauARecup(i)("PHStatut")) AndAlso paramEauARecup(i)("PHStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("PHStatut")) Then
                If Not IsDBNull(paramEauARecup(i)("PH")) Then

                    valeurPourGraph = CType(paramEauARecup(i)("PH"), Double)
                    strPHpourCO2 = paramEauARecup(i)("PH").ToString()

                    ' Counted only when pH is active and present, like KH.
                    If CheckBoxPH.Checked Then
                        nbElementCochés += 1
                        PHpoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, PHMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, PHMax))
                    End If
                End If
            End If

            ' From here on, each parameter counts once per row whenever its box is checked, but
            ' adds its point and min/max pair only when the value is active and present. A checked
            ' parameter with gaps therefore keeps the counter at the row count while the threshold
            ' lists get fewer entries.
            If CheckBoxO2.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("O2Statut")) AndAlso paramEauARecup(i)("O2Statut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("O2Statut")) Then

                    If Not IsDBNull(paramEauARecup(i)("O2")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("O2"), Double)
                        O2points.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, O2Min))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, O2Max))
                    End If
                End If
            End If

            ' CO2 is counted once per row when checked. dCO2 and strCO2 are re-declared per row,
            ' so neither keeps a previous row's value.
            If CheckBoxCO2.Checked Then
                nbElementCochés += 1
                Dim dCO2 = 0.0
                Dim strCO2 As String = String.Empty
                If (Not IsDBNull(paramEauARecup(i)("CO2Statut")) AndAlso paramEauARecup(i)("CO2Statut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("CO2Statut")) Then
                    ' The stored CO2 is read through ToString before conversion. A stored 0
                    ' triggers the estimate from this row's KH and pH.
                    If CType(paramEauARecup(i)("CO2").ToString(), Double) = 0 Then
                        ' The estimate needs both the pH and KH of this row to be non-empty and
                        ' non-zero; otherwise strCO2 stays empty.
                        If strPHpourCO2 <> String.Empty AndAlso CType(strPHpourCO2, Double) <> 0 AndAlso
                            strKHpourCO2 <> String.Empty AndAlso CType(strKHpourCO2, Double) <> 0 Then

                            If unitKH = ConstantesCommunes.DKH Then
                                ' Estimate from KH in DKH and pH: 3 × KH × 10^(7 − pH), formatted
                                ' with two decimals by "F". Example: KH 6 and pH 7 give 3 × 6 × 1
                                ' = 18.00. At pH 7.5 the factor is about 0.316, giving 5.69.
                                strCO2 = (3 * CType(strKHpourCO2, Double) * 10 ^ (7 - CType(strPHpourCO2, Double))).ToString("F")
                            ElseIf unitKH = ConstantesCommunes.MGL Then
                                strCO2 = (3 * (CType(strKHpourCO2, Double) / 17.85714) * 10 ^ (7 - CType(strPHpourCO2, Double))).ToString("F")
                            Else
                                strCO2 = (3 * (CType(strKHpourCO2, Double) / 1.7848) * 10 ^ (7 - CType(strPHpourCO2, Double))).ToString("F")
                            End If
                        End If
                    Else
                        ' A non-zero stored CO2 is taken as text unchanged.
                        strCO2 = paramEauARecup(i)("CO2").ToString()
                    End If

                Else
                    ' When the CO2 status is not active, the text is always estimated from KH and
                    ' pH instead, and it is left empty when either of them is missing or zero.
                    If strPHpourCO2 <> String.Empty AndAlso CType(strPHpourCO2, Double) <> 0 AndAlso
                        strKHpourCO2 <> String.Empty AndAlso CType(strKHpourCO2, Double) <> 0 Then

                        If unitKH = ConstantesCommunes.DKH Then
                            strCO2 = (3 * CType(strKHpourCO2, Double) * 10 ^ (7 - CType(strPHpourCO2, Double))).ToString("F")
                        ElseIf unitKH = ConstantesCommunes.MGL Then
                            strCO2 = (3 * (CType(strKHpourCO2, Double) / 17.85714) * 10 ^ (7 - CType(strPHpourCO2, Double))).ToString("F")
                        Else
                            strCO2 = (3 * (CType(strKHpourCO2, Double) / 1.7848) * 10 ^ (7 - CType(strPHpourCO2, Double))).ToString("F")
                        End If
                    Else
                        strCO2 = String.Empty
                    End If
                End If

                ' The point and the CO2 bounds are taken from the stored CO2 column. A stored 0
                ' adds no point but still adds the threshold pair. If the cell cannot be converted
                ' to Double, for instance DBNull, the exception is caught and the row adds neither
                ' point nor bounds, while the counter above has already been increased.
                Try
                    dCO2 = CType(paramEauARecup(i)("CO2"), Double)
                    If dCO2 <> 0 Then
                        CO2points.Add(New ZedGraph.PointPair(dateGraph, dCO2))
                    End If
                    graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, CO2Min))
                    graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, CO2Max))
                Catch ex As Exception

                End Try
            End If

            ' Iron follows the common pattern: counted per checked row, point and bounds only for
            ' an active, present value.
            If CheckBoxFe.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("FeStatut")) AndAlso paramEauARecup(i)("FeStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("FeStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Fe")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Fe"), Double)
                        Fepoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, FeMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, FeMax))
                    End If
                End If
            End If

            ' NH3, NO2 and NO3 use the same pattern, each with its own pair of bounds read
            ' earlier.
            If CheckBoxNH3.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("NH3Statut")) AndAlso paramEauARecup(i)("NH3Statut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("NH3Statut")) Then
                    If Not IsDBNull(paramEauARecup(i)("NH3")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("NH3"), Double)
                        NH3points.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, NH3Min))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, NH3Max))
                    End If
                End If
            End If

            If CheckBoxNO2.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("NO2Statut")) AndAlso paramEauARecup(i)("NO2Statut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("NO2Statut")) Then
                    If Not IsDBNull(paramEauARecup(i)("NO2")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("NO2"), Double)
                        NO2points.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, NO2Min))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, NO2Max))
                    End If
                End If
            End If

            If CheckBoxNO3.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("NO3Statut")) AndAlso paramEauARecup(i)("NO3Statut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("NO3Statut")) Then
                    If Not IsDBNull(paramEauARecup(i)("NO3")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("NO3"), Double)
                        NO3points.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, NO3Min))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, NO3Max))
                    End If
                End If
            End If


            ' Temperature is checked at load, so on first display this block usually decides the
            ' counter by itself.
            If CheckBoxTemp.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("tempStatut")) AndAlso paramEauARecup(i)("tempStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("tempStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("temp")) AndAlso Not IsDBNull(paramEauARecup(i)("temp")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("temp"), Double)
                        Tempopoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, tempMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, tempMax))
                    End If
                End If
            End If

            ' PO4 follows the common pattern with its stored value plotted directly.
            If CheckBoxPO4.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("PO4Statut")) AndAlso paramEauARecup(i)("PO4Statut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("PO4Statut")) Then
                    If Not IsDBNull(paramEauARecup(i)("PO4")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("PO4"), Double)
                        PO4points.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, PO4Min))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, PO4Max))
                    End If
                End If
            End If

            ' Densité, salinité, calcium and alcalin run the same way in both water types. In
            ' fresh water their boxes are hidden, but a box still checked would still be plotted.
            If CheckBoxDensite.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("DensiteStatut")) AndAlso paramEauARecup(i)("DensiteStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("DensiteStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Densite")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Densite"), Double)
                        Densitepoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, DensiteMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, DensiteMax))
                    End If
                End If
            End If

            If CheckBoxSalinite.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("SaliniteStatut")) AndAlso paramEauARecup(i)("SaliniteStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("SaliniteStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Salinite")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Salinite"), Double)
                        Salinitepoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, SaliniteMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, SaliniteMax))
                    End If
                End If
            End If

            If CheckBoxCalcium.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("CalciumStatut")) AndAlso paramEauARecup(i)("CalciumStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("CalciumStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Calcium")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Calcium"), Double)
                        Calciumpoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, CalciumMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, CalciumMax))
                    End If
                End If
            End If

            If CheckBoxAlcalin.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("AlcalinStatut")) AndAlso paramEauARecup(i)("AlcalinStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("AlcalinStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Alcalin")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Alcalin"), Double)
                        Alcalinpoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, AlcalinMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, AlcalinMax))
                    End If
                End If
            End If

            ' Magnesium is visible in both layouts, so it can be plotted for any aquarium.
            If CheckBoxMagnesium.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("MagnesiumStatut")) AndAlso paramEauARecup(i)("MagnesiumStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("MagnesiumStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Magnesium")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Magnesium"), Double)
                        Magnesiumpoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, MagnesiumMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, MagnesiumMax))
                    End If
                End If
            End If

            ' Potassium is shown only in the fresh-water layout, but is read the same way
            ' regardless.
            If CheckBoxPotassium.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("PotassiumStatut")) AndAlso paramEauARecup(i)("PotassiumStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("PotassiumStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Potassium")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Potassium"), Double)
                        Potassiumpoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, PotassiumMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, PotassiumMax))
                    End If
                End If
            End If

            ' Silicate's visibility is not changed at load, so it depends on the designer in both
            ' layouts.
            If CheckBoxSilicate.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("SilicateStatut")) AndAlso paramEauARecup(i)("SilicateStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("SilicateStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Silicate")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Silicate"), Double)
                        Silicatepoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, SilicateMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, SilicateMax))
                    End If
                End If
            End If

            ' Chlorine is hidden for sea water and shown for fresh water; the reading logic is the
            ' same for both.
            If CheckBoxChlore.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("ChloreStatut")) AndAlso paramEauARecup(i)("ChloreStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("ChloreStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Chlore")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Chlore"), Double)
                        Chlorepoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, ChloreMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, ChloreMax))
                    End If
                End If
            End If

            ' Strontium, iode and bore are hidden at load only for fresh water.
            If CheckBoxStrontium.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("StrontiumStatut")) AndAlso paramEauARecup(i)("StrontiumStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("StrontiumStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Strontium")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Strontium"), Double)
                        Strontiumpoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, StrontiumMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, StrontiumMax))
                    End If
                End If
            End If

            If CheckBoxIode.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("IodeStatut")) AndAlso paramEauARecup(i)("IodeStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("IodeStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Iode")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Iode"), Double)
                        Iodepoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, IodeMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, IodeMax))
                    End If
                End If
            End If

            If CheckBoxBore.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("BoreStatut")) AndAlso paramEauARecup(i)("BoreStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("BoreStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Bore")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Bore"), Double)
                        Borepoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, BoreMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, BoreMax))
                    End If
                End If
            End If

            ' Redox is positioned at load only in the fresh-water layout.
            If CheckBoxRedox.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("RedoxStatut")) AndAlso paramEauARecup(i)("RedoxStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("RedoxStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Redox")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Redox"), Double)
                        Redoxpoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, RedoxMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, RedoxMax))
                    End If
                End If
            End If

            If CheckBoxCuivre.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("CuivreStatut")) AndAlso paramEauARecup(i)("CuivreStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("CuivreStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Cuivre")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Cuivre"), Double)
                        Cuivrepoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, CuivreMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, CuivreMax))
                    End If
                End If
            End If

            ' Conductivity is the last parameter of the row; after it the loop moves to the next,
            ' later date.
            If CheckBoxConductivite.Checked Then
                nbElementCochés += 1
                If (Not IsDBNull(paramEauARecup(i)("ConductiviteStatut")) AndAlso paramEauARecup(i)("ConductiviteStatut").ToString() = "Actif") OrElse IsDBNull(paramEauARecup(i)("ConductiviteStatut")) Then
                    If Not IsDBNull(paramEauARecup(i)("Conductivite")) Then
                        valeurPourGraph = CType(paramEauARecup(i)("Conductivite"), Double)
                        Conductivitepoints.Add(New ZedGraph.PointPair(dateGraph, valeurPourGraph))
                        graphValueMinList.Add(New ZedGraph.PointPair(dateGraph, ConductiviteMin))
                        graphValueMaxList.Add(New ZedGraph.PointPair(dateGraph, ConductiviteMax))
                    End If
                End If
            End If

        Next

        ' These hold only the last min, max and mean curves added, so the styling after the curves
        ' applies to that last trio alone.
        Dim lineMinItem As ZedGraph.LineItem = Nothing
        Dim lineMaxItem As ZedGraph.LineItem = Nothing
        ' Stays Nothing when no block passes the counter test, which is what the styling check
        ' relies on.
        Dim lineMoyItem As ZedGraph.LineItem = Nothing

        'type de graph
        myPane.XAxis.Type = ZedGraph.AxisType.Date
        ' Removes the curves of the previous build. Without it, every toggle would stack another
        ' copy of each curve on the pane.
        myPane.CurveList.Clear()

        ' Créer une courbe Temperature
        If CheckBoxTemp.Checked Then
            ' A checked box always gets its value curve, even with an empty point list, so its
            ' legend entry still appears.
            myPane.AddCurve("°C", Tempopoints, Color.Lime, ZedGraph.SymbolType.Circle)
            ' Reference lines are drawn only when the contribution counter equals the row count.
            ' Example: 5 rows with only temperature checked give 5 = 5, so min, max and mean
            ' appear. With temperature and pH both checked the counter can reach 10, and the lines
            ' are skipped. With zero rows the test is 0 = 0 for every checked box.
            If nbElementCochés = paramEauARecup.Length Then
                ' The min and max curves use the shared lists, which in the matching case hold
                ' this parameter's bounds at each contributing date.
                lineMinItem = myPane.AddCurve("Température min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Température max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                ' Mean line: at every X of the min list it places the first min and first max
                ' averaged, (min(0) + max(0)) / 2, giving a flat line. Example: bounds 24 and 28
                ' give 26 at every date. With empty lists the loop does not run.
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                ' Mean line in green, with red min/max, so the three reference lines stand apart
                ' from the value curve.
                lineMoyItem = myPane.AddCurve("Température moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If

        End If

        ' Every other parameter repeats the temperature block: a value curve with its own colour
        ' and symbol, then the reference lines under the same counter test.
        If CheckBoxPH.Checked Then
            ' Créer une courbe PH
            myPane.AddCurve("pH", PHpoints, Color.Black, ZedGraph.SymbolType.Circle)
            ' graphValueMoyList is not cleared between blocks. If two blocks pass the test, for
            ' instance KH and pH each contributing on half of 4 rows, the second mean curve also
            ' holds the first one's points.
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("PH min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("PH max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("PH moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If


        ' The GH point list can be shorter than the threshold lists, since GH adds bounds for
        ' every row but points only for rows with an active value.
        If CheckBoxGH.Checked Then
            ' Créer une courbe GH
            myPane.AddCurve("GH", GHpoints, Color.Red, ZedGraph.SymbolType.Diamond)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("GH min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("GH max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("GH moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        ' KH's counter and bounds move together with its points, so a KH-only chart draws
        ' reference lines only when every row has an active KH.
        If CheckBoxKH.Checked Then
            ' Créer une courbe KH
            myPane.AddCurve("KH", KHpoints, Color.OrangeRed, ZedGraph.SymbolType.XCross)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("KH min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("KH max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("KH moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        ' NH3 curve drawn in green with plus symbols.
        If CheckBoxNH3.Checked Then
            ' Créer une courbe NH3
            myPane.AddCurve("NH3", NH3points, Color.Green, ZedGraph.SymbolType.Plus)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("NH3 min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("NH3 max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("NH3 moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxNO2.Checked Then
            ' Créer une courbe NO2
            myPane.AddCurve("NO2", NO2points, Color.Orange, ZedGraph.SymbolType.Square)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("NO2 min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("NO2 max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("NO2 moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxNO3.Checked Then
            ' Créer une courbe NO3
            myPane.AddCurve("NO3", NO3points, Color.Blue, ZedGraph.SymbolType.Star)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("NO3 min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("NO3 max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("NO3 moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxO2.Checked Then
            ' Créer une courbe O2
            myPane.AddCurve("O2", O2points, Color.Lime, ZedGraph.SymbolType.UserDefined)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("O2 min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("O2 max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("O2 moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        ' CO2 points skip rows whose stored CO2 is 0, so this curve can have fewer points than its
        ' reference lines.
        If CheckBoxCO2.Checked Then
            ' Créer une courbe CO2
            myPane.AddCurve("CO2", CO2points, Color.Navy, ZedGraph.SymbolType.Triangle)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("CO2 min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("CO2 max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("CO2 moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxFe.Checked Then
            ' Créer une courbe Fer
            myPane.AddCurve("Fe", Fepoints, Color.Violet, ZedGraph.SymbolType.TriangleDown)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Fer min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Fer max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Fer moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        ' PO4 uses SymbolType.None, so it is drawn as a bare line with no markers at the readings.
        If CheckBoxPO4.Checked Then
            ' Créer une courbe PO4
            myPane.AddCurve("PO4", PO4points, Color.Silver, ZedGraph.SymbolType.None)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("PO4 min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("PO4 max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("PO4 moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        ' Densité labels its reference lines in French with accents, unlike its value curve label.
        If CheckBoxDensite.Checked Then
            ' Créer une courbe Densité
            myPane.AddCurve("Densite", Densitepoints, Color.RoyalBlue, ZedGraph.SymbolType.Star)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Densité min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Densité max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Densité moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxSalinite.Checked Then
            ' Créer une courbe Salinite
            myPane.AddCurve("Salinite", Salinitepoints, Color.Purple, ZedGraph.SymbolType.XCross)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Salinité min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Salinité max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Salinité moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxCalcium.Checked Then
            ' Créer une courbe Calcium
            myPane.AddCurve("Calcium", Calciumpoints, Color.SlateGray, ZedGraph.SymbolType.Diamond)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Calcium min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Calcium max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Calcium moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxAlcalin.Checked Then
            ' Créer une courbe Alcalin
            myPane.AddCurve("Alcalin", Alcalinpoints, Color.SandyBrown, ZedGraph.SymbolType.Triangle)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Alcalin min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Alcalin max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Alcalin moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        ' Magnesium's value curve is red, the same colour as the min/max lines.
        If CheckBoxMagnesium.Checked Then
            ' Créer une courbe Magnesium
            myPane.AddCurve("Magnesium", Magnesiumpoints, Color.Red, ZedGraph.SymbolType.Star)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Magnésium min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Magnésium max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Magnésium moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxPotassium.Checked Then
            ' Créer une courbe Potassium
            myPane.AddCurve("Potassium", Potassiumpoints, Color.Navy, ZedGraph.SymbolType.Diamond)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Potassium min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Potassium max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Potassium moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxSilicate.Checked Then
            ' Créer une courbe Silicate
            myPane.AddCurve("Silicate", Silicatepoints, Color.Navy, ZedGraph.SymbolType.Diamond)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Silicate min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Silicate max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Silicate moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxChlore.Checked Then
            ' Créer une courbe Chlore
            myPane.AddCurve("Chlore", Chlorepoints, Color.Olive, ZedGraph.SymbolType.Plus)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Chlore min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Chlore max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Chlore moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxStrontium.Checked Then
            ' Créer une courbe Strontium
            myPane.AddCurve("Strontium", Strontiumpoints, Color.Pink, ZedGraph.SymbolType.Star)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Strontium min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Strontium max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Strontium moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxIode.Checked Then
            ' Créer une courbe Iode
            myPane.AddCurve("Iode", Iodepoints, Color.Violet, ZedGraph.SymbolType.Triangle)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Iode min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Iode max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Iode moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxBore.Checked Then
            ' Créer une courbe Bore
            myPane.AddCurve("Bore", Borepoints, Color.Lime, ZedGraph.SymbolType.TriangleDown)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Bore min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Bore max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Bore moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        ' Redox uses the same navy diamond style as potassium and silicate.
        If CheckBoxRedox.Checked Then
            ' Créer une courbe Redox
            myPane.AddCurve("Redox", Redoxpoints, Color.Navy, ZedGraph.SymbolType.Diamond)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Redox min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Redox max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Redox moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxCuivre.Checked Then
            ' Créer une courbe Cuivre
            myPane.AddCurve("Cuivre", Cuivrepoints, Color.OrangeRed, ZedGraph.SymbolType.TriangleDown)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Cuivre min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Cuivre max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Cuivre moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        If CheckBoxConductivite.Checked Then
            ' Créer une courbe Conductivite
            myPane.AddCurve("Conductivite", Conductivitepoints, Color.Black, ZedGraph.SymbolType.Square)
            If nbElementCochés = paramEauARecup.Length Then
                lineMinItem = myPane.AddCurve("Conductivité min", graphValueMinList, Color.Red, ZedGraph.SymbolType.None)
                lineMaxItem = myPane.AddCurve("Conductivité max", graphValueMaxList, Color.Red, ZedGraph.SymbolType.None)
                For i = 0 To graphValueMaxList.Count - 1
                    graphValueMoyList.Add(New ZedGraph.PointPair(graphValueMinList(i).X, (graphValueMinList(0).Y + graphValueMaxList(0).Y) / 2))
                Next
                lineMoyItem = myPane.AddCurve("Conductivité moyenne", graphValueMoyList, Color.Green, ZedGraph.SymbolType.None)
            End If
        End If

        ' Styling applies only when some block drew reference lines. lineMoyItem is set in the
        ' same branches as the other two, so it is also assigned here. Only the last trio added
        ' gets width-2 lines and white-filled size-8 symbols.
        If Not IsNothing(lineMinItem) AndAlso Not IsNothing(lineMaxItem) Then
            lineMinItem.Symbol.Size = 8
            lineMinItem.Symbol.Fill = New ZedGraph.Fill(Color.White)
            lineMinItem.Line.Width = 2

            lineMaxItem.Symbol.Size = 8
            lineMaxItem.Symbol.Fill = New ZedGraph.Fill(Color.White)
            lineMaxItem.Line.Width = 2

            lineMoyItem.Symbol.Size = 8
            lineMoyItem.Symbol.Fill = New ZedGraph.Fill(Color.White)
            lineMoyItem.Line.Width = 2
        End If

        ' Gradient fills at 45 degrees: the chart area runs from white to light goldenrod, the
        ' outer pane from white to a pale blue.
        myPane.Chart.Fill = New ZedGraph.Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)

        myPane.Fill = New ZedGraph.Fill(Color.White, Color.FromArgb(220, 220, 255), 45.0F)

        ' Vertical zoom is off, so only the date axis can be zoomed. Point values appear as
        ' tooltips when the mouse hovers a point.
        zgc.IsEnableVZoom = False
        zgc.IsShowPointValues = True
        ' AxisChange recomputes the axis ranges from the new curves and must run before Refresh,
        ' or the previous scale would be kept.
        zgc.AxisChange()
        ' Force a redraw
        zgc.Refresh()

    End Sub

#End Region

#Region "IFormBase implementation"

    ''' <summary>
    ''' Required by IFormBase. The chart is rebuilt only from Form_Load and the check box handler,
    ''' not through this call.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData
    End Sub

#End Region

End Class
