' Fills the form's per-field tooltips with recommended water-parameter ranges, and keeps the GH
' and KH inputs matched to the unit chosen in their combo boxes. AlimTooltip picks one of two text
' sets by comparing the aquarium type it receives with the marine type. Within that set it picks
' the GH and KH wording from the current combo selections. The two SelectedIndexChanged handlers
' reset the input range and step for the new unit. They then call AlimTooltip with the form's
' typeAqua, so the unit in the hints follows the selection, and finish with Design. The KH handler
' also recomputes values through CalculValeurs before refreshing the hints.
Imports Obmetor.Common
Imports Obmetor.Common.ConstantesCommunes

Partial Public Class FrmParametresEauDetail
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    ''' <summary>
    ''' Rewrites every tooltip on each call instead of only the ones that changed, so it can be
    ''' called again after any unit change. ToolTip.SetToolTip replaces any text already attached to
    ''' a control. The type argument is a plain string, so it must match the marine text exactly to
    ''' get the sea-water set.
    ''' </summary>
    Private Sub AlimTooltip(ByVal type As String)

        ' Only an exact match with the marine type, after TypeAquaEnFrancais converts the resource
        ' string, selects the sea-water texts. Any other value, including an empty one, falls
        ' through to the freshwater branch.
        If type = FonctionsPrideLio.TypeAquaEnFrancais(My.Resources.aquaEauDeMer) Then
            ToolTip1.SetToolTip(txtPH, "La valeur de pH indique l'acidité de l'eau" & vbCrLf & _
            "plus le pH est élevé, moins l'eau contient d'acide et plus la quantité de bases" & vbCrLf & _
            "(capables de neutraliser les acides) est importante." & vbCrLf & _
            "A l'inverse, plus le pH est faible, plus l'eau est acide." & vbCrLf & vbCrLf & _
            "Valeurs Recommandées :" & vbCrLf & _
            "Valeur minimum : 7,9" & vbCrLf & _
            "Valeur maximum : 8,6" & vbCrLf & _
            "Valeur optimale : 8,2" & vbCrLf & _
            "Milieu naturel : 8,2")

            ' No selection is treated as degrees, so the degree wording is the default while the
            ' combo is still empty. A selection that matches neither DGH nor MGL ends in the last
            ' branch, which is worded for TH.
            If (cbxUnitGH.SelectedItem Is Nothing OrElse cbxUnitGH.SelectedItem.ToString = DGH) Then
                ToolTip1.SetToolTip(txtGH, "La valeur est si élevée (environ 350°dGH pour une densité de 1025 à 25°C)" & vbCrLf & _
                "qu'elle ne peut être valablement mesurée par des tests colorimétriques à goutte")
            ElseIf (cbxUnitGH.SelectedItem Is Nothing OrElse cbxUnitGH.SelectedItem.ToString = MGL) Then
                ToolTip1.SetToolTip(txtGH, "La valeur est si élevée (environ 6300 mg/L pour une densité de 1025 à 25°C)" & vbCrLf & _
                "qu'elle ne peut être valablement mesurée par des tests colorimétriques à goutte")
            Else
                ToolTip1.SetToolTip(txtGH, "La valeur est si élevée (environ 630 TH pour une densité de 1025 à 25°C)" & vbCrLf & _
                "qu'elle ne peut être valablement mesurée par des tests colorimétriques à goutte")
            End If

            ' Same three-way choice as for GH, keyed on the KH combo: no selection or DKH gives
            ' degrees, MGL gives mg/L, and anything else gives the TAC wording. The three texts
            ' give the same limits per unit; for example, a minimum of 7 °dKH is shown as 125 mg/L
            ' and as 12.5 TAC.
            If (cbxUnitKH.SelectedItem Is Nothing OrElse cbxUnitKH.SelectedItem.ToString = DKH) Then
                ToolTip1.SetToolTip(txtKH, "Valeurs Recommandées :" & vbCrLf & _
                "Valeur minimum : 7 °dKH" & vbCrLf & _
                "Valeur maximum : 12 °dKH" & vbCrLf & _
                "Valeur optimale : 9 °dKH" & vbCrLf & _
                "Milieu naturel : 7 °dKH")
            ElseIf (cbxUnitKH.SelectedItem Is Nothing OrElse cbxUnitKH.SelectedItem.ToString = MGL) Then
                ToolTip1.SetToolTip(txtKH, "Valeurs Recommandées :" & vbCrLf & _
                "Valeur minimum : 125 mg/L" & vbCrLf & _
                "Valeur maximum : 215 mg/L" & vbCrLf & _
                "Valeur optimale : 160 mg/L" & vbCrLf & _
                "Milieu naturel : 125 mg/L")
            Else
                ToolTip1.SetToolTip(txtKH, "Valeurs Recommandées :" & vbCrLf & _
                "Valeur minimum : 12.5 TAC" & vbCrLf & _
                "Valeur maximum : 21.5 TAC" & vbCrLf & _
                "Valeur optimale : 16.0 TAC" & vbCrLf & _
                "Milieu naturel : 12.5 TAC")
            End If

            ' Fields without a unit combo get one fixed text that does not depend on any
            ' selection.
            ToolTip1.SetToolTip(txtNH3, "Valeurs Recommandées :" & vbCrLf & _
            "Valeur optimale : < 0,25 mg/L" & vbCrLf & _
            "Milieu naturel : 0 mg/L")

            ToolTip1.SetToolTip(txtO2, "Valeurs Recommandées à 25°C:" & vbCrLf & _
            "Valeur minimum : 5 mg/L" & vbCrLf & _
            "Valeur maximum : 7 mg/L" & vbCrLf & _
            "Valeur optimale : 6 mg/L" & vbCrLf & _
            "Milieu naturel : 6 mg/L")

            ToolTip1.SetToolTip(txtCO2, "Valeurs Recommandées :" & vbCrLf & _
            "Valeur minimum : 0,06 mg/L" & vbCrLf & _
            "Valeur maximum : 4,5 mg/L" & vbCrLf & _
            "Valeur optimale : 1,7 mg/L")

            ToolTip1.SetToolTip(txtFe, "Valeurs Recommandées :" & vbCrLf & _
            "Valeur minimum : 0,01 mg/L" & vbCrLf & _
            "Valeur maximum : 0,05 mg/L" & vbCrLf & _
            "Valeur optimale : 0,03 mg/L" & vbCrLf & _
            "Milieu naturel : 0,05 mg/L")

            ToolTip1.SetToolTip(txtCuivre, "Le cuivre devrait être inexistant.")

            ToolTip1.SetToolTip(txtDensite, "La densité est exprimée en Kg/m3 ou en g/L" & vbCrLf & vbCrLf & _
            "Valeurs Recommandées :" & vbCrLf & _
            "Valeur minimum : 1020 g/L" & vbCrLf & _
            "Valeur maximum : 1026 g/L" & vbCrLf & _
            "Valeur optimale : 1023-1024 g/L" & vbCrLf & _
            "Milieu naturel : 1023-1025 g/L")

            ToolTip1.SetToolTip(txtCalcium, "Une teneur en calcium de 420-440 mg/L s'est révélée être idéale en aquarium" & vbCrLf & vbCrLf & _
            "Valeurs Recommandées :" & vbCrLf & _
            "Valeur minimum : 370 mg/L" & vbCrLf & _
            "Valeur maximum : 470 mg/L" & vbCrLf & _
            "Valeur optimale : 420 mg/L" & vbCrLf & _
            "Milieu naturel : 420 mg/L")

            ToolTip1.SetToolTip(txtSilicate, "Permet d'identifier la cause de l'apparition des diatomées qui poussent en " & vbCrLf & _
            "cas d'élévation de la concentration en acide silicique (silicates) dans l'eau" & vbCrLf & vbCrLf & _
            "Valeurs Recommandées :" & vbCrLf & _
            "Valeur maximum : 0,4 mg/L" & vbCrLf & _
            "Valeur optimale : < 0,2 mg/L")

            ToolTip1.SetToolTip(txtIode, "L’iode inorganique dans les océans prédominent sous deux formes :" & vbCrLf & _
            "Les iodates (IO3-), avec de l’iode central et trois atomes d’oxygène et iodure (I-)" & vbCrLf & vbCrLf & _
            "Valeurs Recommandées :" & vbCrLf & _
            "Valeur minimum : 0,02 mg/L" & vbCrLf & _
            "Valeur maximum : 0,03 mg/L" & vbCrLf & _
            "Valeur optimale : 0,06 mg/L" & vbCrLf & _
            "Milieu naturel : 0,06 mg/L")

            ToolTip1.SetToolTip(txtNO2, "Valeurs Recommandées :" & vbCrLf & _
            "Valeur maximum : 0,01 mg/L" & vbCrLf & _
            "Valeur optimale : 0 mg/L" & vbCrLf & _
            "Milieu naturel : 0,002 mg/L")

            ToolTip1.SetToolTip(txtNO3, "Valeurs Recommandées :" & vbCrLf & _
            "Valeur minimum : 0 mg/L" & vbCrLf & _
            "Valeur maximum : 15 mg/L" & vbCrLf & _
            "Valeur optimale : 5 mg/L" & vbCrLf & _
            "Milieu naturel : 0,003 mg/L")

            ToolTip1.SetToolTip(txtPO4, "Valeurs Recommandées :" & vbCrLf & _
            "Valeur minimum : 0,01 mg/L" & vbCrLf & _
            "Valeur maximum : 0,05 mg/L" & vbCrLf & _
            "Valeur optimale : 0,02 mg/L" & vbCrLf & _
            "Milieu naturel : 0,006 mg/L")

            ToolTip1.SetToolTip(txtConductivite, "de 20 à 80 mS/cm (valeur optimale 50mS/cm à 25°C)")

            ToolTip1.SetToolTip(txtAlcalin, "L'alcalinité ne se mesure pas. C'est une valeur calculée en fonction du KH de l'eau." & vbCrLf & _
            "1meq/l = 2,8 dKH = 50 ppm = 50 mg/l de CaCO3 et 1dKH = 0,36 mg/l de CaCO3")

            ToolTip1.SetToolTip(txtSalinite, "La salinité en ppt (part per thousand) est la quantité en kg de sels secs dissous dans un kg d'eau." & vbCrLf & _
            "La salinité naturelle varie de 10ppt dans la Mer Baltique à 40ppt dans la Mer Rouge. " & vbCrLf & _
            "Elle est de 20 à 34ppt dans la mer du Nord, et de 30 à 35ppt dans les mers tropicales." & vbCrLf & _
            "Nilsen et Fossa recommendent dans nos aquariums, une salinité comprise entre 33 et 36ppt.")

            ToolTip1.SetToolTip(txtMagnesium, "Le magnésium est présent dans l'eau de mer naturelle à une concentration relativement élevée" & vbCrLf & vbCrLf & _
            "Valeurs Recommandées :" & vbCrLf & _
            "Valeur minimum : 1000 mg/L" & vbCrLf & _
            "Valeur maximum : 1400 mg/L" & vbCrLf & _
            "Valeur optimale : 1300 mg/L" & vbCrLf & _
            "Milieu naturel : 1290 mg/L")

            ToolTip1.SetToolTip(txtStrontium, "Si le résultat est dans la gamme de 6-15 mg/l, il ne sera pas nécessaire d’intervenir." & vbCrLf & _
            "Si le niveau est plus élevé que 15 mg/l, la réduction des niveaux de strontium par" & vbCrLf & _
            "l’intermédiaire des changements de l’eau peut être la meilleure méthode." & vbCrLf & _
            "Si les niveaux de strontium sont en dessous de 6 mg/l, il est important pour la " & vbCrLf & _
            "calcification d’ajouter du strontium à l’aide d’un additif du commerce." & vbCrLf & vbCrLf & _
            "Valeurs Recommandées :" & vbCrLf & _
            "Valeur minimum : 6 mg/L" & vbCrLf & _
            "Valeur maximum : 18 mg/L" & vbCrLf & _
            "Valeur optimale : 10 mg/L" & vbCrLf & _
            "Milieu naturel : 8 mg/L")

            ToolTip1.SetToolTip(txtBore, "Le bore est très important dans les environnements marins. Une trop faible concentration" & vbCrLf & _
            "peut ralentir la croissance des coraux et des algues calcaires, et une concentration trop" & vbCrLf & _
            "élevée peut entraîner une accumulation d'acide borique qui peut agir comme un bactéricide," & vbCrLf & _
            "tuant les bactéries essentielles." & vbCrLf & vbCrLf & _
            "Valeurs Recommandées :" & vbCrLf & _
            "Valeur minimum : 3 mg/L" & vbCrLf & _
            "Valeur maximum : 5 mg/L" & vbCrLf & _
            "Valeur optimale : 4 mg/L" & vbCrLf & _
            "Milieu naturel : 4,4 mg/L")

            ToolTip1.SetToolTip(txtRedox, "Un aquarium marin en bonne santé indiquera entre 250 et 400 mV." & vbCrLf & _
            "Si le milieu est chargé en matières nutritives et si la croissance des algues est importante, la valeur redox sera de 200 à 300 mV." & vbCrLf & vbCrLf & _
            "Valeurs Recommandées : " & vbCrLf & _
             "Valeur minimum : 200 mV" & vbCrLf & _
             "Valeur maximum :  450 mV")

            ' An empty caption clears the hint, so the chlorine field shows nothing for sea water.
            ' The freshwater branch does the reverse for iodine, alkalinity, salinity, strontium
            ' and boron.
            ToolTip1.SetToolTip(txtChlore, String.Empty)

        Else
            'Eau douce
            ToolTip1.SetToolTip(txtPH, "La valeur de pH indique l'acidité de l'eau" & vbCrLf & _
            "plus le pH est élevé, moins l'eau contient d'acide et plus la quantité de bases" & vbCrLf & _
            "(capables de neutraliser les acides) est importante." & vbCrLf & _
            "A l'inverse, plus le pH est faible, plus l'eau est acide." & vbCrLf & vbCrLf & _
            "Bacs classiques : pH compris entre 6,5 et 7,5" & vbCrLf & _
            "Bassins : pH compris entre 7,5 et 8,5" & vbCrLf & _
            "Aquariums d'eau des lacs de Malawi et de Tanganyika : pH compris entre 7,5 et 8,5")

            ' The freshwater hardness text follows the same unit choice as in the marine branch,
            ' with no selection read as degrees.
            If (cbxUnitGH.SelectedItem Is Nothing OrElse cbxUnitGH.SelectedItem.ToString = DGH) Then
                ToolTip1.SetToolTip(txtGH, "En aquarium, la dureté totale doit être comprise entre 5 et 20°dGH" & vbCrLf & _
                "Pour les bassins de jardins au moins entre 8 et 10°dGH")
            ElseIf (cbxUnitGH.SelectedItem Is Nothing OrElse cbxUnitGH.SelectedItem.ToString = MGL) Then
                ToolTip1.SetToolTip(txtGH, "En aquarium, la dureté totale doit être comprise entre 90 et 350 mg/L" & vbCrLf & _
                "Pour les bassins de jardins au moins entre 140 et 180 mg/L")
            Else
                ToolTip1.SetToolTip(txtGH, "En aquarium, la dureté totale doit être comprise entre 9 et 35 TH" & vbCrLf & _
                "Pour les bassins de jardins au moins entre 14 et 18 TH")
            End If

            ' All three KH variants share the explanatory paragraph. Only the first line with the
            ' recommended range changes with the unit: 4-8 °dKH, 70-150 mg/L or 7-15 TAC.
            If (cbxUnitKH.SelectedItem Is Nothing OrElse cbxUnitKH.SelectedItem.ToString = DKH) Then
                ToolTip1.SetToolTip(txtKH, "Valeur recommandée : 4-8 °dKH" & vbCrLf & vbCrLf & _
                "Le KH est l'un des paramètres les plus importants de l'eau des aquariums." & vbCrLf & _
                "Le KH stabilise le pH et empêche ainsi la chute redoutée du pH, ainsi qu'une" & vbCrLf & _
                "élévation soudaine et importante du pH qui s'avère tout aussi dangereuse")
            ElseIf (cbxUnitKH.SelectedItem Is Nothing OrElse cbxUnitKH.SelectedItem.ToString = MGL) Then
                ToolTip1.SetToolTip(txtKH, "Valeur recommandée : 70-150 mg/L" & vbCrLf & vbCrLf & _
                "Le KH est l'un des paramètres les plus importants de l'eau des aquariums." & vbCrLf & _
                "Le KH stabilise le pH et empêche ainsi la chute redoutée du pH, ainsi qu'une" & vbCrLf & _
                "élévation soudaine et importante du pH qui s'avère tout aussi dangereuse")
            Else
                ToolTip1.SetToolTip(txtKH, "Valeur recommandée : 7-15 TAC" & vbCrLf & vbCrLf & _
                "Le KH est l'un des paramètres les plus importants de l'eau des aquariums." & vbCrLf & _
                "Le KH stabilise le pH et empêche ainsi la chute redoutée du pH, ainsi qu'une" & vbCrLf & _
                "élévation soudaine et importante du pH qui s'avère tout aussi dangereuse")
            End If

            ToolTip1.SetToolTip(txtNH3, "Selon le pH, l'ion d'ammonium NH4+ peut se transformer en ammoniaque (NH3) toxique pour les poissons." & vbCrLf & _
            "L'ammonium et le nitrite ne doivent normalement pas dépasser une concentration de 0,2 mg/L")

            ToolTip1.SetToolTip(txtO2, "Teneur en oxygène recommandée : 8 mg/L à 25° C" & vbCrLf & _
            "Plus la température est froide, plus ces valeurs sont élevées.")

            ToolTip1.SetToolTip(txtCO2, "Le taux de CO2 optimal en aquarium est de 20-25 mg/L")

            ToolTip1.SetToolTip(txtFe, "Valeur maximale recommandée : 0,05-0,2 mg/L de fer")

            ToolTip1.SetToolTip(txtCuivre, "Pour les bactéries filtrantes, il faut par exemple s'attendre à des dommages à long terme à partir de 0,03 mg/L" & vbCrLf & _
             "Selon leur espèce, les algues peuvent être affectées lorsque la teneur en cuivre est comprise entre 0,1 et 10 mg/L")

            ToolTip1.SetToolTip(txtCalcium, "Valeur recommandée : 400-440 mg/L de calcium.")

            ToolTip1.SetToolTip(txtSilicate, "Permet d'identifier la cause de l'apparition des diatomées qui poussent en " & vbCrLf & _
            "cas d'élévation de la concentration en acide silicique (silicates) dans l'eau" & vbCrLf & vbCrLf & _
            "Valeurs Recommandées :" & vbCrLf & _
            "Valeur maximum : 0,4 mg/L" & vbCrLf & _
            "Valeur optimale : < 0,2 mg/L")

            ' Fields that only carry marine advice get empty captions here, so a switch from
            ' marine to freshwater does not leave sea-water hints on them.
            ToolTip1.SetToolTip(txtIode, String.Empty)

            ToolTip1.SetToolTip(txtNO2, "Valeur maximale recommandée : 0,1 mg/l de nitrite")

            ToolTip1.SetToolTip(txtNO3, "Valeur maximale recommandée : 50 mg/L de nitrate")

            ToolTip1.SetToolTip(txtPO4, "Valeur maximale recommandée : 1 mg/L " & vbCrLf & _
             "Indique la teneur en phosphates qui, avec les nitrates, sont responsables de la multiplication indésirable des algues")

            ToolTip1.SetToolTip(txtConductivite, "de 10 à 2000 µS/cm" & vbCrLf & vbCrLf & _
            "Pour les discus :" & vbCrLf & _
            "de 80 à 150µs (pour le reproduction)" & vbCrLf & _
            "de 200 à 250µs (pour des discus adultes)" & vbCrLf & _
            "de 350 à 400µs (pour des sub-adultes)")

            ToolTip1.SetToolTip(txtAlcalin, String.Empty)

            ToolTip1.SetToolTip(txtSalinite, String.Empty)

            ToolTip1.SetToolTip(txtStrontium, String.Empty)

            ToolTip1.SetToolTip(txtBore, String.Empty)

            ToolTip1.SetToolTip(txtChlore, "Souvent présent dans l'eau du robinet utilisée lors des changements d'eau." & vbCrLf & _
            "Il est indispensable de vérifier régulièrement la teneur en chlore de l'aquarium." & vbCrLf & _
            "Le taux doit être à zéro. Le chlore irrite et brûle les branchies, entraînant l'asphyxie des poissons.")

            ToolTip1.SetToolTip(txtMagnesium, "Le magnésium forme avec le calcium la dureté totale de l’eau." & vbCrLf & _
             "À côté du potassium, le magnésium est l’un des macro-éléments nécessaires aux plantes pour une croissance saine et vigoureuse." & vbCrLf & _
            "Une carence en magnésium est similaire à une carence en fer. Des décolorations jaunâtres (chloroses) apparaissent entre les nervures des feuilles." & vbCrLf & vbCrLf & _
             "Valeurs Recommandées :" & vbCrLf & _
             "Valeur optimale : entre 5 et 10 mg/L")

            ' txtPotassium is assigned only in this branch, so after a switch to the marine type
            ' its tooltip keeps whatever text was set before.
            ToolTip1.SetToolTip(txtPotassium, "Le potassium est un nutriment essentiel pour les plantes qui est consommé rapidement." & vbCrLf & _
             "Une carence en potassium est synonyme d'une croissance végétale stagnante et l’apparition de trous dans les feuilles." & vbCrLf & _
             "Un excès de potassium entraine des algues filamenteuses vertes." & vbCrLf & vbCrLf & _
             "Valeurs Recommandées :" & vbCrLf & _
             "Valeur de base : entre 5 et 10 mg/L" & vbCrLf & _
             "Valeur pour un aquarium fortement éclairé : entre 10 et 20 mg/L")

            ToolTip1.SetToolTip(txtRedox, "Un aquarium marin en bonne santé indiquera entre 250 et 400 mV." & vbCrLf & _
            "Si le milieu est chargé en matières nutritives et si la croissance des algues est importante, la valeur redox sera de 200 à 300 mV." & vbCrLf & vbCrLf & _
            "Valeurs Recommandées : " & vbCrLf & _
             "Valeur minimum : 200 mV" & vbCrLf & _
             "Valeur maximum :  450 mV")
        End If
    End Sub

    ''' <summary>
    ''' Runs when the GH unit changes: it adjusts the input limits for that unit, rebuilds the
    ''' tooltips, then calls Design. SelectedItem is read without a Nothing check, so an item must
    ''' be selected when the index changes.
    ''' </summary>
    Private Sub CbxUnitGH_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxUnitGH.SelectedIndexChanged
        ' A text that matches none of DGH, MGL or TH leaves the previous Minimum, Maximum and
        ' Increment in place.
        Select Case cbxUnitGH.SelectedItem.ToString
            Case DGH
                txtGH.Minimum = 0
                txtGH.Maximum = 50
                txtGH.Increment = 1
            Case MGL
                txtGH.Minimum = 0
                txtGH.Maximum = 900
                ' For mg/L the range 0 to 900 is covered in steps of 50, so each step moves the
                ' value by 50 mg/L. Degrees step by 1 up to 50, and TH steps by 5 up to 90.
                txtGH.Increment = 50
            Case TH
                txtGH.Minimum = 0
                txtGH.Maximum = 90
                txtGH.Increment = 5
        End Select

        ' Must run after the combo holds its new selection, because AlimTooltip reads cbxUnitGH
        ' and cbxUnitKH to choose the unit of its text. Passing typeAqua keeps the marine or
        ' freshwater set unchanged.
        AlimTooltip(typeAqua)

        ' Called last, so it runs with the new limits and tooltip texts already set.
        Design(ConstantesCommunes.EventType.Form)
    End Sub

    ''' <summary>
    ''' Mirrors the GH handler for KH, with DKH, MGL and TAC as the recognised units. It also
    ''' recomputes values before refreshing the hints, and like the GH handler it expects a selected
    ''' item.
    ''' </summary>
    Private Sub CbxUnitKH_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxUnitKH.SelectedIndexChanged
        Select Case cbxUnitKH.SelectedItem.ToString
            Case DKH
                txtKH.Minimum = 0
                txtKH.Maximum = 25
                txtKH.Increment = 1
            Case MGL
                txtKH.Minimum = 0
                txtKH.Maximum = 450
                ' mg/L allows 0 to 450 in steps of 50, against 0 to 25 by 1 for degrees and 0 to
                ' 45 by 5 for TAC.
                txtKH.Increment = 50
            Case TAC
                txtKH.Minimum = 0
                txtKH.Maximum = 45
                txtKH.Increment = 5
        End Select

        ' Any exception from CalculValeurs is caught and discarded, so the tooltip refresh and the
        ' Design call below still run if the recomputation fails.
        Try
            CalculValeurs()
        Catch ex As Exception

        End Try

        ' Refreshed after the recomputation, so the KH hint shows the unit just selected.
        AlimTooltip(typeAqua)

        ' As in the GH handler, Design comes after the limits and tooltips, so it sees the state
        ' for the new unit.
        Design(ConstantesCommunes.EventType.Form)
    End Sub
End Class
