Imports System.ComponentModel
Imports Obmetor.Common
Imports PrideLio.Presentation

Partial Public Class FrmParametresEauListe
    Inherits FormBase
    Implements IFormBase

#Region "Affichage"

    ''' <summary>
    ''' Rebuilds the measurement grid for the aquarium selected in cbxAquarium. It sets the columns
    ''' for the tank type, derives CO2 and sea-water alkalinity where needed, restores the user's
    ''' sort order and marks out-of-range readings in red. Each call starts from an empty grid, so
    ''' colours from an earlier aquarium never carry over.
    ''' </summary>
    Public Sub AfficheListeParametreEau()

        ' Without a selected aquarium the method does nothing. The grid, the group box title and
        ' the selection keep whatever they showed before.
        If cbxAquarium.SelectedValue IsNot Nothing Then
            ' The current sort column and direction must be read here, before Rows.Clear below, so
            ' the same order can be reapplied once the grid has been refilled.
            Dim sortedColumn As DataGridViewColumn = dgvMesures.SortedColumn
            ' SortOrder here is the grid's own enum, while the re-sort further down takes a
            ' ListSortDirection. The saved value is therefore translated by hand rather than
            ' passed straight back to Sort.
            Dim ordreTri As SortOrder = dgvMesures.SortOrder

            ' Only rows with statut 'Actif' for this aquarium are listed. The "date ASC" order
            ' only governs insertion, because the grid is sorted again after filling.
            Dim rowsParametreEau As DataRow() =
                mainForm.Bdd1.ParametreEau.Select(
                    "statut ='Actif' and numIdAqua=" & cbxAquarium.SelectedValue.ToString(), "date ASC")

            ' typeAqua is read once per call. It is used twice: for the column layout just below,
            ' and inside the loop for the sea-water alkalinity fallback. Every row of one refresh
            ' is therefore treated with the same tank type.
            Dim typeAqua As String

            ' This expects at least one Aquarium row with the selected numIdAqua. Indexing (0) on
            ' an empty result throws instead of falling back to a default type.
            typeAqua = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString())(0)("type").ToString()

            ' The stored type is compared with the French name of the sea-water resource. Every
            ' other type, including unknown ones, gets the freshwater column set.
            If (typeAqua = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer)) Then
                ' Chlorine and potassium are the only columns switched off for sea water. Their
                ' values are still passed to Rows.Add, so the hidden cells keep data that the
                ' highlighting pass can still read and colour.
                colChlore.Visible = False
                ' Visible only changes what is drawn. The column stays in the grid's column
                ' collection, so the argument positions in Rows.Add do not shift between the
                ' sea-water and freshwater layouts.
                colPotassium.Visible = False
                ' These sea-water columns are switched on together. Columns not set in either
                ' branch, such as copper, conductivity and silicate, keep the visibility set in
                ' the designer.
                colDensite.Visible = True
                ' Each Visible flag is set explicitly in both branches. Switching the combo box
                ' from a freshwater tank to a sea-water tank and back therefore restores the right
                ' layout, whatever the previous call left behind.
                colSalinite.Visible = True
                colCalcium.Visible = True
                ' The alkalinity column shows either the stored Alcalin value or, for sea water, a
                ' figure derived from KH inside the loop. The derived figure is only produced for
                ' the tank type whose layout shows this column.
                colAlcalin.Visible = True
                colMagnesium.Visible = True
                colStrontium.Visible = True
                colIode.Visible = True
                colBore.Visible = True
                ' Redox is set to True in both branches. After any call with a selected aquarium,
                ' the redox column is visible whatever its designer setting was.
                colRedox.Visible = True

                ' Both branches hide the comment column and let the date column take the spare
                ' width. The two layouts differ only in the parameter columns.
                CommentaireDataGridViewTextBoxColumn.Visible = False
                ' Fill makes the date column take whatever width the visible columns leave. When
                ' the parameter set changes with the tank type, the date column widens or narrows
                ' instead of leaving empty space at the right of the grid.
                DateDataGridViewTextBoxColumn.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            Else
                ' In freshwater, magnesium and redox stay visible as in sea water. Density,
                ' salinity, calcium, alkalinity, strontium, iodine and boron are hidden.
                colChlore.Visible = True
                ' Potassium and chlorine become visible for every type that does not equal the
                ' sea-water name. This includes an aquarium whose type text is empty or
                ' unrecognised.
                colPotassium.Visible = True

                ' Hiding density does not stop the loop from reading the Densite field. A
                ' freshwater row that has a density value still carries it in the hidden cell.
                colDensite.Visible = False
                colSalinite.Visible = False
                colCalcium.Visible = False
                ' Alkalinity is hidden in this layout. The KH-derived fallback in the loop only
                ' runs for sea water, so freshwater rows show only a stored alkalinity, and only
                ' in a hidden cell.
                colAlcalin.Visible = False
                ' Magnesium is assigned True in both branches. Keeping the assignment here means
                ' the freshwater layout does not depend on the sea-water branch having run on an
                ' earlier call.
                colMagnesium.Visible = True
                colStrontium.Visible = False
                colIode.Visible = False
                colBore.Visible = False
                colRedox.Visible = True


                ' The comment column stays hidden in both layouts. Rows.Add still fills it with
                ' the converted comment text, so the cell holds that text even though it is not
                ' displayed.
                CommentaireDataGridViewTextBoxColumn.Visible = False
                DateDataGridViewTextBoxColumn.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            End If

            ' The rows are cleared but the columns and their visibility are kept. SortedColumn was
            ' already saved, so clearing here does not lose the user's order.
            dgvMesures.Rows.Clear()
            ' These holders are declared once, outside the loop. Every branch below assigns each
            ' of them on every row, so no value leaks from one measurement into the next.
            Dim temp As String = String.Empty
            ' PH is held as display text, not as a number. The CO2 block parses it again with
            ' CDbl, which follows the current culture, so the stored text and the running culture
            ' must agree on the decimal separator for the number to come out as stored.
            Dim PH As String = String.Empty
            Dim GH As String = String.Empty
            Dim KH As String = String.Empty
            Dim NH3 As String = String.Empty
            Dim NO2 As String = String.Empty
            Dim NO3 As String = String.Empty
            Dim O2 As String = String.Empty
            ' CO2Read ends up in one of three forms: the stored text with ",00" removed, a
            ' computed value in "F" format, or an empty string. The highlighting pass later parses
            ' whichever form reached the cell.
            Dim CO2Read As String = String.Empty
            Dim fe As String = String.Empty

            Dim PO4 As String = String.Empty
            Dim densite As String = String.Empty
            Dim salinite As String = String.Empty

            Dim calcium As String = String.Empty
            Dim alcalin As String = String.Empty
            Dim magnesium As String = String.Empty
            Dim potassium As String = String.Empty
            Dim silicate As String = String.Empty

            Dim chlore As String = String.Empty
            Dim strontium As String = String.Empty
            Dim iode As String = String.Empty
            Dim bore As String = String.Empty
            Dim redox As String = String.Empty
            Dim cuivre As String = String.Empty
            Dim conductivte As String = String.Empty
            ' The values of unitKH and uniteGH go into the unit columns of the grid. The
            ' highlighting pass reads those cells, not these variables, when it chooses a unit
            ' conversion, and it does so after the grid has been sorted.
            Dim unitKH As String = String.Empty


            Dim uniteGH As String = String.Empty
            ' This holds the intermediate CO2 figure computed from pH and KH, not a converted KH.
            Dim newKH As Double

            ' With no active measurement this is -1, so the loop is skipped and the grid stays
            ' empty.
            Dim totalAfficher As Integer = rowsParametreEau.Length - 1
            ' One grid row is added per active measurement, in the order Select returned them.
            ' Grid row i matches rowsParametreEau(i) only until the sort below reorders the rows.
            ' The highlighting pass therefore has to read values back from the cells, as it does,
            ' rather than index the DataRow array.
            For i As Integer = 0 To totalAfficher


                ' A null status counts as active. Any other status value blanks the reading in the
                ' grid while the row itself is still listed.
                If IsDBNull(rowsParametreEau(i)("tempStatut")) OrElse
                       rowsParametreEau(i)("tempStatut").ToString() = "Actif" Then


                    ' The ",00" suffix is removed from the stored text, so "25,00" displays as
                    ' "25" while "25,50" is unchanged. This only has an effect when the number was
                    ' written with a comma as decimal separator.
                    temp = rowsParametreEau(i)("temp").ToString().Replace(",00", "")
                Else
                    ' An empty string, not DBNull, goes into the cell. The highlighting pass tests
                    ' exactly for String.Empty before parsing, so this blank makes temperature
                    ' skip its limit check.
                    temp = String.Empty
                End If

                ' PH must be filled before the CO2 block below, because CO2 is derived from this
                ' already-trimmed string.
                If IsDBNull(rowsParametreEau(i)("PHStatut")) OrElse
                    rowsParametreEau(i)("PHStatut").ToString() = "Actif" Then

                    ' For example, a stored "7,00" becomes "7", and CDbl("7") gives 7. Trimming
                    ' does not change the number the CO2 formula later reads from this string.
                    PH = rowsParametreEau(i)("PH").ToString().Replace(",00", "")
                Else
                    ' A blank pH makes the CO2 condition false, because that condition requires PH
                    ' to be non-empty before CDbl is applied to it.
                    PH = String.Empty
                End If

                ' GH and its unit each test GHStatut separately with the same rule on the same
                ' row. They therefore always agree on whether this row's GH counts as active.
                If IsDBNull(rowsParametreEau(i)("GHStatut")) OrElse
                    rowsParametreEau(i)("GHStatut").ToString() = "Actif" Then

                    ' The GH text goes straight to the grid. Unlike KH, it feeds no derived value,
                    ' so a change here affects only the GH cell and its highlighting.
                    GH = rowsParametreEau(i)("GH").ToString().Replace(",00", "")
                Else
                    GH = String.Empty
                End If

                ' The GH unit is read only when GH is active. An inactive GH or a null unit falls
                ' back to DGH, so the unit cell is never empty from a null.
                If IsDBNull(rowsParametreEau(i)("GHStatut")) OrElse
                    rowsParametreEau(i)("GHStatut").ToString() = "Actif" Then
                    ' When GH is active and its unit is null, the unit cell shows DGH. The
                    ' highlighting pass then treats the reading as degrees when it picks a
                    ' conversion against the limit unit.
                    If IsDBNull(rowsParametreEau(i)("UnitGH")) Then
                        uniteGH = ConstantesCommunes.DGH
                    Else

                        ' The stored unit text is used unchanged. Its exact spelling must equal
                        ' one of the DGH, MGL or TH constants for any unit-aware comparison below
                        ' to apply.
                        uniteGH = rowsParametreEau(i)("UnitGH").ToString()
                    End If
                Else
                    ' The default unit is still written next to a blank GH value. The highlighting
                    ' pass ignores it there, because the empty GH cell fails the first test of the
                    ' GH check.
                    uniteGH = ConstantesCommunes.DGH
                End If

                ' KH must also be filled before the CO2 block, which reads both KH and unitKH from
                ' this row.
                If IsDBNull(rowsParametreEau(i)("KHStatut")) OrElse
                    rowsParametreEau(i)("KHStatut").ToString() = "Actif" Then

                    ' A stored "0,00" becomes "0". The CO2 condition then sees CDbl(KH) = 0 and
                    ' skips the computation, so a zero KH never produces a computed CO2 figure.
                    KH = rowsParametreEau(i)("KH").ToString().Replace(",00", "")
                Else
                    KH = String.Empty
                End If

                ' The KH unit follows the same rule as GH. When inactive or null it is DKH, and
                ' that choice decides which divisor the CO2 formula uses.
                If IsDBNull(rowsParametreEau(i)("KHStatut")) OrElse
                    rowsParametreEau(i)("KHStatut").ToString() = "Actif" Then
                    ' Only the unit text decides the CO2 divisor. An active KH with a null unit is
                    ' therefore treated as dKH and used without conversion.
                    If IsDBNull(rowsParametreEau(i)("UnitKH")) Then
                        unitKH = ConstantesCommunes.DKH
                    Else
                        unitKH = rowsParametreEau(i)("UnitKH").ToString()
                    End If
                Else
                    ' When KH is inactive, the unit defaults to DKH but KH itself is blank. CO2
                    ' cannot then be computed, and the unit only affects the displayed unit cell.
                    unitKH = ConstantesCommunes.DKH
                End If

                ' NH3, NO2 and NO3 take no part in any derived value. Their text reaches the grid
                ' only through Rows.Add and is then checked against its own limits.
                If IsDBNull(rowsParametreEau(i)("NH3Statut")) OrElse
                    rowsParametreEau(i)("NH3Statut").ToString() = "Actif" Then

                    NH3 = rowsParametreEau(i)("NH3").ToString().Replace(",00", "")
                Else
                    NH3 = String.Empty
                End If

                If IsDBNull(rowsParametreEau(i)("NO2Statut")) OrElse
                    rowsParametreEau(i)("NO2Statut").ToString() = "Actif" Then

                    NO2 = rowsParametreEau(i)("NO2").ToString().Replace(",00", "")
                Else
                    NO2 = String.Empty
                End If

                If IsDBNull(rowsParametreEau(i)("NO3Statut")) OrElse
                    rowsParametreEau(i)("NO3Statut").ToString() = "Actif" Then

                    NO3 = rowsParametreEau(i)("NO3").ToString().Replace(",00", "")
                Else
                    NO3 = String.Empty
                End If

                If IsDBNull(rowsParametreEau(i)("O2Statut")) OrElse
                    rowsParametreEau(i)("O2Statut").ToString() = "Actif" Then

                    ' O2 is read before CO2 but is independent of it. Only PH and KH, both already
                    ' set above for this row, feed the CO2 figure.
                    O2 = rowsParametreEau(i)("O2").ToString().Replace(",00", "")
                Else
                    O2 = String.Empty
                End If

                ' When the CO2 status is active, a stored CO2 of zero is treated as "not measured"
                ' and replaced by a value computed from this row's pH and KH. Any non-zero stored
                ' value is shown as is.
                If IsDBNull(rowsParametreEau(i)("CO2Statut")) OrElse
                    rowsParametreEau(i)("CO2Statut").ToString() = "Actif" Then

                    ' The stored CO2 is compared as a number, so both "0" and "0,00" count as
                    ' zero. A stored "0,5" is non-zero and is shown as it stands instead of being
                    ' replaced.
                    If CDbl(rowsParametreEau(i)("CO2").ToString()) = 0 Then
                        ' The computation needs both pH and KH present and non-zero. Otherwise a
                        ' stored zero is shown as "0".
                        If (PH <> String.Empty AndAlso CDbl(PH) <> 0 AndAlso KH <> String.Empty AndAlso CDbl(KH) <> 0) Then
                            ' The three branches differ only in how KH is brought to dKH before
                            ' multiplying by 3 and by 10^(7 − pH). Each drop of one pH unit
                            ' multiplies the result by ten: KH 4 at pH 6 gives 3 × 4 × 10 = 120.
                            If unitKH = ConstantesCommunes.DKH Then
                                ' CO2 = 3 × KH(°dKH) × 10^(7 − pH). For example, KH 4 at pH 7
                                ' gives 3 × 4 × 1 = 12,00, and KH 4 at pH 6,5 gives 3 × 4 × 3,162
                                ' ≈ 37,95. "F" formats with two decimals in the current culture.
                                newKH = 3 * CDbl(KH) * (10 ^ (7 - CDbl(PH)))
                                ' The computed text is not passed through Replace(",00", "").
                                ' Where the current culture uses a comma, a computed 12 shows as
                                ' "12,00" while a stored 12 shows as "12".
                                CO2Read = newKH.ToString("F")
                            ElseIf unitKH = ConstantesCommunes.MGL Then
                                ' A KH in mg/L is first divided by 17.85714 to bring it to °dKH.
                                ' For example, 71,43 mg/L gives ≈ 4 °dKH, and then 12,00 at pH 7.
                                newKH = 3 * (CDbl(KH) / 17.85714) * (10 ^ (7 - CDbl(PH)))
                                ' The factor 17.85714 also appears in the GH and KH highlighting
                                ' conversions between degrees and mg/L. A change to it has to be
                                ' made in all those places together to keep display and limits
                                ' consistent.
                                CO2Read = newKH.ToString("F")
                            Else 'TAC
                                ' Any unit other than DKH or MGL is treated as TAC and divided by
                                ' 1.7848. For example, 7,14 gives ≈ 4 °dKH.
                                newKH = 3 * (CDbl(KH) / 1.7848) * (10 ^ (7 - CDbl(PH)))
                                ' The factor 1.7848 is the same one used further down to convert
                                ' TH and TAC readings to degrees when checking limits.
                                CO2Read = newKH.ToString("F")
                            End If
                        Else
                            ' This gives "0", matching how other zero readings look after ",00" is
                            ' removed.
                            CO2Read = "0,00".Replace(",00", "")
                        End If
                    Else
                        ' A non-zero stored CO2 is trimmed like other readings, so "15,00" shows
                        ' as "15". A measured value takes precedence over the computed one
                        ' whenever it is not zero.
                        CO2Read = rowsParametreEau(i)("CO2").ToString().Replace(",00", "")
                    End If
                Else
                    ' Even when CO2 is marked inactive, a value is still computed from pH and KH
                    ' when both are usable. The cell is blank only when the computation cannot
                    ' run.
                    If (PH <> String.Empty AndAlso CDbl(PH) <> 0 AndAlso KH <> String.Empty AndAlso CDbl(KH) <> 0) Then
                        ' This repeats the three unit branches of the active case. A change to any
                        ' formula has to be copied to both places to keep active and inactive rows
                        ' consistent.
                        If unitKH = ConstantesCommunes.DKH Then
                            ' For example, KH 4 at pH 7,5 gives 3 × 4 × 10^(−0,5) ≈ 3,79.
                            newKH = 3 * CDbl(KH) * (10 ^ (7 - CDbl(PH)))
                            CO2Read = newKH.ToString("F")
                        ElseIf unitKH = ConstantesCommunes.MGL Then
                            ' For example, 71,43 mg/L at pH 7,5 is about 4 °dKH and gives ≈ 3,79,
                            ' the same as the dKH case.
                            newKH = 3 * (CDbl(KH) / 17.85714) * (10 ^ (7 - CDbl(PH)))
                            CO2Read = newKH.ToString("F")
                        Else 'TAC
                            ' For example, TAC 7,14 at pH 8 gives 3 × (7,14 / 1,7848) × 0,1 ≈
                            ' 1,20.
                            newKH = 3 * (CDbl(KH) / 1.7848) * (10 ^ (7 - CDbl(PH)))
                            CO2Read = newKH.ToString("F")
                        End If

                    Else
                        ' A blank CO2 cell is skipped by the highlighting pass. An inactive CO2
                        ' row without a usable pH and KH is therefore never marked.
                        CO2Read = String.Empty
                    End If
                End If

                If IsDBNull(rowsParametreEau(i)("FeStatut")) OrElse
                    rowsParametreEau(i)("FeStatut").ToString() = "Actif" Then

                    ' Fe has no derived fallback. An inactive status simply leaves the cell empty,
                    ' and the Fe limit check is then skipped.
                    fe = rowsParametreEau(i)("Fe").ToString().Replace(",00", "")
                Else
                    fe = String.Empty
                End If

                If IsDBNull(rowsParametreEau(i)("PO4Statut")) OrElse
                    rowsParametreEau(i)("PO4Statut").ToString() = "Actif" Then

                    PO4 = rowsParametreEau(i)("PO4").ToString().Replace(",00", "")
                Else
                    PO4 = String.Empty
                End If

                If IsDBNull(rowsParametreEau(i)("DensiteStatut")) OrElse
                    rowsParametreEau(i)("DensiteStatut").ToString() = "Actif" Then

                    ' Density is read for every tank type. Only its column visibility depends on
                    ' the sea-water test made before the loop.
                    densite = rowsParametreEau(i)("Densite").ToString().Replace(",00", "")
                Else
                    densite = String.Empty
                End If

                If IsDBNull(rowsParametreEau(i)("SaliniteStatut")) OrElse
                    rowsParametreEau(i)("SaliniteStatut").ToString() = "Actif" Then

                    salinite = rowsParametreEau(i)("Salinite").ToString().Replace(",00", "")
                Else
                    salinite = String.Empty
                End If


                If IsDBNull(rowsParametreEau(i)("CalciumStatut")) OrElse
                    rowsParametreEau(i)("CalciumStatut").ToString() = "Actif" Then

                    calcium = rowsParametreEau(i)("Calcium").ToString().Replace(",00", "")
                Else
                    calcium = String.Empty
                End If

                ' Alkalinity is shown as stored when active. When inactive it is blank, except in
                ' sea water where it may be derived from KH.
                If IsDBNull(rowsParametreEau(i)("AlcalinStatut")) OrElse
                    rowsParametreEau(i)("AlcalinStatut").ToString() = "Actif" Then

                    ' An active Alcalin is shown even when it is zero. The KH-derived value
                    ' replaces only an inactive status, unlike CO2, where a stored zero triggers
                    ' the computation.
                    alcalin = rowsParametreEau(i)("Alcalin").ToString().Replace(",00", "")
                Else
                    ' This blank remains for every freshwater row. It also remains for sea-water
                    ' rows whose KH is inactive, null or not numeric.
                    alcalin = String.Empty
                    ' This sea-water fallback reads the raw KH column rather than the trimmed KH
                    ' string. It applies no unit conversion, so the divisor 2.8 is applied to
                    ' whatever unit KH was stored in.
                    If typeAqua = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer) Then

                        ' KHStatut is tested again here, and the trimmed KH string from above is
                        ' not consulted. The two paths agree on activity only because both apply
                        ' the same status rule.
                        If IsDBNull(rowsParametreEau(i)("KHStatut")) OrElse
                            rowsParametreEau(i)("KHStatut").ToString() = "Actif" Then
                            ' A null KH leaves alkalinity blank. An active-but-inactive mix is
                            ' also excluded, because KH must itself be active.
                            If Not IsDBNull(rowsParametreEau(i)("KH")) Then

                                ' Math.Round works on a Double, and the result is stored in a
                                ' Decimal. Its text carries at most two decimals, so the derived
                                ' alkalinity is never longer than, for example, 2,86.
                                Try
                                    ' KH / 2.8 is rounded to two decimals. For example, KH 8 gives
                                    ' 2,86, and KH 7 gives 2,5.
                                    Dim readonlyKH As Decimal =
                                            Math.Round(CDbl(rowsParametreEau(i)("KH").ToString()) / 2.8, 2)
                                    ' If KH cannot be converted to a number, the exception is
                                    ' swallowed and alkalinity stays blank.
                                    alcalin = readonlyKH.ToString
                                Catch ex As Exception

                                End Try

                            End If
                        End If

                    End If
                End If

                ' Magnesium is visible in both layouts. Like the other plain parameters, it is
                ' only read here and displayed, with no derived fallback.
                If IsDBNull(rowsParametreEau(i)("MagnesiumStatut")) OrElse
                    rowsParametreEau(i)("MagnesiumStatut").ToString() = "Actif" Then

                    magnesium = rowsParametreEau(i)("Magnesium").ToString().Replace(",00", "")
                Else
                    magnesium = String.Empty
                End If

                If IsDBNull(rowsParametreEau(i)("PotassiumStatut")) OrElse
                    rowsParametreEau(i)("PotassiumStatut").ToString() = "Actif" Then

                    potassium = rowsParametreEau(i)("Potassium").ToString().Replace(",00", "")
                Else
                    potassium = String.Empty
                End If

                If IsDBNull(rowsParametreEau(i)("SilicateStatut")) OrElse
                    rowsParametreEau(i)("SilicateStatut").ToString() = "Actif" Then

                    silicate = rowsParametreEau(i)("Silicate").ToString().Replace(",00", "")
                Else
                    silicate = String.Empty
                End If


                If IsDBNull(rowsParametreEau(i)("ChloreStatut")) OrElse
                    rowsParametreEau(i)("ChloreStatut").ToString() = "Actif" Then

                    chlore = rowsParametreEau(i)("Chlore").ToString().Replace(",00", "")
                Else
                    chlore = String.Empty
                End If

                ' Strontium, iodine and boron are shown only in the sea-water layout. They are
                ' still read for every row, so their cells are filled in freshwater too.
                If IsDBNull(rowsParametreEau(i)("StrontiumStatut")) OrElse
                    rowsParametreEau(i)("StrontiumStatut").ToString() = "Actif" Then

                    strontium = rowsParametreEau(i)("Strontium").ToString().Replace(",00", "")
                Else
                    strontium = String.Empty
                End If

                If IsDBNull(rowsParametreEau(i)("IodeStatut")) OrElse
                    rowsParametreEau(i)("IodeStatut").ToString() = "Actif" Then

                    iode = rowsParametreEau(i)("Iode").ToString().Replace(",00", "")
                Else
                    iode = String.Empty
                End If


                If IsDBNull(rowsParametreEau(i)("BoreStatut")) OrElse
                    rowsParametreEau(i)("BoreStatut").ToString() = "Actif" Then

                    bore = rowsParametreEau(i)("Bore").ToString().Replace(",00", "")
                Else
                    bore = String.Empty
                End If

                If IsDBNull(rowsParametreEau(i)("RedoxStatut")) OrElse
                    rowsParametreEau(i)("RedoxStatut").ToString() = "Actif" Then

                    redox = rowsParametreEau(i)("Redox").ToString().Replace(",00", "")
                Else
                    redox = String.Empty
                End If

                If IsDBNull(rowsParametreEau(i)("CuivreStatut")) OrElse
                    rowsParametreEau(i)("CuivreStatut").ToString() = "Actif" Then

                    cuivre = rowsParametreEau(i)("Cuivre").ToString().Replace(",00", "")
                Else
                    cuivre = String.Empty
                End If

                If IsDBNull(rowsParametreEau(i)("ConductiviteStatut")) OrElse
                    rowsParametreEau(i)("ConductiviteStatut").ToString() = "Actif" Then

                    conductivte = rowsParametreEau(i)("Conductivite").ToString().Replace(",00", "")
                Else
                    conductivte = String.Empty
                End If

                ' The argument order must match the grid's column order exactly: id, aquarium id,
                ' date, temperature, pH, GH, GH unit, KH, KH unit, NH3, NO2, NO3, PO4, O2, CO2,
                ' Fe, copper, conductivity, silicate, chlorine, comment, status, alkalinity,
                ' density, salinity, calcium, potassium, magnesium, strontium, iodine, boron,
                ' redox. Adding or moving a column means changing this list in step.
                dgvMesures.Rows.Add(rowsParametreEau(i)("numIdParametreEau"),
                                    rowsParametreEau(i)("numIdAqua"),
                                    FonctionsCommunes.SetDate(rowsParametreEau(i)("date").ToString(),
                                                              ConstantesCommunes.CURRENT_CULTURE_UI), temp, PH, GH, uniteGH, KH,
                                    unitKH, NH3, NO2,
                                    NO3, PO4, O2, CO2Read, fe, cuivre, conductivte, silicate, chlore,
                                FonctionsCommunes.RtfToTxt(rowsParametreEau(i)("commentaire").ToString()),
                                rowsParametreEau(i)("statut"), alcalin, densite, salinite, calcium, potassium, magnesium, strontium,
                                iode, bore, redox)
            Next


            ' Zero and one both take the singular label. Only counts of two or more use the
            ' plural.
            If dgvMesures.RowCount > 1 Then
                ' RowCount is read after the loop, so it counts the rows now in the grid. For
                ' example, three measurements give "3 " followed by the plural resource text.
                gbxListeMesures.Text = dgvMesures.RowCount.ToString() & " " & My.Resources.mesurePluriel
            Else
                ' An aquarium with no active measurement shows "0 " followed by the singular
                ' resource text.
                gbxListeMesures.Text = dgvMesures.RowCount.ToString() & " " & My.Resources.mesureSingulier
            End If
            ' On the first display, or whenever no column was sorted, rows are ordered newest date
            ' first through the custom comparer.
            If sortedColumn Is Nothing Then
                ' Sorting happens after all rows are added and before highlighting. The comparer
                ' sees every row at once, and the colouring below is applied to rows already in
                ' their final display order.
                dgvMesures.Sort(New DataGridViewSortRowsByDateTime(SortOrder.Descending))
            Else
                ' The saved direction is reapplied to the saved column. Any order other than
                ' Descending, including None, is restored as ascending.
                If ordreTri = SortOrder.Descending Then
                    ' Sort(column, direction) orders rows by that column's cell values. The user's
                    ' chosen column is therefore kept across a refresh even though every row was
                    ' rebuilt.
                    dgvMesures.Sort(sortedColumn, ListSortDirection.Descending)
                Else
                    dgvMesures.Sort(sortedColumn, ListSortDirection.Ascending)
                End If
            End If

            ' This holds the single limits row for this aquarium. When none exists, no cell is
            ' highlighted at all.
            Dim rowsParamSeuil As DataRow = FonctionsCommunes.LectureDonnees(mainForm.Bdd1.ParametreEauSeuils, "numIdAqua",
                                                                             cbxAquarium.SelectedValue.ToString())

            If Not rowsParamSeuil Is Nothing Then


                ' Inside the With block, .Item reads fields of the limits row, while
                ' dgvMesures.Rows(i) reads the displayed cells. Each check below compares one
                ' against the other.
                With rowsParamSeuil

                    ' Highlighting runs after sorting and is set on each cell's own style, so it
                    ' follows its row on later user sorts. A cell is checked only when it has text
                    ' and both its min and max limits are non-null.
                    For i As Integer = 0 To dgvMesures.RowCount - 1
                        'Temp
                        If dgvMesures.Rows(i).Cells(tempDataGridViewTextBoxColumn.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("tempMin")) AndAlso
                            Not IsDBNull(.Item("tempMax")) Then
                            ' Cell values are text. Convert.ToDecimal parses them with the current
                            ' culture, and a value that does not parse simply leaves the cell
                            ' unmarked.
                            Try
                                ' For example, a cell "29" with tempMin 24 and tempMax 28 is above
                                ' the maximum and is marked, while a cell "28" stays plain.
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(tempDataGridViewTextBoxColumn.Name).Value) <
                                    Convert.ToDecimal(.Item("tempMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(tempDataGridViewTextBoxColumn.Name).Value) >
                                    Convert.ToDecimal(.Item("tempMax")) Then
                                    ' An out-of-range value is shown in red, bold, two points
                                    ' smaller than the grid font. Values equal to a limit count as
                                    ' within range.
                                    dgvMesures.Rows(i).Cells(tempDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                    ' A new Font is built for each marked cell from the grid's
                                    ' family name. With a 9-point grid font, the marked value is
                                    ' drawn in 7-point bold.
                                    dgvMesures.Rows(i).Cells(tempDataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' pH uses the same inclusive min/max rule with no unit handling.
                        If dgvMesures.Rows(i).Cells(PHDataGridViewTextBoxColumn.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("PHMin")) AndAlso
                            Not IsDBNull(.Item("PHMax")) Then
                            Try
                                ' For example, a pH cell "8,2" with PHMin 6,5 and PHMax 7,5 is
                                ' marked, while "6,5" sits on the minimum and stays plain.
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(PHDataGridViewTextBoxColumn.Name).Value) <
                                    Convert.ToDecimal(.Item("PHMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(PHDataGridViewTextBoxColumn.Name).Value) >
                                    Convert.ToDecimal(.Item("PHMax")) Then
                                    dgvMesures.Rows(i).Cells(PHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(PHDataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' GH limits carry their own unit in unitGH. The reading is compared
                        ' directly only when both units are equal or both empty. Otherwise it is
                        ' converted into the limit's unit first.
                        If dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("GHMin")) AndAlso
                            Not IsDBNull(.Item("GHMax")) Then

                            ' The row unit is read from the colUniteGH cell, which was filled from
                            ' uniteGH. A null unit became DGH during loading, so the empty pair
                            ' applies only when an empty unit text was stored and the limits row
                            ' has no unitGH text. A null unitGH reads as an empty string through
                            ' ToString.
                            If ((dgvMesures.Rows(i).Cells(colUniteGH.Name).Value.ToString() = "" AndAlso .Item("unitGH").ToString() = "") _
                                OrElse (dgvMesures.Rows(i).Cells(colUniteGH.Name).Value.ToString() = ConstantesCommunes.DGH AndAlso .Item("unitGH").ToString() = ConstantesCommunes.DGH) _
                                OrElse (dgvMesures.Rows(i).Cells(colUniteGH.Name).Value.ToString() = ConstantesCommunes.MGL AndAlso .Item("unitGH").ToString() = ConstantesCommunes.MGL) _
                                OrElse (dgvMesures.Rows(i).Cells(colUniteGH.Name).Value.ToString() = ConstantesCommunes.TH AndAlso .Item("unitGH").ToString() = ConstantesCommunes.TH)) Then


                                ' The Try covers the reading and both limits. A limit that does
                                ' not parse leaves GH plain, just like an unparsable reading.
                                Try
                                    ' With matching units, the reading and the limits are compared
                                    ' as Decimals. For example, GH 12 against limits of 4 to 10 in
                                    ' the same unit is marked.
                                    If Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value) <
                                        Convert.ToDecimal(.Item("GHMin")) OrElse
                                        Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value) >
                                        Convert.ToDecimal(.Item("GHMax")) Then
                                        dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                        dgvMesures.Rows(i).
                                            Cells(GHDataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                            dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                    End If
                                Catch ex As Exception

                                End Try
                            Else
                                ' Select Case True runs only the first case whose unit pair
                                ' matches. Any pair not listed, such as an unknown unit, leaves GH
                                ' unmarked.
                                Select Case True
                                    ' These conversions use Double arithmetic after a Decimal
                                    ' parse, while the TH and mg/L cases further down stay in
                                    ' Decimal. The result only decides the colour: the displayed
                                    ' value is not changed.
                                    Case (dgvMesures.Rows(i).Cells(colUniteGH.Name).Value.ToString() = ConstantesCommunes.DGH AndAlso .Item("unitGH").ToString() = ConstantesCommunes.MGL)
                                        Try
                                            ' A reading in dGH against limits in mg/L is
                                            ' multiplied by 17.85714. For example, 10 dGH is
                                            ' compared as 178,57 mg/L.
                                            If Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value)) *
                                               17.85714 <
                                                Convert.ToDouble(Convert.ToDecimal(.Item("GHMin"))) OrElse
                                                Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value)) *
                                                17.85714 >
                                                Convert.ToDouble(Convert.ToDecimal(.Item("GHMax"))) Then
                                                ' Only the converted figure is compared. The cell
                                                ' still shows the reading in its own unit, so a red
                                                ' dGH value may be outside limits that are expressed
                                                ' in mg/L.
                                                dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                                dgvMesures.Rows(i).
                                                    Cells(GHDataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                                    dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                            End If
                                        Catch ex As Exception

                                        End Try
                                    ' A reading in mg/L against limits in dGH is divided by
                                    ' 17.85714. For example, 178,57 mg/L is compared as 10 dGH.
                                    Case (dgvMesures.Rows(i).Cells(colUniteGH.Name).Value.ToString() = ConstantesCommunes.MGL AndAlso .Item("unitGH").ToString() = ConstantesCommunes.DGH)
                                        Try
                                            If Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value)) /
                                               17.85714 <
                                                Convert.ToDouble(Convert.ToDecimal(.Item("GHMin"))) OrElse
                                                Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value)) /
                                                17.85714 >
                                                Convert.ToDouble(Convert.ToDecimal(.Item("GHMax"))) Then
                                                dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                                dgvMesures.Rows(i).
                                                    Cells(GHDataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                                    dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                            End If
                                        Catch ex As Exception

                                        End Try
                                    ' A TH reading against dGH limits is divided by 1.7848. For
                                    ' example, 17,85 is compared as ≈ 10 dGH.
                                    Case (dgvMesures.Rows(i).Cells(colUniteGH.Name).Value.ToString() = ConstantesCommunes.TH AndAlso .Item("unitGH").ToString() = ConstantesCommunes.DGH)
                                        Try
                                            ' For example, TH 20 gives 20 / 1,7848 ≈ 11,21 dGH,
                                            ' which is marked against a GHMax of 10.
                                            If Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value)) /
                                               1.7848 <
                                                Convert.ToDouble(Convert.ToDecimal(.Item("GHMin"))) OrElse
                                                Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value)) /
                                                1.7848 >
                                                Convert.ToDouble(Convert.ToDecimal(.Item("GHMax"))) Then
                                                dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                                dgvMesures.Rows(i).
                                                    Cells(GHDataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                                    dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                            End If
                                        Catch ex As Exception

                                        End Try
                                    ' A TH reading against mg/L limits is multiplied by 10 in
                                    ' Decimal arithmetic. For example, TH 15 is compared as 150
                                    ' mg/L.
                                    Case (dgvMesures.Rows(i).Cells(colUniteGH.Name).Value.ToString() = ConstantesCommunes.TH AndAlso .Item("unitGH").ToString() = ConstantesCommunes.MGL)
                                        Try
                                            If ((Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value)) * 10) <
                                                Convert.ToDecimal(.Item("GHMin")) OrElse
                                                ((Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value)) * 10) >
                                                Convert.ToDecimal(.Item("GHMax")) Then

                                                dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                                dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Style.
                                                    Font = New Font(
                                                    dgvMesures.Font.FontFamily.Name,
                                                    dgvMesures.Font.Size - 2, FontStyle.Bold)
                                            End If
                                        Catch ex As Exception

                                        End Try
                                    ' A dGH reading against TH limits is multiplied by 1.7848. For
                                    ' example, 10 dGH is compared as 17,85.
                                    Case (dgvMesures.Rows(i).Cells(colUniteGH.Name).Value.ToString() = ConstantesCommunes.DGH AndAlso .Item("unitGH").ToString() = ConstantesCommunes.TH)
                                        Try
                                            ' For example, 12 dGH becomes ≈ 21,42 TH and is marked
                                            ' against a GHMax of 20 TH.
                                            If Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value)) *
                                               1.7848 <
                                                Convert.ToDouble(Convert.ToDecimal(.Item("GHMin"))) OrElse
                                                Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value)) *
                                                1.7848 >
                                                Convert.ToDouble(Convert.ToDecimal(.Item("GHMax"))) Then

                                                dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                                dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Style.
                                                    Font = New Font(
                                                    dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2,
                                                    FontStyle.Bold)
                                            End If
                                        Catch ex As Exception

                                        End Try
                                    ' A mg/L reading against TH limits is divided by 10. For
                                    ' example, 150 mg/L is compared as 15 TH.
                                    Case (dgvMesures.Rows(i).Cells(colUniteGH.Name).Value.ToString() = ConstantesCommunes.MGL AndAlso .Item("unitGH").ToString() = ConstantesCommunes.TH)
                                        Try
                                            If (Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value) / 10) <
                                                Convert.ToDecimal(.Item("GHMin")) OrElse
                                                (Convert.ToDecimal(dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Value) / 10) >
                                                Convert.ToDecimal(.Item("GHMax")) Then

                                                dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                                dgvMesures.Rows(i).Cells(GHDataGridViewTextBoxColumn.Name).Style.
                                                    Font = New Font(
                                                    dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2,
                                                    FontStyle.Bold)
                                            End If
                                        Catch ex As Exception

                                        End Try
                                End Select
                            End If
                        End If

                        ' KH
                        If dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("KHMin")) AndAlso
                            Not IsDBNull(.Item("KHMax")) Then

                            ' KH is compared directly only when the row unit and the limit unit
                            ' match, or are both empty. Every other pair goes through the
                            ' conversions below.
                            If ((dgvMesures.Rows(i).Cells(colUniteKH.Name).Value.ToString() = "" AndAlso .Item("unitKH").ToString() = "") _
                                OrElse (dgvMesures.Rows(i).Cells(colUniteKH.Name).Value.ToString() = ConstantesCommunes.DKH AndAlso .Item("unitKH").ToString() = ConstantesCommunes.DKH) _
                                OrElse (dgvMesures.Rows(i).Cells(colUniteKH.Name).Value.ToString() = ConstantesCommunes.MGL AndAlso .Item("unitKH").ToString() = ConstantesCommunes.MGL) _
                                OrElse (dgvMesures.Rows(i).Cells(colUniteKH.Name).Value.ToString() = ConstantesCommunes.TAC AndAlso .Item("unitKH").ToString() = ConstantesCommunes.TAC)) Then


                                ' With matching units, KH is compared directly. For example, 9
                                ' against KHMin 4 and KHMax 8 in the same unit is marked.
                                Try
                                    If Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value) <
                                        Convert.ToDecimal(.Item("KHMin")) OrElse
                                        Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value) >
                                        Convert.ToDecimal(.Item("KHMax")) Then
                                        dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                        dgvMesures.Rows(i).
                                            Cells(KHDataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                            dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                    End If
                                Catch ex As Exception

                                End Try
                            Else
                                ' As for GH, an unlisted unit pair leaves KH unmarked.
                                Select Case True
                                    ' The KH conversions mirror the GH ones, with DKH and TAC in
                                    ' place of DGH and TH. They use the same factors 17.85714,
                                    ' 1.7848 and 10 as the GH checks and the CO2 formula.
                                    Case (dgvMesures.Rows(i).Cells(colUniteKH.Name).Value.ToString() = ConstantesCommunes.DKH AndAlso .Item("unitKH").ToString() = ConstantesCommunes.MGL)
                                        Try
                                            ' A reading in dKH against limits in mg/L is
                                            ' multiplied by 17.85714. For example, 4 dKH is
                                            ' compared as 71,43 mg/L.
                                            If Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value)) *
                                               17.85714 <
                                                Convert.ToDouble(Convert.ToDecimal(.Item("KHMin"))) OrElse
                                                Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value)) *
                                                17.85714 >
                                                Convert.ToDouble(Convert.ToDecimal(.Item("KHMax"))) Then
                                                ' The colour marks the KH cell only. The CO2 value
                                                ' derived from that KH is checked separately,
                                                ' against its own CO2 limits.
                                                dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                                dgvMesures.Rows(i).
                                                    Cells(KHDataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                                    dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                            End If
                                        Catch ex As Exception

                                        End Try
                                    Case (dgvMesures.Rows(i).Cells(colUniteKH.Name).Value.ToString() = ConstantesCommunes.MGL AndAlso .Item("unitKH").ToString() = ConstantesCommunes.DKH)
                                        Try
                                            ' A reading in mg/L against limits in dKH is divided
                                            ' by 17.85714. For example, 71,43 mg/L is compared as
                                            ' 4 dKH.
                                            If Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value)) /
                                               17.85714 <
                                                Convert.ToDouble(Convert.ToDecimal(.Item("KHMin"))) OrElse
                                                Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value)) /
                                                17.85714 >
                                                Convert.ToDouble(Convert.ToDecimal(.Item("KHMax"))) Then
                                                dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                                dgvMesures.Rows(i).
                                                    Cells(KHDataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                                    dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                            End If
                                        Catch ex As Exception

                                        End Try
                                    Case (dgvMesures.Rows(i).Cells(colUniteKH.Name).Value.ToString() = ConstantesCommunes.TAC AndAlso .Item("unitKH").ToString() = ConstantesCommunes.DKH)
                                        Try
                                            ' A TAC reading against dKH limits is divided by
                                            ' 1.7848. For example, 7,14 is compared as ≈ 4 dKH.
                                            If Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value)) /
                                               1.7848 <
                                                Convert.ToDouble(Convert.ToDecimal(.Item("KHMin"))) OrElse
                                                Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value)) /
                                                1.7848 >
                                                Convert.ToDouble(Convert.ToDecimal(.Item("KHMax"))) Then
                                                dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                                dgvMesures.Rows(i).
                                                    Cells(KHDataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                                    dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                            End If
                                        Catch ex As Exception

                                        End Try
                                    ' A TAC reading against mg/L limits is multiplied by 10. For
                                    ' example, TAC 7 is compared as 70 mg/L.
                                    Case (dgvMesures.Rows(i).Cells(colUniteKH.Name).Value.ToString() = ConstantesCommunes.TAC AndAlso .Item("unitKH").ToString() = ConstantesCommunes.MGL)
                                        Try
                                            If ((Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value)) * 10) <
                                                Convert.ToDecimal(.Item("KHMin")) OrElse
                                                ((Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value)) * 10) >
                                                Convert.ToDecimal(.Item("KHMax")) Then

                                                dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                                dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Style.
                                                    Font = New Font(
                                                    dgvMesures.Font.FontFamily.Name,
                                                    dgvMesures.Font.Size - 2, FontStyle.Bold)
                                            End If
                                        Catch ex As Exception

                                        End Try
                                    Case (dgvMesures.Rows(i).Cells(colUniteKH.Name).Value.ToString() = ConstantesCommunes.DKH AndAlso .Item("unitKH").ToString() = ConstantesCommunes.TAC)
                                        Try
                                            ' A dKH reading against TAC limits is multiplied by
                                            ' 1.7848. For example, 4 dKH is compared as 7,14.
                                            If Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value)) *
                                               1.7848 <
                                                Convert.ToDouble(Convert.ToDecimal(.Item("KHMin"))) OrElse
                                                Convert.ToDouble(Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value)) *
                                                1.7848 >
                                                Convert.ToDouble(Convert.ToDecimal(.Item("KHMax"))) Then

                                                ' For example, 5 dKH becomes ≈ 8,92 TAC and is
                                                ' marked against a KHMax of 8.
                                                dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                                dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Style.
                                                    Font = New Font(
                                                    dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2,
                                                    FontStyle.Bold)
                                            End If
                                        Catch ex As Exception

                                        End Try
                                    ' A mg/L reading against TAC limits is divided by 10. For
                                    ' example, 80 mg/L is compared as TAC 8.
                                    Case (dgvMesures.Rows(i).Cells(colUniteKH.Name).Value.ToString() = ConstantesCommunes.MGL AndAlso .Item("unitKH").ToString() = ConstantesCommunes.TAC)
                                        Try
                                            If (Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value) / 10) <
                                                Convert.ToDecimal(.Item("KHMin")) OrElse
                                                (Convert.ToDecimal(dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Value) / 10) >
                                                Convert.ToDecimal(.Item("KHMax")) Then

                                                dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                                dgvMesures.Rows(i).Cells(KHDataGridViewTextBoxColumn.Name).Style.
                                                    Font = New Font(
                                                    dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2,
                                                    FontStyle.Bold)
                                            End If
                                        Catch ex As Exception

                                        End Try
                                End Select
                            End If
                        End If

                        'NH3
                        If dgvMesures.Rows(i).Cells(NH3DataGridViewTextBoxColumn.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("NH3Min")) AndAlso
                            Not IsDBNull(.Item("NH3Max")) Then
                            Try
                                ' NH3 and the plain parameters that follow have no unit column.
                                ' The reading and the limits are compared as they stand.
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(NH3DataGridViewTextBoxColumn.Name).Value) <
                                    Convert.ToDecimal(.Item("NH3Min")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(NH3DataGridViewTextBoxColumn.Name).Value) >
                                    Convert.ToDecimal(.Item("NH3Max")) Then
                                    ' For example, an NH3 cell "0,5" with NH3Min 0 and NH3Max 0,25
                                    ' is marked.
                                    dgvMesures.Rows(i).Cells(NH3DataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).
                                        Cells(NH3DataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        'NO2
                        If dgvMesures.Rows(i).Cells(NO2DataGridViewTextBoxColumn.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("NO2Min")) AndAlso
                            Not IsDBNull(.Item("NO2Max")) Then
                            ' NO2 follows the same inclusive rule. A cell of "0" against an NO2Min
                            ' of 0 is within range and stays plain.
                            Try
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(NO2DataGridViewTextBoxColumn.Name).Value) <
                                    Convert.ToDecimal(.Item("NO2Min")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(NO2DataGridViewTextBoxColumn.Name).Value) >
                                    Convert.ToDecimal(.Item("NO2Max")) Then
                                    dgvMesures.Rows(i).Cells(NO2DataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(NO2DataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        'No3
                        If dgvMesures.Rows(i).Cells(NO3DataGridViewTextBoxColumn.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("NO3Min")) AndAlso
                            Not IsDBNull(.Item("NO3Max")) Then
                            ' NO3 values are parsed from the trimmed display text. "20" from a
                            ' stored "20,00" parses to the same 20 that the limits use.
                            Try
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(NO3DataGridViewTextBoxColumn.Name).Value) <
                                    Convert.ToDecimal(.Item("NO3Min")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(NO3DataGridViewTextBoxColumn.Name).Value) >
                                    Convert.ToDecimal(.Item("NO3Max")) Then
                                    dgvMesures.Rows(i).Cells(NO3DataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(NO3DataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' Po4
                        If dgvMesures.Rows(i).Cells(PO4DataGridViewTextBoxColumn.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("PO4Min")) AndAlso
                            Not IsDBNull(.Item("PO4Max")) Then
                            ' A PO4 reading with only one limit set is never checked, because both
                            ' PO4Min and PO4Max must be non-null.
                            Try
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(PO4DataGridViewTextBoxColumn.Name).Value) <
                                    Convert.ToDecimal(.Item("PO4Min")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(PO4DataGridViewTextBoxColumn.Name).Value) >
                                    Convert.ToDecimal(.Item("PO4Max")) Then
                                    dgvMesures.Rows(i).Cells(PO4DataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(PO4DataGridViewTextBoxColumn.Name).Style.
                                        Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' O2
                        If dgvMesures.Rows(i).Cells(O2DataGridViewTextBoxColumn.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("O2Min")) AndAlso
                            Not IsDBNull(.Item("O2Max")) Then
                            ' O2 is marked when below O2Min as well as above O2Max. For example, 4
                            ' against a range of 6 to 10 is shown in red.
                            Try
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(O2DataGridViewTextBoxColumn.Name).Value) <
                                    Convert.ToDecimal(.Item("O2Min")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(O2DataGridViewTextBoxColumn.Name).Value) >
                                    Convert.ToDecimal(.Item("O2Max")) Then
                                    dgvMesures.Rows(i).Cells(O2DataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(O2DataGridViewTextBoxColumn.Name).Style.
                                        Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' CO2
                        If dgvMesures.Rows(i).Cells(CO2DataGridViewTextBoxColumn.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("CO2Min")) AndAlso
                            Not IsDBNull(.Item("CO2Max")) Then
                            Try
                                ' The CO2 checked here may be the value computed from pH and KH,
                                ' so a derived figure can be marked red just like a measured one.
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(CO2DataGridViewTextBoxColumn.Name).Value) <
                                    Convert.ToDecimal(.Item("CO2Min")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(CO2DataGridViewTextBoxColumn.Name).Value) >
                                    Convert.ToDecimal(.Item("CO2Max")) Then
                                    ' Both the "F" formatting and Convert.ToDecimal use the
                                    ' current culture. A computed value such as 37,95 therefore
                                    ' parses back to the same number before it is compared.
                                    dgvMesures.Rows(i).Cells(CO2DataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(CO2DataGridViewTextBoxColumn.Name).Style.
                                        Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' Fe
                        If dgvMesures.Rows(i).Cells(FeDataGridViewTextBoxColumn.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("FeMin")) AndAlso
                            Not IsDBNull(.Item("FeMax")) Then
                            ' For example, an Fe cell "0,2" with FeMin 0,05 and FeMax 0,1 is
                            ' marked.
                            Try
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(FeDataGridViewTextBoxColumn.Name).Value) <
                                    Convert.ToDecimal(.Item("FeMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(FeDataGridViewTextBoxColumn.Name).Value) >
                                    Convert.ToDecimal(.Item("FeMax")) Then
                                    dgvMesures.Rows(i).Cells(FeDataGridViewTextBoxColumn.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(FeDataGridViewTextBoxColumn.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' cuivre
                        If dgvMesures.Rows(i).Cells(colCuivre.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("CuivreMin")) AndAlso
                            Not IsDBNull(.Item("CuivreMax")) Then
                            Try
                                ' Copper and conductivity are checked whatever the tank type,
                                ' since their visibility is not switched by this method.
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colCuivre.Name).Value) <
                                    Convert.ToDecimal(.Item("CuivreMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colCuivre.Name).Value) >
                                    Convert.ToDecimal(.Item("CuivreMax")) Then
                                    dgvMesures.Rows(i).Cells(colCuivre.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colCuivre.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' Conductivite
                        If dgvMesures.Rows(i).Cells(colConductivite.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("ConductiviteMin")) AndAlso
                            Not IsDBNull(.Item("ConductiviteMax")) Then
                            ' Conductivity values are compared as Decimals. For example, a reading
                            ' of 450 against a ConductiviteMax of 400 is marked like any other
                            ' parameter.
                            Try
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colConductivite.Name).Value) <
                                    Convert.ToDecimal(.Item("ConductiviteMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colConductivite.Name).Value) >
                                    Convert.ToDecimal(.Item("ConductiviteMax")) Then
                                    dgvMesures.Rows(i).Cells(colConductivite.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colConductivite.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        'Alcalin 
                        If dgvMesures.Rows(i).Cells(colAlcalin.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("AlcalinMin")) AndAlso
                            Not IsDBNull(.Item("AlcalinMax")) Then
                            Try
                                ' In sea water, an alkalinity derived from KH / 2.8 is checked
                                ' against AlcalinMin and AlcalinMax like a measured value.
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colAlcalin.Name).Value) <
                                    Convert.ToDecimal(.Item("AlcalinMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colAlcalin.Name).Value) >
                                    Convert.ToDecimal(.Item("AlcalinMax")) Then
                                    ' For example, a derived alkalinity of 2,5 against an
                                    ' AlcalinMin of 2,8 is below range and is marked.
                                    dgvMesures.Rows(i).Cells(colAlcalin.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colAlcalin.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        'densite 
                        If dgvMesures.Rows(i).Cells(colDensite.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("DensiteMin")) AndAlso
                            Not IsDBNull(.Item("DensiteMax")) Then
                            Try
                                ' Density limits are applied whenever a value and both limits
                                ' exist, even in freshwater where the column is hidden. The
                                ' colouring is then set but not seen.
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colDensite.Name).Value) <
                                    Convert.ToDecimal(.Item("DensiteMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colDensite.Name).Value) >
                                    Convert.ToDecimal(.Item("DensiteMax")) Then
                                    dgvMesures.Rows(i).Cells(colDensite.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colDensite.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' salinite
                        If dgvMesures.Rows(i).Cells(colSalinite.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("SaliniteMin")) AndAlso
                            Not IsDBNull(.Item("SaliniteMax")) Then
                            ' For example, a salinity of 37 with SaliniteMin 33 and SaliniteMax 36
                            ' is marked.
                            Try
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colSalinite.Name).Value) <
                                    Convert.ToDecimal(.Item("SaliniteMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colSalinite.Name).Value) >
                                    Convert.ToDecimal(.Item("SaliniteMax")) Then
                                    dgvMesures.Rows(i).Cells(colSalinite.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colSalinite.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        'calcium 
                        If dgvMesures.Rows(i).Cells(colCalcium.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("CalciumMin")) AndAlso
                            Not IsDBNull(.Item("CalciumMax")) Then
                            ' For example, calcium 380 with CalciumMin 400 and CalciumMax 450 is
                            ' below range and is marked.
                            Try
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colCalcium.Name).Value) <
                                    Convert.ToDecimal(.Item("CalciumMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colCalcium.Name).Value) >
                                    Convert.ToDecimal(.Item("CalciumMax")) Then
                                    dgvMesures.Rows(i).Cells(colCalcium.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colCalcium.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If


                        ' Magnesium
                        If dgvMesures.Rows(i).Cells(colMagnesium.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("MagnesiumMin")) AndAlso
                            Not IsDBNull(.Item("MagnesiumMax")) Then
                            ' Magnesium is visible in both layouts, so a marking here is always
                            ' seen. For example, 1500 against a MagnesiumMax of 1400 is marked.
                            Try
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colMagnesium.Name).Value) <
                                    Convert.ToDecimal(.Item("MagnesiumMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colMagnesium.Name).Value) >
                                    Convert.ToDecimal(.Item("MagnesiumMax")) Then
                                    dgvMesures.Rows(i).Cells(colMagnesium.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colMagnesium.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If


                        ' Potassium
                        If dgvMesures.Rows(i).Cells(colPotassium.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("PotassiumMin")) AndAlso
                            Not IsDBNull(.Item("PotassiumMax")) Then
                            Try
                                ' Potassium is likewise checked in sea water while its column is
                                ' hidden there.
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colPotassium.Name).Value) <
                                    Convert.ToDecimal(.Item("PotassiumMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colPotassium.Name).Value) >
                                    Convert.ToDecimal(.Item("PotassiumMax")) Then
                                    dgvMesures.Rows(i).Cells(colPotassium.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colPotassium.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' Silicate
                        If dgvMesures.Rows(i).Cells(colSilicate.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("SilicateMin")) AndAlso
                            Not IsDBNull(.Item("SilicateMax")) Then
                            ' Silicate follows the inclusive rule, so a reading equal to
                            ' SilicateMax stays plain.
                            Try
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colSilicate.Name).Value) <
                                    Convert.ToDecimal(.Item("SilicateMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colSilicate.Name).Value) >
                                    Convert.ToDecimal(.Item("SilicateMax")) Then
                                    dgvMesures.Rows(i).Cells(colSilicate.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colSilicate.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' Chlore
                        If dgvMesures.Rows(i).Cells(colChlore.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("ChloreMin")) AndAlso
                            Not IsDBNull(.Item("ChloreMax")) Then
                            Try
                                ' Chlorine is hidden in sea water but still checked when a value
                                ' is present.
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colChlore.Name).Value) <
                                    Convert.ToDecimal(.Item("ChloreMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colChlore.Name).Value) >
                                    Convert.ToDecimal(.Item("ChloreMax")) Then
                                    dgvMesures.Rows(i).Cells(colChlore.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colChlore.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If


                        ' Strontium
                        If dgvMesures.Rows(i).Cells(colStrontium.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("StrontiumMin")) AndAlso
                            Not IsDBNull(.Item("StrontiumMax")) Then
                            ' Strontium, iodine and boron are checked in every tank type, even
                            ' though their columns are shown only for sea water.
                            Try
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colStrontium.Name).Value) <
                                    Convert.ToDecimal(.Item("StrontiumMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colStrontium.Name).Value) >
                                    Convert.ToDecimal(.Item("StrontiumMax")) Then
                                    dgvMesures.Rows(i).Cells(colStrontium.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colStrontium.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' iode
                        If dgvMesures.Rows(i).Cells(colIode.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("IodeMin")) AndAlso
                            Not IsDBNull(.Item("IodeMax")) Then
                            ' For example, an iodine cell "0,1" with IodeMin 0,04 and IodeMax 0,08
                            ' is marked.
                            Try
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colIode.Name).Value) <
                                    Convert.ToDecimal(.Item("IodeMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colIode.Name).Value) >
                                    Convert.ToDecimal(.Item("IodeMax")) Then
                                    dgvMesures.Rows(i).Cells(colIode.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colIode.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' bore
                        If dgvMesures.Rows(i).Cells(colBore.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("BoreMin")) AndAlso
                            Not IsDBNull(.Item("BoreMax")) Then
                            ' For example, boron 6 with BoreMin 4 and BoreMax 6 equals the maximum
                            ' and stays plain.
                            Try
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colBore.Name).Value) <
                                    Convert.ToDecimal(.Item("BoreMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colBore.Name).Value) >
                                    Convert.ToDecimal(.Item("BoreMax")) Then
                                    dgvMesures.Rows(i).Cells(colBore.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colBore.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If


                        'Redox
                        If dgvMesures.Rows(i).Cells(colRedox.Name).Value.ToString() _
                            <> String.Empty AndAlso
                            Not IsDBNull(.Item("RedoxMin")) AndAlso
                            Not IsDBNull(.Item("RedoxMax")) Then
                            Try
                                ' Redox is visible in both tank types and is checked with the same
                                ' inclusive range.
                                If Convert.ToDecimal(dgvMesures.Rows(i).Cells(colRedox.Name).Value) <
                                    Convert.ToDecimal(.Item("RedoxMin")) OrElse
                                    Convert.ToDecimal(dgvMesures.Rows(i).Cells(colRedox.Name).Value) >
                                    Convert.ToDecimal(.Item("RedoxMax")) Then
                                    ' A negative reading such as -50 parses as a Decimal and is
                                    ' marked against a RedoxMin of 0.
                                    dgvMesures.Rows(i).Cells(colRedox.Name).Style.ForeColor = Color.Red

                                    dgvMesures.Rows(i).Cells(colRedox.Name).Style.Font = New Font(
                                        dgvMesures.Font.FontFamily.Name, dgvMesures.Font.Size - 2, FontStyle.Bold)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                    Next
                End With

            End If


            ' The first row in display order is selected, which after the default sort is the most
            ' recent measurement. Any error while selecting is swallowed so the refresh still
            ' finishes.
            Try
                ' ClearSelection removes any selection left over from before the refill or set
                ' while rows were added. At most the one row chosen below ends up selected.
                dgvMesures.ClearSelection()
                ' On an empty grid this guard leaves nothing selected instead of indexing a
                ' missing row.
                If dgvMesures.Rows.Count > 0 Then
                    ' Rows(0) is the first row in the current display order. After a user sort by
                    ' another column, it is the top row of that order rather than the newest date.
                    dgvMesures.Rows(0).Selected = True
                End If


            Catch ex As Exception
            End Try

            ' The selection handler is called explicitly once the grid is refilled, including when
            ' the grid is empty and no row is selected.
            DgvMesures_SelectionChanged(dgvMesures, New EventArgs())

        End If
    End Sub

#End Region

End Class
