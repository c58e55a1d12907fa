' Plots the active water-parameter readings of the tap-water table as a ZedGraph chart against
' date, with one curve for each ticked checkbox. CreateChart selects the active rows of
' mainForm.Bdd1.ParametreEauConduite and passes them to ChargeParametreEauConduiteTemp with
' mainForm.BddTemp1's table. It then reads the points from BddTemp1's rows, filling one point list
' per parameter and adding the curves. Form_Load ticks pH and draws the chart. Every checkbox
' change calls CreateChart again, which rebuilds every list and clears the old curves, so no chart
' state carries over between calls.
Imports PrideLio.FonctionsPrideLio
Imports ZedGraph
Imports Obmetor.Common.FonctionsCommunes
Imports Obmetor.Common.ConstantesCommunes
Imports System.Math

''' <summary>
''' The form implements IFormBase so the rest of the program can treat it like its other forms. Its
''' only state is the checkbox values, which CreateChart reads on every call.
''' </summary>
Public Class frmParametresEauConduiteGraphique
    Implements PrideLio.Presentation.IFormBase

#Region "ZEDGRAPH"
    ''' <summary>
    ''' Builds the whole chart in one pass. It queries the rows, converts each row into points for
    ''' the ticked parameters, replaces the pane's curves, then rescales and repaints zgc. It is
    ''' safe to call repeatedly because it starts from new lists and clears CurveList before adding
    ''' curves.
    ''' </summary>
    Private Sub CreateChart(ByVal zgc As ZedGraphControl)
        Dim myPane As GraphPane = zgc.GraphPane

        myPane.Title.Text = "Paramètres de l'eau de conduite"
        myPane.XAxis.Title.Text = My.Resources.libDate
        myPane.YAxis.Title.Text = My.Resources.libValeurs

        ' Liste des tableaux
        Dim list1 As List(Of PointPair) = New PointPairList
        ' The list numbers don't follow the plotting order. list1 is O2, list2 CO2, list3 Fe,
        ' list4 GH, list5 NO3, list6 NO2, list7 NH3, list8 KH, list9 Conductivite, list10
        ' Silicate, list11 pH, list12 Chlore, list13 PO4, list14 Cuivre, list15 Potassium and
        ' list16 Magnesium.
        Dim list2 As List(Of PointPair) = New PointPairList
        Dim list3 As List(Of PointPair) = New PointPairList
        Dim list4 As List(Of PointPair) = New PointPairList
        Dim list5 As List(Of PointPair) = New PointPairList
        Dim list6 As List(Of PointPair) = New PointPairList
        Dim list7 As List(Of PointPair) = New PointPairList
        Dim list8 As List(Of PointPair) = New PointPairList
        Dim list9 As List(Of PointPair) = New PointPairList
        Dim list10 As List(Of PointPair) = New PointPairList
        Dim list11 As List(Of PointPair) = New PointPairList
        Dim list12 As List(Of PointPair) = New PointPairList
        Dim list13 As List(Of PointPair) = New PointPairList
        Dim list14 As List(Of PointPair) = New PointPairList
        Dim list15 As List(Of PointPair) = New PointPairList
        Dim list16 As List(Of PointPair) = New PointPairList

        ' Liste des valeurs
        Dim o2, date1, gh, co2, pho, pointsY As Double
        Dim KH As Double
        Dim dateTempTime As DateTime
        Dim drparametreEau As DataRow()

        ' The filter keeps only rows whose statut is 'Actif', and the "date ASC" sort gives each
        ' curve its points in time order.
        drparametreEau = mainForm.Bdd1.ParametreEauConduite.Select("statut ='Actif'", "date ASC")
        ChargeParametreEauConduiteTemp(mainForm.BddTemp1.ParametreEauConduite, drparametreEau)
        ' The same filter and sort are run again on BddTemp1's table, so the loop reads those rows
        ' rather than the Bdd1 rows selected above.
        drparametreEau = mainForm.BddTemp1.ParametreEauConduite.Select("statut ='Actif'", "date ASC")

        ' If no rows match, the loop never runs. The ticked curves are still added, but they are
        ' empty.
        For i As Integer = 0 To drparametreEau.Length - 1
            dateTempTime = CDate(drparametreEau(i).Item("date"))
            ' Only year, month and day are kept, so two readings on the same day share one X
            ' value. For example, 14:30 and 09:00 on the same date both map to that date's XLDate.
            date1 = New XDate(dateTempTime.Year, dateTempTime.Month, dateTempTime.Day).XLDate

            'GH
            If CheckBoxGH.Checked Then
                ' A parameter's value is used when its status column is DBNull or equals "Actif".
                ' Any other status, such as "Inactif", skips this parameter for this row only, and
                ' the other parameters of the row are still read.
                If (Not IsDBNull(drparametreEau(i).Item("GHStatut")) AndAlso drparametreEau(i).Item("GHStatut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("GHStatut")) Then
                    If Not IsDBNull(drparametreEau(i).Item("GH")) Then
                        If Not IsDBNull(drparametreEau(i).Item("unitGH")) Then
                            ' A GH value in DGH is used as it is. In MGL it is divided by
                            ' 17.85714, so 35.7 becomes about 2.0. Any other non-null unit is
                            ' divided by 1.7848. A null unit leaves the value unchanged.
                            If drparametreEau(i).Item("unitGH").ToString = DGH Then
                                gh = CDbl(drparametreEau(i).Item("GH"))
                            ElseIf drparametreEau(i).Item("unitGH").ToString = MGL Then
                                gh = CDbl(drparametreEau(i).Item("GH")) / 17.85714
                            Else
                                gh = CDbl(drparametreEau(i).Item("GH")) / 1.7848
                            End If
                        Else
                            gh = CDbl(drparametreEau(i).Item("GH"))
                        End If
                        ' CDbl is not guarded here. A GH value that can't be converted raises an
                        ' exception out of CreateChart rather than just skipping the point.
                        list4.Add(New PointPair(date1, gh))
                    End If
                End If
            End If

            'KH
            Dim uniteKH As String = String.Empty
            Dim texteKH As String = String.Empty
            ' Unlike GH, the KH value is read whatever the state of its checkbox. Only adding the
            ' point depends on CheckBoxKH, and uniteKH and texteKH set here are read by the CO2
            ' block.
            If (Not IsDBNull(drparametreEau(i).Item("KHStatut")) AndAlso drparametreEau(i).Item("KHStatut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("KHStatut")) Then
                If Not IsDBNull(drparametreEau(i).Item("KH")) Then
                    If Not IsDBNull(drparametreEau(i).Item("unitKH")) Then
                        ' KH follows the same three-way unit conversion as GH. texteKH receives
                        ' the converted number as text, and KH keeps it as a Double for plotting.
                        If drparametreEau(i).Item("unitKH").ToString = DKH Then
                            KH = CDbl(drparametreEau(i).Item("KH"))
                            texteKH = drparametreEau(i).Item("KH").ToString
                        ElseIf drparametreEau(i).Item("unitKH").ToString = MGL Then
                            KH = CDbl(drparametreEau(i).Item("KH")) / 17.85714
                            texteKH = (CDbl(drparametreEau(i).Item("KH")) / 17.85714).ToString
                        Else
                            KH = CDbl(drparametreEau(i).Item("KH")) / 1.7848
                            texteKH = (CDbl(drparametreEau(i).Item("KH")) / 1.7848).ToString
                        End If
                        ' uniteKH keeps the row's raw unit, and DKH is assumed when the unit is
                        ' null. The CO2 block chooses its divisor from this value.
                        uniteKH = drparametreEau(i).Item("unitKH").ToString
                    Else
                        KH = CDbl(drparametreEau(i).Item("KH"))
                        texteKH = drparametreEau(i).Item("KH").ToString
                        uniteKH = DKH
                    End If
                    If CheckBoxKH.Checked Then
                        ' KH is declared outside the loop. A point is only added here, inside the
                        ' branch that has just set KH for this row, so a value from an earlier row
                        ' is never plotted.
                        list8.Add(New PointPair(date1, KH))
                    End If
                End If
            End If

            'PH
            Dim textePH As String = String.Empty
            ' pH is also read regardless of its checkbox, and the text is kept in textePH for the
            ' CO2 block. Because textePH is declared inside the loop, it is empty whenever this
            ' row has no usable pH.
            If (Not IsDBNull(drparametreEau(i).Item("PHStatut")) AndAlso drparametreEau(i).Item("PHStatut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("PHStatut")) Then
                If Not IsDBNull(drparametreEau(i).Item("PH")) Then
                    ' The pH value is plotted as read, with no unit conversion.
                    pho = CDbl(drparametreEau(i).Item("PH"))
                    textePH = drparametreEau(i).Item("PH").ToString
                    If CheckBoxPH.Checked Then
                        list11.Add(New PointPair(date1, pho))
                    End If
                End If
            End If

            ' O2 and every parameter after it share one pattern: the checkbox is ticked, the
            ' status is DBNull or "Actif", and the value is not DBNull. No unit conversion is
            ' applied.
            If CheckBoxO2.Checked Then
                If (Not IsDBNull(drparametreEau(i).Item("O2Statut")) AndAlso drparametreEau(i).Item("O2Statut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("O2Statut")) Then
                    If Not IsDBNull(drparametreEau(i).Item("O2")) Then
                        o2 = CDbl(drparametreEau(i).Item("O2"))
                        list1.Add(New PointPair(date1, o2))
                    End If
                End If
            End If

            ' CO2 is handled only when its box is ticked. texteCO2 is declared inside this block,
            ' so it starts empty for every row.
            If CheckBoxCO2.Checked Then
                Dim texteCO2 As String = String.Empty
                If ((Not IsDBNull(drparametreEau(i).Item("CO2Statut"))) AndAlso (drparametreEau(i).Item("CO2Statut").ToString = "Actif")) OrElse IsDBNull(drparametreEau(i).Item("CO2Statut")) Then
                    ' The text estimate is built only when the CO2 column is DBNull or zero. CDbl
                    ' on ToString raises an exception for a non-numeric CO2 value.
                    If IsDBNull(drparametreEau(i).Item("CO2")) OrElse CDbl(drparametreEau(i).Item("CO2").ToString) = 0 Then
                        If textePH <> String.Empty AndAlso CDbl(textePH) <> 0 Then
                            If texteKH <> String.Empty AndAlso CDbl(texteKH) <> 0 Then
                                If uniteKH = DKH Then
                                    ' The estimate is 3 × KH × 10^(7 − pH), formatted with "F" to
                                    ' two decimals. For example, KH 4 with pH 7 gives 3 × 4 × 1 =
                                    ' 12.00, and with pH 6.5 gives 3 × 4 × 3.162 ≈ 37.95.
                                    texteCO2 = (3 * CDbl(texteKH) * (10 ^ (7 - CDbl(textePH)))).ToString("F")
                                ElseIf uniteKH = MGL Then
                                    texteCO2 = (3 * (CDbl(texteKH) / 17.85714) * (10 ^ (7 - CDbl(textePH)))).ToString("F")
                                Else
                                    texteCO2 = (3 * (CDbl(texteKH) / 1.7848) * (10 ^ (7 - CDbl(textePH)))).ToString("F")
                                End If
                            End If
                        End If
                    Else
                        drparametreEau(i).Item("CO2").ToString()
                    End If
                Else
                    ' When the CO2 status is neither DBNull nor "Actif", the same estimate is
                    ' built from pH and KH. If there is no usable pH, texteCO2 is set back to
                    ' empty.
                    If textePH <> String.Empty AndAlso CDbl(textePH) <> 0 Then
                        If texteKH <> String.Empty AndAlso CDbl(texteKH) <> 0 Then
                            If uniteKH = DKH Then
                                texteCO2 = (3 * CDbl(texteKH) * (10 ^ (7 - CDbl(textePH)))).ToString("F")
                            ElseIf uniteKH = MGL Then
                                texteCO2 = (3 * (CDbl(texteKH) / 17.85714) * (10 ^ (7 - CDbl(textePH)))).ToString("F")
                            Else
                                texteCO2 = (3 * (CDbl(texteKH) / 1.7848) * (10 ^ (7 - CDbl(textePH)))).ToString("F")
                            End If
                        End If
                    Else
                        texteCO2 = String.Empty
                    End If
                End If

                ' The plotted CO2 point always comes from the CO2 column itself, whatever its
                ' status. A DBNull or non-numeric CO2 makes CDbl throw, and the Catch swallows it,
                ' so that row adds no CO2 point.
                Try
                    co2 = CDbl(drparametreEau(i).Item("CO2"))
                    list2.Add(New PointPair(date1, co2))
                Catch ex As Exception
                End Try

            End If

            If CheckBoxFe.Checked Then
                If (Not IsDBNull(drparametreEau(i).Item("FeStatut")) AndAlso drparametreEau(i).Item("FeStatut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("FeStatut")) Then
                    If Not IsDBNull(drparametreEau(i).Item("Fe")) Then
                        ' pointsY is a scratch value reused by each of the remaining parameters.
                        ' It is overwritten before every Add, so nothing leaks from one parameter
                        ' to the next.
                        pointsY = CDbl(drparametreEau(i).Item("Fe"))
                        list3.Add(New PointPair(date1, pointsY))
                    End If
                End If
            End If

            If CheckBoxNH3.Checked Then
                If (Not IsDBNull(drparametreEau(i).Item("NH3Statut")) AndAlso drparametreEau(i).Item("NH3Statut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("NH3Statut")) Then
                    If Not IsDBNull(drparametreEau(i).Item("NH3")) Then
                        pointsY = CDbl(drparametreEau(i).Item("NH3"))
                        list7.Add(New PointPair(date1, pointsY))
                    End If
                End If
            End If

            If CheckBoxNO2.Checked Then
                If (Not IsDBNull(drparametreEau(i).Item("NO2Statut")) AndAlso drparametreEau(i).Item("NO2Statut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("NO2Statut")) Then
                    If Not IsDBNull(drparametreEau(i).Item("NO2")) Then
                        pointsY = CDbl(drparametreEau(i).Item("NO2"))
                        list6.Add(New PointPair(date1, pointsY))
                    End If
                End If
            End If

            If CheckBoxNO3.Checked Then
                If (Not IsDBNull(drparametreEau(i).Item("NO3Statut")) AndAlso drparametreEau(i).Item("NO3Statut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("NO3Statut")) Then
                    If Not IsDBNull(drparametreEau(i).Item("NO3")) Then
                        pointsY = CDbl(drparametreEau(i).Item("NO3"))
                        list5.Add(New PointPair(date1, pointsY))
                    End If
                End If
            End If

            If CheckBoxPO4.Checked Then
                If (Not IsDBNull(drparametreEau(i).Item("PO4Statut")) AndAlso drparametreEau(i).Item("PO4Statut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("PO4Statut")) Then
                    If Not IsDBNull(drparametreEau(i).Item("PO4")) Then
                        pointsY = CDbl(drparametreEau(i).Item("PO4"))
                        list13.Add(New PointPair(date1, pointsY))
                    End If
                End If
            End If

            If CheckBoxMagnesium.Checked Then
                If (Not IsDBNull(drparametreEau(i).Item("MagnesiumStatut")) AndAlso drparametreEau(i).Item("MagnesiumStatut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("MagnesiumStatut")) Then
                    If Not IsDBNull(drparametreEau(i).Item("Magnesium")) Then
                        pointsY = CDbl(drparametreEau(i).Item("Magnesium"))
                        list16.Add(New PointPair(date1, pointsY))
                    End If
                End If
            End If

            If CheckBoxPotassium.Checked Then
                If (Not IsDBNull(drparametreEau(i).Item("PotassiumStatut")) AndAlso drparametreEau(i).Item("PotassiumStatut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("PotassiumStatut")) Then
                    If Not IsDBNull(drparametreEau(i).Item("Potassium")) Then
                        pointsY = CDbl(drparametreEau(i).Item("Potassium"))
                        list15.Add(New PointPair(date1, pointsY))
                    End If
                End If
            End If

            If CheckBoxSilicate.Checked Then
                If (Not IsDBNull(drparametreEau(i).Item("SilicateStatut")) AndAlso drparametreEau(i).Item("SilicateStatut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("SilicateStatut")) Then
                    If Not IsDBNull(drparametreEau(i).Item("Silicate")) Then
                        pointsY = CDbl(drparametreEau(i).Item("Silicate"))
                        list10.Add(New PointPair(date1, pointsY))
                    End If
                End If
            End If

            If CheckBoxChlore.Checked Then
                If (Not IsDBNull(drparametreEau(i).Item("ChloreStatut")) AndAlso drparametreEau(i).Item("ChloreStatut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("ChloreStatut")) Then
                    If Not IsDBNull(drparametreEau(i).Item("Chlore")) Then
                        pointsY = CDbl(drparametreEau(i).Item("Chlore"))
                        list12.Add(New PointPair(date1, pointsY))
                    End If
                End If
            End If

            If CheckBoxCuivre.Checked Then
                If (Not IsDBNull(drparametreEau(i).Item("CuivreStatut")) AndAlso drparametreEau(i).Item("CuivreStatut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("CuivreStatut")) Then
                    If Not IsDBNull(drparametreEau(i).Item("Cuivre")) Then
                        pointsY = CDbl(drparametreEau(i).Item("Cuivre"))
                        list14.Add(New PointPair(date1, pointsY))
                    End If
                End If
            End If

            If CheckBoxConductivite.Checked Then
                If (Not IsDBNull(drparametreEau(i).Item("ConductiviteStatut")) AndAlso drparametreEau(i).Item("ConductiviteStatut").ToString = "Actif") OrElse IsDBNull(drparametreEau(i).Item("ConductiviteStatut")) Then
                    If Not IsDBNull(drparametreEau(i).Item("Conductivite")) Then
                        pointsY = CDbl(drparametreEau(i).Item("Conductivite"))
                        list9.Add(New PointPair(date1, pointsY))
                    End If
                End If
            End If
        Next

        ' A curve is added only for a ticked box, so the legend lists exactly the ticked
        ' parameters. Each curve has a fixed colour and symbol.
        With myPane
            ' With a Date axis, the X values built from XDate.XLDate are shown as calendar dates.
            .XAxis.Type = AxisType.Date
            ' Clearing the curves first stops each rebuild from stacking new curves on top of the
            ' previous ones.
            .CurveList.Clear()

            'PH
            If CheckBoxPH.Checked Then
                .AddCurve("pH", list11, Color.Black, SymbolType.Circle)
            End If

            'GH
            If CheckBoxGH.Checked Then
                .AddCurve("GH", list4, Color.Red, SymbolType.Diamond)
            End If

            'KH
            If CheckBoxKH.Checked Then
                .AddCurve("KH", list8, Color.OrangeRed, SymbolType.XCross)
            End If

            'NHNH3
            If CheckBoxNH3.Checked Then
                .AddCurve("NH3", list7, Color.Green, SymbolType.Plus)
            End If

            'NO2
            If CheckBoxNO2.Checked Then
                .AddCurve("NO2", list6, Color.Orange, SymbolType.Square)
            End If

            'NO3
            If CheckBoxNO3.Checked Then
                .AddCurve("NO3", list5, Color.Blue, SymbolType.Star)
            End If

            'O2
            If CheckBoxO2.Checked Then
                .AddCurve("O2", list1, Color.Lime, SymbolType.UserDefined)
            End If

            'CO2
            If CheckBoxCO2.Checked Then
                .AddCurve("CO2", list2, Color.Navy, SymbolType.Triangle)
            End If

            'Fe
            If CheckBoxFe.Checked Then
                .AddCurve("Fe", list3, Color.Violet, SymbolType.TriangleDown)
            End If

            'PO4 
            If CheckBoxPO4.Checked Then
                .AddCurve("PO4", list13, Color.Silver, SymbolType.None)
            End If

            'Magnesium 
            If CheckBoxMagnesium.Checked Then
                .AddCurve("Magnesium", list16, Color.Red, SymbolType.Star)
            End If

            'Potassium 
            If CheckBoxPotassium.Checked Then
                .AddCurve("Potassium", list15, Color.Navy, SymbolType.Diamond)
            End If

            'Silicate 
            If CheckBoxSilicate.Checked Then
                .AddCurve("Silicate", list10, Color.Navy, SymbolType.Diamond)
            End If

            'Chlore
            If CheckBoxChlore.Checked Then
                .AddCurve("Chlore", list12, Color.Olive, SymbolType.Plus)
            End If

            'Cuivre 
            If CheckBoxCuivre.Checked Then
                .AddCurve("Cuivre", list14, Color.OrangeRed, SymbolType.TriangleDown)
            End If

            'Conductivite
            If CheckBoxConductivite.Checked Then
                .AddCurve("Conductivite", list9, Color.Black, SymbolType.Square)
            End If

            ' Both fills are gradients from white at 45 degrees. The first fills the plotting
            ' area, and the second fills the pane around it.
            .Chart.Fill = New Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)
            .Fill = New Fill(Color.White, Color.FromArgb(220, 220, 255), 45.0F)
        End With

        ' Vertical zoom is turned off, so zooming only narrows the date range. IsShowPointValues
        ' shows a point's values when the mouse hovers over it.
        zgc.IsEnableVZoom = False
        zgc.IsShowPointValues = True
        ' AxisChange recomputes the axis ranges from the new curves. It has to run before Refresh,
        ' or the repaint would use the previous data's scale.
        zgc.AxisChange()
        zgc.Refresh()

    End Sub
#End Region

    ''' <summary>
    ''' F1 or the help button passes the page name "Parametre_de_l'eau_conduite" to
    ''' ExecuteShellWiki, with an empty second argument.
    ''' </summary>
    Private Sub FrmParametresEauGraphique_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Parametre_de_l'eau_conduite", String.Empty)
    End Sub

    ''' <summary>
    ''' If CheckBoxPH starts unticked, setting it here raises CheckedChanged, and that handler
    ''' builds the chart once. The explicit CreateChart call below then builds it again, which also
    ''' covers the case where pH was already ticked.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'gestion des checkbox
        CheckBoxPH.Checked = True

        CreateChart(ZedGraphControl1)

        ' The form is made visible before Design runs with EventType.Display.
        Me.Visible = True
        Design(EventType.Display)

    End Sub

    Private Sub BtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        ' Close ends the form and leaves the shared tables loaded by CreateChart in place.
        Me.Close()
    End Sub

    Private Sub Frm_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint

    End Sub
    Private Sub Design(ByVal evenenement As EventType)

    End Sub

    ''' <summary>
    ''' One handler serves all sixteen parameter checkboxes. Any tick or untick re-runs CreateChart
    ''' in full, including the table queries and the ChargeParametreEauConduiteTemp call, not just
    ''' the changed curve.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPH.CheckedChanged, CheckBoxO2.CheckedChanged, CheckBoxKH.CheckedChanged, CheckBoxNO3.CheckedChanged, CheckBoxNO2.CheckedChanged, CheckBoxNH3.CheckedChanged, CheckBoxGH.CheckedChanged, CheckBoxFe.CheckedChanged, CheckBoxCO2.CheckedChanged, CheckBoxPO4.CheckedChanged, CheckBoxMagnesium.CheckedChanged, CheckBoxSilicate.CheckedChanged, CheckBoxPotassium.CheckedChanged, CheckBoxChlore.CheckedChanged, CheckBoxCuivre.CheckedChanged, CheckBoxConductivite.CheckedChanged
        CreateChart(ZedGraphControl1)
    End Sub

    ''' <summary>
    ''' RefreshData is the IFormBase entry point. Its argument is not read here.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements PrideLio.Presentation.IFormBase.RefreshData

    End Sub
End Class
