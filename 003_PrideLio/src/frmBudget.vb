' Builds a spending summary for one aquarium over a date range: a count and price total for each
' purchase category, plus an estimated electricity cost for each equipment type, all written into
' labels. Load fills the aquarium list, sets the range to the current calendar year and can
' preselect an aquarium passed in inputValeur. After that, any change to the list or to either
' date picker reruns Field_changed, which recomputes every figure from scratch. All data is read
' from the in-memory tables of mainForm.Bdd1 through DataTable.Select filters on numIdAqua and
' statut. Saltwater aquariums, as judged by FonctionsPrideLio.AquaEauDeMer, add corals and marine
' invertebrates, while freshwater ones show axolotls in the coral label instead.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports com.Framework.ZedGraphHistos
Imports Obmetor.Common
''' <summary>
''' The form keeps no figures between runs; every counter and sum is a local of Field_changed that
''' starts at zero, so the labels depend only on the current control values and table contents.
''' </summary>
Public Class FrmBudget
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Price per kWh used by every electricity estimate; each energy figure is divided by 1000
    ''' before being multiplied by it, so 500 becomes 0.5 and costs 0.065.
    ''' </summary>
    Const PRIX_KWH As Decimal = 0.13D
    Public inputModeOuverture As String = String.Empty
    ''' <summary>
    ''' Aquarium id as text, set by the caller before the form loads; when not empty, Load converts
    ''' it with CInt and selects that aquarium, so it must hold a whole number.
    ''' </summary>
    Public inputValeur As String = String.Empty

    ''' <summary>
    ''' F1 on the form opens the help entry keyed "Budget" through ExecuteShellWiki, with an empty
    ''' second argument.
    ''' </summary>
    Private Sub FrmBudget_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ExecuteShellWiki("Budget", String.Empty)
    End Sub

    ''' <summary>
    ''' The order of steps matters: the list is bound first, so that when the date pickers change
    ''' below, Field_changed already finds a selected aquarium and computes; the final preselection
    ''' can trigger one more run.
    ''' </summary>
    Private Sub FrmBudget_Load(sender As Object, e As EventArgs) Handles Me.Load
        cbxAquarium.DisplayMember = "nom"
        cbxAquarium.ValueMember = "numIdAqua"
        ' Detaching the handler keeps the DataSource assignment, which moves the selection to the
        ' first row, from starting a computation while binding is under way; it is attached again
        ' right after.
        RemoveHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_changed
        ' Only aquariums whose statut differs from 'Inactif' are offered, sorted by nom; the list
        ' shows nom and yields numIdAqua as SelectedValue.
        cbxAquarium.DataSource = mainForm.Bdd1.Aquarium.Select("statut<>'Inactif'", "nom ASC")
        AddHandler cbxAquarium.SelectedIndexChanged, AddressOf Field_changed

        'val départ / val fin
        dtpDebut.Value = New DateTime(Date.Now.Year, 1, 1)
        ' Each picker assignment raises ValueChanged and so reruns Field_changed when the value
        ' actually changes; because dtpDebut is set first, the run it causes still uses the old
        ' end date, and the run caused here replaces that result.
        dtpFin.Value = New DateTime(Date.Now.Year, 12, 31)

        ' An empty inputValeur keeps the first aquarium that the binding selected.
        If inputValeur <> String.Empty Then
            cbxAquarium.SelectedValue = CInt(inputValeur)
        End If


    End Sub
    ''' <summary>
    ''' Required by IFormBase; this form recomputes only through Field_changed, so nothing happens
    ''' here.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements Presentation.IFormBase.RefreshData

    End Sub

    ''' <summary>
    ''' Every section follows one pattern: select this aquarium's rows whose statut is 'Actif' or
    ''' 'Mort', keep those whose date lies between dtpDebut and dtpFin, then count and sum. Purchase
    ''' sections use dateAchat and prix from each item table. Electricity sections use Materiel rows
    ''' of one type, dateUtilisation and the consumption fields. Rounding happens only for the
    ''' electricity labels and inside the three totals.
    ''' </summary>
    Private Sub Field_changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDebut.ValueChanged, dtpFin.ValueChanged, cbxAquarium.SelectedIndexChanged
        ' While the list is empty, or before binding, there is no selected value, so the method
        ' leaves every label as it was.
        If cbxAquarium.SelectedValue Is Nothing Then Exit Sub

        ' datAchat is reused by every section, including the electricity ones, where it holds the
        ' parsed dateUtilisation.
        Dim datAchat As Date = Nothing
        ' The aquarium's own purchase sum; it is added into both the purchase total and the grand
        ' total at the end.
        Dim totalPrix As Decimal = 0
        Dim nombreAquariums As Decimal = 0
        ' The id is concatenated straight into the Select expression. Rows with statut 'Mort' are
        ' kept, so an item bought in the range that has since died still counts as spending; any
        ' other statut is left out.
        Dim ligne() As DataRow = mainForm.Bdd1.Aquarium.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort')")

        Dim index As Integer
        For index = 0 To ligne.Length - 1

            ' A row without dateAchat text is skipped entirely: it is neither counted nor priced.
            If ligne(index).Item("dateAchat").ToString <> String.Empty Then
                ' StringToDate parses the stored text; the same helper is used for every date
                ' column below.
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateAchat").ToString)
                ' Both bounds are inclusive, so a date equal to dtpDebut or dtpFin counts.
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        ' The count is raised before prix is converted, so a row whose prix is
                        ' empty or not numeric still counts as one item but adds 0. For example,
                        ' two rows with prix 40 and an empty prix give a count of 2 and a sum of
                        ' 40.
                        nombreAquariums = nombreAquariums + 1
                        totalPrix = totalPrix + CDec(ligne(index).Item("prix"))
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        ' The sum is printed with Decimal.ToString under the current culture and without rounding,
        ' unlike the electricity labels.
        lblAqua.Text = nombreAquariums & " Aquarium : " & totalPrix.ToString & " " & DEVISE

        'Poissons
        Dim totalPrixPoissons As Decimal = 0
        Dim nombrePoissons As Decimal = 0
        ' Fish use the same filter and loop as the aquarium; ligne and index are simply reused for
        ' each table in turn.
        ligne = mainForm.Bdd1.Poisson.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort')")

        For index = 0 To ligne.Length - 1

            If ligne(index).Item("dateAchat").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateAchat").ToString)
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        nombrePoissons = nombrePoissons + 1
                        totalPrixPoissons = totalPrixPoissons + CDec(ligne(index).Item("prix"))
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        lblPoissons.Text = nombrePoissons & " Poisson(s) : " & totalPrixPoissons.ToString & " " & DEVISE

        'Plantes
        Dim totalPrixPlantes As Decimal = 0
        Dim nombrePlantes As Decimal = 0
        ligne = mainForm.Bdd1.Plante.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort')")

        For index = 0 To ligne.Length - 1

            If ligne(index).Item("dateAchat").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateAchat").ToString)
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        nombrePlantes = nombrePlantes + 1
                        totalPrixPlantes = totalPrixPlantes + CDec(ligne(index).Item("prix"))
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        lblPlantes.Text = nombrePlantes & " Plante(s) : " & totalPrixPlantes.ToString & " " & DEVISE

        'Décorations
        Dim totalPrixDecorations As Decimal = 0
        Dim nombreDecorations As Decimal = 0
        ligne = mainForm.Bdd1.Decoration.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort')")

        For index = 0 To ligne.Length - 1

            If ligne(index).Item("dateAchat").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateAchat").ToString)
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        nombreDecorations = nombreDecorations + 1
                        totalPrixDecorations = totalPrixDecorations + CDec(ligne(index).Item("prix"))
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        lblDecorations.Text = nombreDecorations & " Décoration(s) : " & totalPrixDecorations.ToString & " " & DEVISE

        'Crustacés
        Dim totalPrixCrustaces As Decimal = 0
        Dim nombreCrustaces As Decimal = 0
        ligne = mainForm.Bdd1.Crustace.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort')")

        For index = 0 To ligne.Length - 1

            If ligne(index).Item("dateAchat").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateAchat").ToString)
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        nombreCrustaces = nombreCrustaces + 1
                        totalPrixCrustaces = totalPrixCrustaces + CDec(ligne(index).Item("prix"))
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        lblCrustaces.Text = nombreCrustaces & " Crustacé(s) : " & totalPrixCrustaces.ToString & " " & DEVISE

        'Escargots
        Dim totalPrixEscargots As Decimal = 0
        Dim nombreEscargots As Decimal = 0
        ligne = mainForm.Bdd1.Escargot.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort')")

        For index = 0 To ligne.Length - 1

            If ligne(index).Item("dateAchat").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateAchat").ToString)
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        nombreEscargots = nombreEscargots + 1
                        totalPrixEscargots = totalPrixEscargots + CDec(ligne(index).Item("prix"))
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        lblEscargots.Text = nombreEscargots & " Escargot(s) : " & totalPrixEscargots.ToString & " " & DEVISE

        'Coraux
        Dim totalPrixAxolotl As Decimal = 0
        Dim totalPrixCoraux As Decimal = 0
        Dim nombreCoraux As Decimal = 0
        Dim totalPrixInvertebres As Decimal = 0
        Dim nombreInvertebres As Decimal = 0
        ' AquaEauDeMer receives the id as text; true selects the saltwater set (corals and marine
        ' invertebrates), false the freshwater set (axolotls). The same test is repeated below to
        ' place two labels.
        If FonctionsPrideLio.AquaEauDeMer(cbxAquarium.SelectedValue.ToString) Then
            ligne = mainForm.Bdd1.Coraux.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort')")

            For index = 0 To ligne.Length - 1

                If ligne(index).Item("dateAchat").ToString <> String.Empty Then
                    datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateAchat").ToString)
                    If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                        Try
                            nombreCoraux = nombreCoraux + 1
                            totalPrixCoraux = totalPrixCoraux + CDec(ligne(index).Item("prix"))
                        Catch ex As Exception

                        End Try
                    End If
                End If

            Next
            ' The plural form is used only above one: counts of 0 and 1 both read "Corail", and 2
            ' reads "Coraux".
            If nombreCoraux > 1 Then
                lblCoraux.Text = nombreCoraux & " Coraux : " & totalPrixCoraux.ToString & " " & DEVISE
            Else
                lblCoraux.Text = nombreCoraux & " Corail : " & totalPrixCoraux.ToString & " " & DEVISE
            End If
            ' The label is made visible here because the freshwater branch writes axolotl text
            ' into the same label.
            lblCoraux.Visible = True

            ligne = mainForm.Bdd1.Invertebre.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort')")

            For index = 0 To ligne.Length - 1

                If ligne(index).Item("dateAchat").ToString <> String.Empty Then
                    datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateAchat").ToString)
                    If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                        Try
                            nombreInvertebres = nombreInvertebres + 1
                            totalPrixInvertebres = totalPrixInvertebres + CDec(ligne(index).Item("prix"))
                        Catch ex As Exception

                        End Try
                    End If
                End If

            Next
            lblInvertebresMarins.Text = nombreInvertebres & " Invertébré(s) marin(s) : " & totalPrixInvertebres.ToString & " " & DEVISE
            ' Shown only for saltwater tanks; the freshwater branch hides it, which frees one row
            ' in the layout.
            lblInvertebresMarins.Visible = True
        Else 'eau douce
            lblInvertebresMarins.Visible = False

            ' The axolotl count is local to this branch because only the label needs it; its sum
            ' is declared above for the totals.
            Dim nombreAxolotl As Decimal = 0
            ligne = mainForm.Bdd1.Axolotl.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort')")

            For index = 0 To ligne.Length - 1

                If ligne(index).Item("dateAchat").ToString <> String.Empty Then
                    datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateAchat").ToString)
                    If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                        Try
                            nombreAxolotl = nombreAxolotl + 1
                            totalPrixAxolotl = totalPrixAxolotl + CDec(ligne(index).Item("prix"))
                        Catch ex As Exception

                        End Try
                    End If
                End If

            Next
            ' Freshwater tanks reuse lblCoraux for axolotls, so this text fills the coral line's
            ' slot.
            lblCoraux.Text = nombreAxolotl & " Axolotl(s) : " & totalPrixAxolotl.ToString & " " & DEVISE

        End If

        'Materiel
        Dim totalPrixMateriel As Decimal = 0
        Dim nombreMateriel As Decimal = 0
        ' Equipment purchases count every Materiel type; lighting, filters and the other
        ' electrical types are counted here by prix and again below by running cost.
        ligne = mainForm.Bdd1.Materiel.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort')")

        For index = 0 To ligne.Length - 1

            If ligne(index).Item("dateAchat").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateAchat").ToString)
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        nombreMateriel = nombreMateriel + 1
                        totalPrixMateriel = totalPrixMateriel + CDec(ligne(index).Item("prix"))
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        lblMateriel.Text = nombreMateriel & " Matériel(s) : " & totalPrixMateriel.ToString & " " & DEVISE
        If FonctionsPrideLio.AquaEauDeMer(cbxAquarium.SelectedValue.ToString) Then
            ' Rows are 25 pixels apart; without the invertebrate row in freshwater, equipment
            ' moves up one row, from y 227 to 202.
            lblMateriel.Location = New Point(22, 227)
        Else
            lblMateriel.Location = New Point(22, 202)
        End If

        'Produits
        Dim totalPrixProduits As Decimal = 0
        Dim nombreProduits As Decimal = 0
        ligne = mainForm.Bdd1.Produit.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort')")

        For index = 0 To ligne.Length - 1

            If ligne(index).Item("dateAchat").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateAchat").ToString)
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        nombreProduits = nombreProduits + 1
                        totalPrixProduits = totalPrixProduits + CDec(ligne(index).Item("prix"))
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        lblProduits.Text = nombreProduits & " Produit(s) : " & totalPrixProduits.ToString & " " & DEVISE
        If FonctionsPrideLio.AquaEauDeMer(cbxAquarium.SelectedValue.ToString) Then
            ' Products sit one row below equipment in both layouts: y 252 for saltwater and 227
            ' for freshwater.
            lblProduits.Location = New Point(22, 252)
        Else
            lblProduits.Location = New Point(22, 227)
        End If

        'Electricité - Eclairage
        Dim CoutEclairage As Decimal = 0
        ' Lighting cost takes only Materiel rows whose type is exactly 'Eclairage', on top of the
        ' aquarium and statut filters.
        ligne = mainForm.Bdd1.Materiel.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort') AND type='Eclairage'")

        For index = 0 To ligne.Length - 1

            ' Running cost is dated from dateUtilisation, not dateAchat; rows without it are
            ' ignored.
            If ligne(index).Item("dateUtilisation").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateUtilisation").ToString)
                ' Use that starts inside the range is charged from that day up to dtpFin; older
                ' rows fall to the ElseIf.
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        ' Only rows whose uniteDeVie is empty, Heures, Jours, Semaines or Mois are
                        ' costed; any other value leaves the row out without error. The unit
                        ' itself does not enter the formula.
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            ' Cost is consommation × dureeUtilisation × days from dateUtilisation
                            ' to dtpFin ÷ 1000 × PRIX_KWH. For example, consommation 50 and
                            ' dureeUtilisation 10 for a row dated 1 December, with dtpFin on 31
                            ' December, give 50 × 10 × 30 = 15000, then ÷ 1000 = 15, then × 0.13 =
                            ' 1.95. The day count parses the raw column with CDate rather than
                            ' reusing datAchat, and TotalDays can be fractional when the picker
                            ' carries a time of day.
                            CoutEclairage += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - CDate(ligne(index).Item("dateUtilisation"))).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                ElseIf datAchat < dtpDebut.Value Then
                    ' Rows in use before the range pass the same unit filter; only the day count
                    ' differs, and a non-numeric field again makes the Catch drop the row.
                    Try
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            ' When dateUtilisation falls before dtpDebut, the whole span from
                            ' dtpDebut to dtpFin is charged instead; after dtpFin, nothing is
                            ' charged. With the default 1 Jan to 31 Dec dates, TotalDays is 364.
                            CoutEclairage += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - dtpDebut.Value).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        ' Rounded to 2 places for display only; the unrounded CoutEclairage goes into the totals,
        ' which round it again themselves.
        lblElecEclairage.Text = "Eclairage : " & Math.Round(CoutEclairage, 2).ToString & " " & DEVISE

        'Electricité - Filtre
        Dim CoutFiltre As Decimal = 0
        ' Filters use the same three-case rule with type 'Filtre'. The type text must match the
        ' stored value exactly, accents included, as with 'Résistance' and 'Contrôleur de pompe'
        ' below.
        ligne = mainForm.Bdd1.Materiel.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort') AND type='Filtre'")

        For index = 0 To ligne.Length - 1

            If ligne(index).Item("dateUtilisation").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateUtilisation").ToString)
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            ' For example, consommation 10 and dureeUtilisation 24 since 31
                            ' October, with dtpFin on 31 December (61 days), give 10 × 24 × 61 =
                            ' 14640, then ÷ 1000 = 14.64, then × 0.13 = 1.9032, shown as 1.90.
                            CoutFiltre += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - CDate(ligne(index).Item("dateUtilisation"))).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                ElseIf datAchat < dtpDebut.Value Then
                    Try
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            ' Before-range example: consommation 5 and dureeUtilisation 24 over a
                            ' 30-day range give 5 × 24 × 30 ÷ 1000 × 0.13 = 0.468, shown as 0.47.
                            CoutFiltre += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - dtpDebut.Value).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        lblElecFiltre.Text = "Filtre : " & Math.Round(CoutFiltre, 2).ToString & " " & DEVISE

        'Electricité - Résistance
        Dim CoutResistance As Decimal = 0
        ' Each electricity Select fixes a single type, so a Materiel row is costed in at most one
        ' of these sections.
        ligne = mainForm.Bdd1.Materiel.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort') AND type='Résistance'")

        For index = 0 To ligne.Length - 1

            If ligne(index).Item("dateUtilisation").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateUtilisation").ToString)
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            CoutResistance += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - CDate(ligne(index).Item("dateUtilisation"))).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                ElseIf datAchat < dtpDebut.Value Then
                    Try
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            CoutResistance += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - dtpDebut.Value).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        lblElecResistance.Text = "Résistance : " & Math.Round(CoutResistance, 2).ToString & " " & DEVISE

        'Electricité - Pompe
        Dim CoutPompe As Decimal = 0
        ' The equality filter matches 'Pompe' alone, so 'Pompe doseuse' rows are not costed here;
        ' they get their own section below.
        ligne = mainForm.Bdd1.Materiel.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort') AND type='Pompe'")

        For index = 0 To ligne.Length - 1

            If ligne(index).Item("dateUtilisation").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateUtilisation").ToString)
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            CoutPompe += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - CDate(ligne(index).Item("dateUtilisation"))).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                ElseIf datAchat < dtpDebut.Value Then
                    Try
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            CoutPompe += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - dtpDebut.Value).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        lblElecPompe.Text = "Pompe : " & Math.Round(CoutPompe, 2).ToString & " " & DEVISE

        'Electricité - Osmolateur
        Dim CoutOsmolateur As Decimal = 0
        ' Osmolateur rows follow the same rule, so the sums from the two date branches add into
        ' one figure.
        ligne = mainForm.Bdd1.Materiel.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort') AND type='Osmolateur'")

        For index = 0 To ligne.Length - 1

            If ligne(index).Item("dateUtilisation").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateUtilisation").ToString)
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            CoutOsmolateur += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - CDate(ligne(index).Item("dateUtilisation"))).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                ElseIf datAchat < dtpDebut.Value Then
                    Try
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            CoutOsmolateur += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - dtpDebut.Value).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        lblElecOsmolateur.Text = "Osmolateur : " & Math.Round(CoutOsmolateur, 2).ToString & " " & DEVISE

        'Electricité - Pompe doseuse
        Dim CoutPompeDoseuse As Decimal = 0
        ligne = mainForm.Bdd1.Materiel.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort') AND type='Pompe doseuse'")

        For index = 0 To ligne.Length - 1

            If ligne(index).Item("dateUtilisation").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateUtilisation").ToString)
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            CoutPompeDoseuse += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - CDate(ligne(index).Item("dateUtilisation"))).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                ElseIf datAchat < dtpDebut.Value Then
                    Try
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            CoutPompeDoseuse += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - dtpDebut.Value).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        lblElecPompeDoseuse.Text = "Pompe doseuse : " & Math.Round(CoutPompeDoseuse, 2).ToString & " " & DEVISE

        'Electricité - Controleur pompe
        Dim CoutControleurPompe As Decimal = 0
        ' 'Contrôleur de pompe' is the last of the seven types summed into lblTotalElec; a
        ' Materiel type outside these seven adds to purchases but has no running cost.
        ligne = mainForm.Bdd1.Materiel.Select("numIdAqua=" & cbxAquarium.SelectedValue.ToString & " AND (statut ='Actif' or statut='Mort') AND type='Contrôleur de pompe'")

        For index = 0 To ligne.Length - 1

            If ligne(index).Item("dateUtilisation").ToString <> String.Empty Then
                datAchat = FonctionsCommunes.StringToDate(ligne(index).Item("dateUtilisation").ToString)
                If datAchat >= dtpDebut.Value AndAlso datAchat <= dtpFin.Value Then
                    Try
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            CoutControleurPompe += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - CDate(ligne(index).Item("dateUtilisation"))).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                ElseIf datAchat < dtpDebut.Value Then
                    Try
                        If ligne(index).Item("uniteDeVie").ToString = "" OrElse ligne(index).Item("uniteDeVie").ToString = "Heures" OrElse ligne(index).Item("uniteDeVie").ToString = "Jours" OrElse ligne(index).Item("uniteDeVie").ToString = "Semaines" OrElse ligne(index).Item("uniteDeVie").ToString = "Mois" Then
                            CoutControleurPompe += ((((CDec(ligne(index).Item("consommation")) * CDec(ligne(index).Item("dureeUtilisation"))) * CDec((dtpFin.Value - dtpDebut.Value).TotalDays)) / 1000) * PRIX_KWH)
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If

        Next
        lblElecControleurPompe.Text = "Contrôleur de pompe : " & Math.Round(CoutControleurPompe, 2).ToString & " " & DEVISE

        If FonctionsPrideLio.AquaEauDeMer(cbxAquarium.SelectedValue.ToString) Then
            gbxAchat.Height = 320
            GroupBox1.Height = 48
            Me.Height = 490
        Else
            gbxAchat.Height = 320
            GroupBox1.Height = 48
            Me.Height = 490
        End If

        'total
        lblTotalAchats.Text = "Total : " & (Math.Round(totalPrix, 2) + Math.Round(totalPrixPoissons, 2) + Math.Round(totalPrixPlantes, 2) + Math.Round(totalPrixDecorations, 2) + Math.Round(totalPrixAxolotl, 2) + Math.Round(totalPrixCoraux, 2) + Math.Round(totalPrixCrustaces, 2) + Math.Round(totalPrixEscargots, 2) + Math.Round(totalPrixInvertebres, 2) + Math.Round(totalPrixMateriel, 2) + Math.Round(totalPrixProduits, 2)).ToString & " " & DEVISE

        ' Each total adds per-category values that are each rounded to 2 places with Math.Round's
        ' default round-to-even rule for Decimal, so 2.345 becomes 2.34. Three costs of 1.004 give
        ' 1.00 + 1.00 + 1.00 = 3.00, whereas rounding their sum 3.012 would give 3.01. The
        ' purchase total above uses the same per-category rounding over its eleven sums.
        lblTotalElec.Text = "Total : " & (Math.Round(CoutEclairage, 2) + Math.Round(CoutFiltre, 2) + Math.Round(CoutPompe, 2) + Math.Round(CoutResistance, 2) + Math.Round(CoutOsmolateur, 2) + Math.Round(CoutPompeDoseuse, 2) + Math.Round(CoutControleurPompe, 2)).ToString & " " & DEVISE

        ' The grand total repeats all eleven purchase sums and all seven electricity costs, each
        ' rounded the same way, so it equals the two totals above added together.
        lblTotalComplet.Text = "Total : " & (Math.Round(totalPrix, 2) + Math.Round(totalPrixPoissons, 2) + Math.Round(totalPrixPlantes, 2) + Math.Round(totalPrixDecorations, 2) + Math.Round(totalPrixAxolotl, 2) + Math.Round(totalPrixCoraux, 2) + Math.Round(totalPrixCrustaces, 2) + Math.Round(totalPrixEscargots, 2) + Math.Round(totalPrixInvertebres, 2) + Math.Round(totalPrixMateriel, 2) + Math.Round(totalPrixProduits, 2) + Math.Round(CoutEclairage, 2) + Math.Round(CoutFiltre, 2) + Math.Round(CoutPompe, 2) + Math.Round(CoutResistance, 2) + Math.Round(CoutOsmolateur, 2) + Math.Round(CoutPompeDoseuse, 2) + Math.Round(CoutControleurPompe, 2)).ToString & " " & DEVISE
    End Sub
End Class
