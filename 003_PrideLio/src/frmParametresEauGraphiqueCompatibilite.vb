' Draws a compatibility chart for one aquarium, comparing the measured water values with what each
' active fish or plant species there tolerates. Form_Load reads the public input fields, which the
' caller must set before the form loads, and then calls CreateChartPoissons or CreateChartPlantes.
' Each builder gets the distinct scientific names from mainForm.Bdd1 and looks up each name's
' temperature, pH and GH limits in mainForm.BddTemp1. Each range becomes a hi-low bar at that
' species' x position, and the measured values become flat lines across every position. GH is
' first converted to DGH so that it can be compared with the GH limits.
Imports ZedGraph
Imports PrideLio.Presentation
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes

Public Class frmParametresEauGraphiqueCompatibilite
    Inherits FormBase
    Implements IFormBase


    ''' <summary>
    ''' Builds the fish chart on the given control. Three index-aligned structures share one x
    ''' position per species: the bar lists pplTemp, pplpH and pplGH, the measured-value arrays, and
    ''' the label array noms. Position 0 and the last position are empty padding.
    ''' </summary>
    Private Sub CreateChartPoissons(ByVal zgc As ZedGraphControl)
        ' create a reference to the GraphPane
        Dim myPane As GraphPane = zgc.GraphPane

        ' Set the Title
        myPane.Title.Text = "Graphique de compatibilité"
        myPane.XAxis.Title.Text = "Poissons"
        myPane.YAxis.Title.Text = "Valeurs"

        ' Keeps only active fish of this aquarium whose name is not the indeterminate one. The
        ' rows are sorted by nomSci, so rows with the same name sit next to each other, which the
        ' de-duplication loop below needs.
        Dim rvRowEspece() As DataRow = mainForm.Bdd1.Poisson.Select("nomSci <> '" + INDETERMINE_FR + "' and statut ='Actif' and numIdAqua ='" & inputNumIdAqua & "'", "nomSci ASC")
        ' Clone copies only the schema, so this table starts empty and receives one row per
        ' distinct scientific name.
        Dim dtTempEspeces As DataTable = mainForm.Bdd1.Poisson.Clone
        Dim nomSciCourantEspece As String = String.Empty
        Dim i As Integer

        ' The loop compares each row only with the previous name, so it removes duplicates only
        ' because the rows are sorted. For example, names A, A, B import the first A and then B.
        For i = 0 To rvRowEspece.Length - 1 Step +1
            If rvRowEspece(i).Item("nomSci").ToString <> nomSciCourantEspece Then
                nomSciCourantEspece = rvRowEspece(i).Item("nomSci").ToString
                dtTempEspeces.ImportRow(rvRowEspece(i))
            End If
        Next

        Dim drTempDataTempEspeces() As DataRow = dtTempEspeces.Select

        ' VB array bounds are upper indexes, so each array has Length+2 slots: slot 0 for left
        ' padding, slots 1..n for species and slot n+1 for right padding. With 3 species, indexes
        ' run 0 to 4.
        Dim tempEspeces(drTempDataTempEspeces.Length + 1) As Double
        Dim pHEspeces(drTempDataTempEspeces.Length + 1) As Double
        Dim GHEspeces(drTempDataTempEspeces.Length + 1) As Double
        Dim noms(drTempDataTempEspeces.Length + 1) As String

        Dim drTempLimites() As DataRow

        Dim pplTemp As PointPairList = New PointPairList()
        Dim pplpH As PointPairList = New PointPairList()
        Dim pplGH As PointPairList = New PointPairList()

        ' index is both the x position and the next slot to fill. It starts at 1 because slot 0 is
        ' padding, and it rises only for species that are plotted.
        Dim index As Integer = 1

        ' Slot 0 of each measured array also gets the measured value, so the flat line starts at
        ' the left padding.
        tempEspeces(0) = inputTemp
        pHEspeces(0) = inputpH

        ' GH is compared in DGH. MGL is divided, e.g. 178.5714 / 17.85714 = 10. Any other unit is
        ' divided by 1.7848, e.g. 17.848 / 1.7848 = 10.
        If inputUnitGH = DGH Then
            GHEspeces(0) = inputGH
        ElseIf inputUnitGH = MGL Then
            GHEspeces(0) = inputGH / 17.85714
        Else
            GHEspeces(0) = inputGH / 1.7848
        End If

        ' A zero-height bar at x=0 fills the padding slot, so the n-th point of each list lines up
        ' with noms(n).
        pplTemp.Add(0, 0, 0)
        pplpH.Add(0, 0, 0)
        pplGH.Add(0, 0, 0)

        noms(0) = String.Empty
        For i = 0 To drTempDataTempEspeces.Length - 1 Step +1
            If drTempDataTempEspeces(i).Item("nomSci").ToString <> INDETERMINE_FR Then
                ' Spaces become line breaks, so that a genus and species name stack on separate
                ' lines of the rotated x-axis label.
                noms(index) = drTempDataTempEspeces(i).Item("nomSci").ToString.Replace(" ", ControlChars.NewLine)
                ' Apostrophes are doubled because a single quote would end the DataTable filter
                ' literal. Only the first matching limits row is used.
                drTempLimites = mainForm.BddTemp1.lstPoissons.Select("nomSci ='" & drTempDataTempEspeces(i).Item("nomSci").ToString.Replace("'", "''") & "'")
                If drTempLimites.Length <> 0 Then
                    If Not Convert.IsDBNull(drTempLimites(0).Item("tempMin")) AndAlso Not Convert.IsDBNull(drTempLimites(0).Item("tempMax")) Then
                        ' When min equals max, the bar would have zero height, so it is widened by
                        ' 0.1 on each side. For example, a pH range of 7 to 7 is drawn from 6.9 to
                        ' 7.1.
                        If CDbl(drTempLimites(0).Item("tempMin")) = CDbl(drTempLimites(0).Item("tempMax")) Then
                            pplTemp.Add(index, CDbl(drTempLimites(0).Item("tempMin")) - 0.1, CDbl(drTempLimites(0).Item("tempMax")) + 0.1)
                        Else
                            pplTemp.Add(index, CDbl(drTempLimites(0).Item("tempMin")), CDbl(drTempLimites(0).Item("tempMax")))
                        End If
                    End If
                    If Not Convert.IsDBNull(drTempLimites(0).Item("pHMin")) AndAlso Not Convert.IsDBNull(drTempLimites(0).Item("pHMax")) Then
                        If CDbl(drTempLimites(0).Item("pHMin")) = CDbl(drTempLimites(0).Item("pHMax")) Then
                            pplpH.Add(index, CDbl(drTempLimites(0).Item("pHMin")) - 0.1, CDbl(drTempLimites(0).Item("pHMax")) + 0.1)
                        Else
                            pplpH.Add(index, CDbl(drTempLimites(0).Item("pHMin")), CDbl(drTempLimites(0).Item("pHMax")))
                        End If
                    End If
                    If Not Convert.IsDBNull(drTempLimites(0).Item("GHMin")) AndAlso Not Convert.IsDBNull(drTempLimites(0).Item("GHMax")) Then
                        If CDbl(drTempLimites(0).Item("GHMin")) = CDbl(drTempLimites(0).Item("GHMax")) Then
                            pplGH.Add(index, CDbl(drTempLimites(0).Item("GHMin")) - 0.1, CDbl(drTempLimites(0).Item("GHMax")) + 0.1)
                        Else
                            pplGH.Add(index, CDbl(drTempLimites(0).Item("GHMin")), CDbl(drTempLimites(0).Item("GHMax")))
                        End If
                    End If
                End If
                ' Each list must hold exactly one point per index. If the species has no limits
                ' row or a null bound, nothing was added above, so Count still equals index and a
                ' Missing point fills the gap. Example: at index 2 with no limits row,
                ' pplTemp.Count is 2 and a gap is added at x=2.
                If pplTemp.Count = index Then pplTemp.Add(index, PointPair.Missing, PointPair.Missing)
                If pplpH.Count = index Then pplpH.Add(index, PointPair.Missing, PointPair.Missing)
                If pplGH.Count = index Then pplGH.Add(index, PointPair.Missing, PointPair.Missing)

                ' The same measured value goes into every species slot, so each measured series
                ' draws as a horizontal line across the bars.
                tempEspeces(index) = inputTemp
                pHEspeces(index) = inputpH
                If inputUnitGH = DGH Then
                    GHEspeces(index) = inputGH
                ElseIf inputUnitGH = MGL Then
                    GHEspeces(index) = inputGH / 17.85714
                Else
                    GHEspeces(index) = inputGH / 1.7848
                End If

                index += 1
            End If
        Next

        ' The right padding slot also gets the measured values and an empty label, so the lines
        ' reach the last position.
        tempEspeces(index) = inputTemp
        pHEspeces(index) = inputpH
        If inputUnitGH = DGH Then
            GHEspeces(index) = inputGH
        ElseIf inputUnitGH = MGL Then
            GHEspeces(index) = inputGH / 17.85714
        Else
            GHEspeces(index) = inputGH / 1.7848
        End If
        noms(index) = String.Empty


        ' Each bar list draws as a filled hi-low bar from its low to its high value, in the same
        ' colour as the matching measured line.
        Dim myBarTemp As BarItem = myPane.AddHiLowBar("Température", pplTemp, Color.Red)
        myBarTemp.Bar.Fill = New Fill(Color.Red, Color.White, Color.Red)
        Dim myBarpH As BarItem = myPane.AddHiLowBar("pH", pplpH, Color.Blue)
        myBarpH.Bar.Fill = New Fill(Color.Blue, Color.White, Color.Blue)
        Dim myBarGH As BarItem = myPane.AddHiLowBar("GH", pplGH, Color.Green)
        myBarGH.Bar.Fill = New Fill(Color.Green, Color.White, Color.Green)

        ' The x values are Nothing, so each measured point is placed by its position in the array,
        ' which follows the same slot order as the bars and noms.
        Dim myLineTemp As LineItem = myPane.AddCurve("Température mesurée", Nothing, tempEspeces, Color.Red, SymbolType.None)
        Dim myLinepH As LineItem = myPane.AddCurve("pH mesuré", Nothing, pHEspeces, Color.Blue, SymbolType.None)
        Dim myLineGH As LineItem = myPane.AddCurve("GH mesuré", Nothing, GHEspeces, Color.Green, SymbolType.None)

        ' The curves were created with SymbolType.None, so these symbol settings set only the size
        ' and fill, and the width-2 line is what is seen.
        myLineTemp.Symbol.Size = 8
        myLineTemp.Symbol.Fill = New Fill(Color.White)
        myLineTemp.Line.Width = 2
        myLinepH.Symbol.Size = 8
        myLinepH.Symbol.Fill = New Fill(Color.White)
        myLinepH.Line.Width = 2
        myLineGH.Symbol.Size = 8
        myLineGH.Symbol.Fill = New Fill(Color.White)
        myLineGH.Line.Width = 2

        ' Set the bar width
        myPane.BarSettings.ClusterScaleWidth = 0.1
        ' Turning off the automatic cluster width keeps the fixed 0.1 set just above. Without
        ' this, ZedGraph would compute its own width.
        myPane.BarSettings.ClusterScaleWidthAuto = False

        'Ceci permet de rapprocher sur l'axe des x le centre des barres
        myPane.XAxis.Type = AxisType.Text
        ' On a text axis, each point sits on an ordinal tick and its label comes from TextLabels.
        ' Putting the major tics between labels lets the dashed grid separate neighbouring
        ' species.
        myPane.XAxis.MajorTic.IsBetweenLabels = True

        ' Vertical pan and zoom are disabled, so the y range stays as AxisChange computes it.
        ' Horizontal pan and zoom are still allowed.
        zgc.IsEnableVPan = False
        zgc.IsEnableVZoom = False

        'Permet d'afficher les noms des espèces
        myPane.XAxis.Scale.TextLabels = noms
        ' Small text turned 90 degrees makes room for the multi-line species names under narrow
        ' bars.
        myPane.XAxis.Scale.FontSpec.Size = 7
        myPane.XAxis.Scale.FontSpec.Angle = 90
        ' This repeats the text-axis type already set above. The value is the same.
        myPane.XAxis.Type = AxisType.Text

        'Permet de changer le vibrage du graphique
        myPane.Chart.Fill = New Fill(Color.White, Color.FromArgb(255, 255, 166), 90.0F)
        ' Make the graph pane: white-blue
        myPane.Fill = New Fill(Color.FromArgb(250, 250, 255))

        ' Automatic min and max let AxisChange fit the x range to all slots, padding included.
        myPane.XAxis.Scale.MinAuto = True
        myPane.XAxis.Scale.MaxAuto = True

        'Modification des grilles pour plus facilement faire le rapprochement avec la barre

        myPane.XAxis.MajorGrid.IsVisible = True
        ' Only the vertical grid is drawn, as black dashed lines at the major tics, to help match
        ' each bar with its name. The Y grid colour is set even though that grid stays hidden.
        myPane.YAxis.MajorGrid.IsVisible = False
        myPane.XAxis.MajorGrid.Color = Color.Black
        myPane.XAxis.MajorGrid.DashOff = 1
        myPane.XAxis.MajorGrid.DashOn = 2
        myPane.XAxis.MajorGrid.PenWidth = 1
        myPane.YAxis.MajorGrid.Color = Color.Blue
        ' AxisChange recomputes the scale ranges from every curve and bar added above, so it must
        ' run after they are added and before Refresh redraws the control.
        zgc.AxisChange()

        ' Refresh the GraphControl  
        zgc.Refresh()

    End Sub

    ''' <summary>
    ''' Builds the plant chart the same way as the fish chart, but uses the Plante table and the
    ''' lstPlantes limits. Its bar spacing is set with minimum gaps instead of a fixed cluster
    ''' width.
    ''' </summary>
    Private Sub CreateChartPlantes(ByVal zgc As ZedGraphControl)
        ' create a reference to the GraphPane
        Dim myPane As GraphPane = zgc.GraphPane

        ' Set the Title
        myPane.Title.Text = "Graphique de compatibilité"
        myPane.XAxis.Title.Text = "Plantes"
        myPane.YAxis.Title.Text = "Valeurs"

        ' Same filter and sort as for fish. The nomSci order is what lets the next loop drop
        ' adjacent duplicate names.
        Dim rvRowEspece() As DataRow = mainForm.Bdd1.Plante.Select("nomSci <> '" + INDETERMINE_FR + "' and statut ='Actif' and numIdAqua ='" & inputNumIdAqua & "'", "nomSci ASC")
        Dim dtTempEspeces As DataTable = mainForm.Bdd1.Plante.Clone
        Dim nomSciCourantEspece As String = String.Empty
        Dim i As Integer

        For i = 0 To rvRowEspece.Length - 1 Step +1
            If rvRowEspece(i).Item("nomSci").ToString <> nomSciCourantEspece Then
                nomSciCourantEspece = rvRowEspece(i).Item("nomSci").ToString
                dtTempEspeces.ImportRow(rvRowEspece(i))
            End If
        Next

        Dim drTempDataTempEspeces() As DataRow = dtTempEspeces.Select

        Dim tempEspeces(drTempDataTempEspeces.Length + 1) As Double
        Dim pHEspeces(drTempDataTempEspeces.Length + 1) As Double
        Dim GHEspeces(drTempDataTempEspeces.Length + 1) As Double
        Dim noms(drTempDataTempEspeces.Length + 1) As String

        Dim drTempLimites() As DataRow

        Dim pplTemp As PointPairList = New PointPairList()
        Dim pplpH As PointPairList = New PointPairList()
        Dim pplGH As PointPairList = New PointPairList()

        Dim index As Integer = 1

        tempEspeces(0) = inputTemp
        pHEspeces(0) = inputpH

        ' GH is compared in DGH. MGL is divided, e.g. 178.5714 / 17.85714 = 10. Any other unit is
        ' divided by 1.7848, e.g. 17.848 / 1.7848 = 10.
        If inputUnitGH = DGH Then
            GHEspeces(0) = inputGH
        ElseIf inputUnitGH = MGL Then
            GHEspeces(0) = inputGH / 17.85714
        Else
            GHEspeces(0) = inputGH / 1.7848
        End If

        pplTemp.Add(0, 0, 0)
        pplpH.Add(0, 0, 0)
        pplGH.Add(0, 0, 0)

        noms(0) = String.Empty
        For i = 0 To drTempDataTempEspeces.Length - 1 Step +1
            If drTempDataTempEspeces(i).Item("nomSci").ToString <> INDETERMINE_FR Then
                noms(index) = drTempDataTempEspeces(i).Item("nomSci").ToString.Replace(" ", ControlChars.NewLine)
                ' Looks up the plant limits by the name with apostrophes escaped. Every later bar
                ' uses only the first matching row.
                drTempLimites = mainForm.BddTemp1.lstPlantes.Select("nomSci ='" & drTempDataTempEspeces(i).Item("nomSci").ToString.Replace("'", "''") & "'")
                If drTempLimites.Length <> 0 Then
                    If Not Convert.IsDBNull(drTempLimites(0).Item("tempMin")) AndAlso Not Convert.IsDBNull(drTempLimites(0).Item("tempMax")) Then
                        If CDbl(drTempLimites(0).Item("tempMin")) = CDbl(drTempLimites(0).Item("tempMax")) Then
                            pplTemp.Add(index, CDbl(drTempLimites(0).Item("tempMin")) - 0.1, CDbl(drTempLimites(0).Item("tempMax")) + 0.1)
                        Else
                            pplTemp.Add(index, CDbl(drTempLimites(0).Item("tempMin")), CDbl(drTempLimites(0).Item("tempMax")))
                        End If
                    End If
                    If Not Convert.IsDBNull(drTempLimites(0).Item("pHMin")) AndAlso Not Convert.IsDBNull(drTempLimites(0).Item("pHMax")) Then
                        If CDbl(drTempLimites(0).Item("pHMin")) = CDbl(drTempLimites(0).Item("pHMax")) Then
                            pplpH.Add(index, CDbl(drTempLimites(0).Item("pHMin")) - 0.1, CDbl(drTempLimites(0).Item("pHMax")) + 0.1)
                        Else
                            pplpH.Add(index, CDbl(drTempLimites(0).Item("pHMin")), CDbl(drTempLimites(0).Item("pHMax")))
                        End If
                    End If
                    If Not Convert.IsDBNull(drTempLimites(0).Item("GHMin")) AndAlso Not Convert.IsDBNull(drTempLimites(0).Item("GHMax")) Then
                        If CDbl(drTempLimites(0).Item("GHMin")) = CDbl(drTempLimites(0).Item("GHMax")) Then
                            pplGH.Add(index, CDbl(drTempLimites(0).Item("GHMin")) - 0.1, CDbl(drTempLimites(0).Item("GHMax")) + 0.1)
                        Else
                            pplGH.Add(index, CDbl(drTempLimites(0).Item("GHMin")), CDbl(drTempLimites(0).Item("GHMax")))
                        End If
                    End If
                End If
                ' Adds a gap point when no bar was added, keeping one point per index so that
                ' later plants stay under their own labels.
                If pplTemp.Count = index Then pplTemp.Add(index, PointPair.Missing, PointPair.Missing)
                If pplpH.Count = index Then pplpH.Add(index, PointPair.Missing, PointPair.Missing)
                If pplGH.Count = index Then pplGH.Add(index, PointPair.Missing, PointPair.Missing)

                tempEspeces(index) = inputTemp
                pHEspeces(index) = inputpH
                If inputUnitGH = DGH Then
                    GHEspeces(index) = inputGH
                ElseIf inputUnitGH = MGL Then
                    GHEspeces(index) = inputGH / 17.85714
                Else
                    GHEspeces(index) = inputGH / 1.7848
                End If

                index += 1
            End If
        Next

        tempEspeces(index) = inputTemp
        pHEspeces(index) = inputpH
        If inputUnitGH = DGH Then
            GHEspeces(index) = inputGH
        ElseIf inputUnitGH = MGL Then
            GHEspeces(index) = inputGH / 17.85714
        Else
            GHEspeces(index) = inputGH / 1.7848
        End If
        noms(index) = String.Empty


        Dim myBarTemp As BarItem = myPane.AddHiLowBar("Température", pplTemp, Color.Red)
        myBarTemp.Bar.Fill = New Fill(Color.Red, Color.White, Color.Red)
        Dim myBarpH As BarItem = myPane.AddHiLowBar("pH", pplpH, Color.Blue)
        myBarpH.Bar.Fill = New Fill(Color.Blue, Color.White, Color.Blue)
        Dim myBarGH As BarItem = myPane.AddHiLowBar("GH", pplGH, Color.Green)
        myBarGH.Bar.Fill = New Fill(Color.Green, Color.White, Color.Green)

        Dim myLineTemp As LineItem = myPane.AddCurve("Température mesurée", Nothing, tempEspeces, Color.Red, SymbolType.None)
        Dim myLinepH As LineItem = myPane.AddCurve("pH mesuré", Nothing, pHEspeces, Color.Blue, SymbolType.None)
        Dim myLineGH As LineItem = myPane.AddCurve("GH mesuré", Nothing, GHEspeces, Color.Green, SymbolType.None)

        myLineTemp.Symbol.Size = 8
        myLineTemp.Symbol.Fill = New Fill(Color.White)
        myLineTemp.Line.Width = 2
        myLinepH.Symbol.Size = 8
        myLinepH.Symbol.Fill = New Fill(Color.White)
        myLinepH.Line.Width = 2
        myLineGH.Symbol.Size = 8
        myLineGH.Symbol.Fill = New Fill(Color.White)
        myLineGH.Line.Width = 2

        ' Set the bar width
        myPane.BarSettings.MinBarGap = 0.1F
        ' Minimum gaps leave ZedGraph to size the bars inside these spacings, unlike the fixed
        ' width used in the fish chart.
        myPane.BarSettings.MinClusterGap = 1.0F

        'Ceci permet de rapprocher sur l'axe des x le centre des barres
        myPane.XAxis.Type = AxisType.Text
        myPane.XAxis.MajorTic.IsBetweenLabels = True

        zgc.IsEnableVPan = False
        zgc.IsEnableVZoom = False

        'Permet d'afficher les noms des espèces
        myPane.XAxis.Scale.TextLabels = noms
        myPane.XAxis.Scale.FontSpec.Size = 7
        myPane.XAxis.Scale.FontSpec.Angle = 90
        myPane.XAxis.Type = AxisType.Text

        'Permet de changer le vibrage du graphique
        myPane.Chart.Fill = New Fill(Color.White, Color.FromArgb(255, 255, 166), 90.0F)
        ' Make the graph pane: white-blue
        myPane.Fill = New Fill(Color.FromArgb(250, 250, 255))

        myPane.XAxis.Scale.MinAuto = True
        myPane.XAxis.Scale.MaxAuto = True

        'Modification des grilles pour plus facilement faire le rapprochement avec la barre

        myPane.XAxis.MajorGrid.IsVisible = True
        myPane.YAxis.MajorGrid.IsVisible = False
        myPane.XAxis.MajorGrid.Color = Color.Black
        myPane.XAxis.MajorGrid.DashOff = 1
        myPane.XAxis.MajorGrid.DashOn = 2
        myPane.XAxis.MajorGrid.PenWidth = 1
        myPane.YAxis.MajorGrid.Color = Color.Blue
        zgc.AxisChange()

        ' Refresh the GraphControl  
        zgc.Refresh()

    End Sub


    ''' <summary>
    ''' Pressing help opens the shared wiki page about water analyses.
    ''' </summary>
    Private Sub FrmParametresEauGraphiqueCompatibilite_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles MyBase.HelpRequested

        FonctionsCommunes.ExecuteShellWiki("Analyses_de_l'eau", System.String.Empty)

    End Sub

    ''' <summary>
    ''' The fish and plant checks are independent exact matches on the uppercase words. Any other
    ''' value of inputPoissonsPlantes draws no chart, and the form still becomes visible.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        If inputPoissonsPlantes = "POISSONS" Then

            ' Takes the first aquarium row matching inputNumIdAqua and compares its type with the
            ' translated sea-water type. If no row matches, indexing (0) throws. The eauDeMer flag
            ' is set only on the fish path.
            If mainForm.Bdd1.Aquarium.Select("numIdAqua=" & inputNumIdAqua)(0).Item("type").ToString = TypeAquaEnFrancais(My.Resources.aquaEauDeMer) Then
                eauDeMer = True
            Else
                eauDeMer = False
            End If
            Me.CreateChartPoissons(ZedGraphControl1)
        End If

        If inputPoissonsPlantes = "PLANTES" Then
            Me.CreateChartPlantes(ZedGraphControl1)
        End If

        ' The form is made visible only after the chart has been built.
        Me.Visible() = True

        Me.Design(EventType.Load)

    End Sub

    Private Sub BtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    Private Sub Frm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

    End Sub


    Private Sub Design(ByVal evenenement As EventType)
    End Sub

    Public Sub RefreshData(ByVal objet As Object) Implements IFormBase.RefreshData
    End Sub

    ''' <summary>
    ''' Public inputs that the caller sets before showing the form. Load and the chart builders read
    ''' them, and nothing in this class changes them.
    ''' </summary>
    Public inputNomAqua As String = String.Empty
    ''' <summary>
    ''' The aquarium id is put into filter strings, quoted in the species filters and unquoted in
    ''' the Aquarium lookup.
    ''' </summary>
    Public inputNumIdAqua As String = String.Empty
    Public inputPoissonsPlantes As String = String.Empty
    Public inputTemp As Double = 0
    Public inputpH As Double = 0
    ''' <summary>
    ''' The GH value is in the unit named by inputUnitGH. The builders divide it by 17.85714 for MGL
    ''' and by 1.7848 for any unit other than DGH.
    ''' </summary>
    Public inputGH As Double = 0
    Public inputUnitGH As String = String.Empty
    Private eauDeMer As Boolean = False

End Class
