' Diagnoses aquarium fish diseases from checked symptom boxes and shows reference text for the
' disease picked in the result list. On load, the form reads an XML resource into a list of
' Maladie objects. It also fills the shared table mainForm.BddTemp1.Maladies with one row per
' disease and sign pair, each weighted by how rare its sign is. A search sums the weights of the
' checked signs per disease in mainForm.BddTemp1.resultMaladies and turns each sum into a share of
' that disease's total weight. It then lists the diseases in dgvMaladie, scaled so the best match
' reads 70. Selecting a listed disease looks up its Maladie by exact name and renders it in
' richText.
Imports PrideLio.Presentation
Imports VelteMex
Imports VelreTra
Imports Obmetor.Common

Public Class frmMaladie
    Inherits FormBase
    Implements IFormBase

    Public inputNomAqua As String = String.Empty
    Public inputNumIdAqua As String = String.Empty

    ''' <summary>
    ''' Holds the Maladie objects parsed from the XML resource, in document order, or Nothing when
    ''' the resource came back empty; the selection handler checks for Nothing before searching it.
    ''' </summary>
    Private MaladiesXmlArrayList As ArrayList

    Private Sub FrmMaladie_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Obmetor.Common.FonctionsCommunes.ExecuteShellWiki("Diagnostic_maladie", String.Empty)
    End Sub


    ''' <summary>
    ''' Both buttons start disabled; only the shared checkbox handler enables them, once at least
    ''' one symptom box is checked.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnRechercherMaladie.Enabled = False
        btnReinitialiser.Enabled = False

        'Aquabase
        MaladiesXmlArrayList = ChargerFichierMaladies()

        ' A failed load only warns. The form still opens and the symptom search still works,
        ' because the search reads the Maladies table and not this list; only the detail text in
        ' richText stays unavailable.
        If MaladiesXmlArrayList Is Nothing Then
            MsgBox(My.Resources.erreurChargementMaladies, MsgBoxStyle.Critical, My.Resources.maladiePluriel)
        End If

        ChargeMaladies() 'CHARGEMENT DES MALADIES

        Me.Visible = True

        ' Design has an empty body, so this call changes nothing on screen.
        Design(ConstantesCommunes.EventType.Quitter)
    End Sub

    Private Sub BtnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    Private Sub Frm_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles MyBase.Paint
    End Sub

    Private Sub Design(ByVal evenenement As ConstantesCommunes.EventType)
    End Sub

#Region "Fonctions"

    ''' <summary>
    ''' Chargement du fichier XML des maladies
    ''' </summary>
    Private Function ChargerFichierMaladies() As ArrayList
        Dim MaladiesXmlArrayListTemp As New ArrayList
        Dim fichierXml As New Xml.XmlDocument

        'Lecture fichier xml
        Dim strMaladies As String = Obmetor.Database.Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Maladies.xml.gzip")

        ' An empty resource string yields Nothing rather than an empty list, which is how
        ' Form_Load tells a failed load apart from a file with no diseases.
        If strMaladies = String.Empty Then
            Return Nothing
        End If

        ' LoadXml throws an XmlException on malformed text; nothing here catches it, so it reaches
        ' Form_Load.
        fichierXml.LoadXml(strMaladies)

        ' Each element named "maladies", wherever it sits in the document, is read as one disease
        ' record, and its child elements are that record's fields.
        Dim nodeListMaladieXml As Xml.XmlNodeList = fichierXml.GetElementsByTagName("maladies") 'Récuperation de la liste des maladies avec leurs propriétés
        Dim maladieXml As New Maladie

        For Each nodeM As Xml.XmlNode In nodeListMaladieXml
            Dim nodeListDsMaladie As Xml.XmlNodeList = nodeM.ChildNodes
            ' A new object per record matters: without it every list entry would point at one
            ' instance and show the last record's values.
            maladieXml = New Maladie

            For Each nodeI As Xml.XmlNode In nodeListDsMaladie
                ' Child names are lowered before matching, so "Nom" and "nom" both fill the name.
                ' Unknown children are skipped. A field with no child keeps the Maladie default,
                ' which FormateRichText shows as a single space when it is Nothing.
                Select Case nodeI.Name.ToLower
                    Case "nom"
                        maladieXml.Nom = nodeI.InnerText
                    Case "symptome"
                        maladieXml.Symptome = nodeI.InnerText
                    Case "cause"
                        maladieXml.Cause = nodeI.InnerText
                    Case "effet"
                        maladieXml.Effet = nodeI.InnerText
                    Case "traitement"
                        maladieXml.Traitement = nodeI.InnerText
                    Case "auteuraquabase"
                        maladieXml.auteurAquabase = nodeI.InnerText
                    Case "urlaquabase"
                        ' The stored value is a fixed web address prefix followed by the node
                        ' text, so the node is expected to hold only the identifier part.
                        maladieXml.urlAquabase = "http://www.aquabase.org/disease/view.php3?id=" & nodeI.InnerText
                    Case Else
                        'Rien
                End Select
            Next

            ' Each record is added even if none of its children matched, so the list can hold
            ' entries with no name.
            MaladiesXmlArrayListTemp.Add(maladieXml)
        Next

        Return MaladiesXmlArrayListTemp
    End Function


    ''' <summary>
    ''' Does nothing without a selected row. Otherwise it passes the text of the selected row's name
    ''' cell to mainFormVelreTra, opened on its maladie tab, and waits for it to close.
    ''' </summary>
    Private Sub BtnDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetails.Click
        If dgvMaladie.SelectedRows.Count = 0 Then
            Exit Sub
        End If
        Dim frmBase As New mainFormVelreTra
        frmBase.inputOnglet = mainFormVelreTra.InputType.maladie
        frmBase.inputNomSci = dgvMaladie.SelectedRows(0).Cells(colNom.Index).Value.ToString
        frmBase.ShowDialog()
        ' A form shown with ShowDialog is not disposed when closed, so it is disposed here
        ' explicitly.
        frmBase.Dispose()
    End Sub

    ''' <summary>
    ''' Writes five sections into richText in a fixed order: name, symptom, cause, effect,
    ''' treatment. Each heading is appended with a trailing space and then styled as 14-pixel bold
    ''' underlined blue. The formatting at the caret is reset to 12-pixel regular black before the
    ''' value is appended. The name value follows its heading on the same line, while the other four
    ''' values start on the line below their heading.
    ''' </summary>
    Public Sub FormateRichText(element As Maladie)
        richText.Text = String.Empty
        richText.AppendText(My.Resources.maladieNom & " ")
        ' Find returns the first match in the whole text, so the styled span is the earliest
        ' occurrence of the label. The text was emptied just above, so for this first heading it
        ' is the label just appended.
        richText.SelectionStart = richText.Find(My.Resources.maladieNom & " ")
        richText.SelectionLength = Len(My.Resources.maladieNom & " ")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline + FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        ' Moving the caret past the heading and emptying the selection makes the regular black
        ' font apply to the text inserted next rather than to the heading itself.
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        ' A missing value is written as one space, so the section layout stays the same whether or
        ' not the field was present in the XML.
        If element.Nom IsNot Nothing Then
            richText.AppendText(element.Nom)
        Else
            richText.AppendText(" ")
        End If

        richText.AppendText(vbNewLine & vbNewLine)

        richText.AppendText(My.Resources.maladieSymptome & " ")
        ' Same styling steps as the name heading; if the label text also occurs earlier, for
        ' example inside the name value, Find selects that earlier occurrence.
        richText.SelectionStart = richText.Find(My.Resources.maladieSymptome & " ")
        richText.SelectionLength = Len(My.Resources.maladieSymptome & " ")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline + FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        richText.AppendText(vbNewLine)
        If element.Symptome IsNot Nothing Then
            richText.AppendText(element.Symptome)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbNewLine & vbNewLine)
        richText.AppendText(My.Resources.maladieCause & " ")
        richText.SelectionStart = richText.Find(My.Resources.maladieCause & " ")
        richText.SelectionLength = Len(My.Resources.maladieCause & " ")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline + FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        richText.AppendText(vbNewLine)
        If element.Cause IsNot Nothing Then
            richText.AppendText(element.Cause)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbNewLine & vbNewLine)
        richText.AppendText(My.Resources.maladieEffet & " ")
        richText.SelectionStart = richText.Find(My.Resources.maladieEffet & " ")
        richText.SelectionLength = Len(My.Resources.maladieEffet & " ")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline + FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        richText.AppendText(vbNewLine)
        If element.Effet IsNot Nothing Then
            richText.AppendText(element.Effet)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbNewLine & vbNewLine)
        richText.AppendText(My.Resources.maladieTraitement & " ")
        richText.SelectionStart = richText.Find(My.Resources.maladieTraitement & " ")
        richText.SelectionLength = Len(My.Resources.maladieTraitement & " ")
        richText.SelectionFont = New Font("Microsoft Sans Serif", 14, FontStyle.Underline + FontStyle.Bold, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black
        richText.AppendText(vbNewLine)
        If element.Traitement IsNot Nothing Then
            richText.AppendText(element.Traitement)
        Else
            richText.AppendText(" ")
        End If
        ' After building the text, the caret goes back to position 0 and the box scrolls there, so
        ' the reader starts at the name heading and not at the end of the treatment.
        richText.Focus()
        richText.SelectionStart = 0
        richText.Select(0, 0)
        richText.ScrollToCaret()
    End Sub

#End Region

#Region "Traitements Maladies et Symptomes"

    ''' <summary>
    ''' Rebuilds the shared table from scratch; Clear comes first so that a second load does not
    ''' duplicate rows. Each row is nom, signe and a coefficient, with the 0 placeholder filled in
    ''' by the loop at the end. Sign texts recur across diseases and are compared elsewhere as exact
    ''' strings, so a spelling change here must also be made on the matching checkbox caption.
    ''' </summary>
    Private Sub ChargeMaladies()
        mainForm.BddTemp1.Maladies.Clear()
        mainForm.BddTemp1.Maladies.Rows.Add({"Exophtalmie (ou proptose)", "Le poisson s'isole", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Exophtalmie (ou proptose)", "Gonflement de l'oeil", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Exophtalmie (ou proptose)", "Oeil saillant et à l'extérieur de l'orbite", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Exophtalmie (ou proptose)", "Perte de couleur, assombrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Exophtalmie (ou proptose)", "Perte d'appétit", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Exophtalmie (ou proptose)", "Ulcères, cratères, bosses", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Exophtalmie fongique", "Gonflement de l'oeil", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Exophtalmie fongique", "Perte de couleur, assombrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Exophtalmie fongique", "Perte d'appétit", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Exophtalmie fongique", "Taches grises blanches", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Exophtalmie fongique", "Boule blanche cotonneuse", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Exophtalmie fongique", "Revêtement cotonneux", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Columnariose,Flavobacterium columnare,Maladie du guppy", "Le poisson s'isole", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Columnariose,Flavobacterium columnare,Maladie du guppy", "Perte de couleur, assombrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Columnariose,Flavobacterium columnare,Maladie du guppy", "Perte d'appétit", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Columnariose,Flavobacterium columnare,Maladie du guppy", "Erosion de la bouche", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Columnariose,Flavobacterium columnare,Maladie du guppy", "Taches grises blanches", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Columnariose,Flavobacterium columnare,Maladie du guppy", "Revêtement cotonneux autour de la bouche", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Columnariose,Flavobacterium columnare,Maladie du guppy", "Pourriture des nageoires", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Points blancs (Ichthyophthirius)", "Le poisson s'isole", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Points blancs (Ichthyophthirius)", "Troubles respiratoires", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Points blancs (Ichthyophthirius)", "Le poisson se frotte", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Points blancs (Ichthyophthirius)", "Points blancs", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Points blancs (Ichthyophthirius)", "Sécrétion de mucus", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Points blancs (Ichthyophthirius)", "Perte d'appétit", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Ichthyosporidium ou maladie des trous", "Le poisson s'isole", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Ichthyosporidium ou maladie des trous", "Ecailles hérissées", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Ichthyosporidium ou maladie des trous", "Points noirs", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Ichthyosporidium ou maladie des trous", "Ulcères, cratères, bosses", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Ichthyosporidium ou maladie des trous", "Perte de couleur, assombrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Ichthyosporidium ou maladie des trous", "Sécrétion de mucus", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Ichthyosporidium ou maladie des trous", "Petits trous dans la tête", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Oodinium (maladie de velour)", "Troubles respiratoires", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Oodinium (maladie de velour)", "Le poisson se frotte", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Oodinium (maladie de velour)", "Points blancs", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Oodinium (maladie de velour)", "Bulles blanches", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Oodinium (maladie de velour)", "Voile terne blanchâtre voire grisâtre", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Oodinium (maladie de velour)", "Nageoires collées", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Oodinium (maladie de velour)", "Sécrétion de mucus", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Oodinium (maladie de velour)", "Rougeurs, saignements", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Costiose", "Troubles de la nage", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Costiose", "Le poisson se frotte", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Costiose", "Voile terne blanchâtre voire grisâtre", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Costiose", "Sécrétion de mucus", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Costiose", "Rougeurs, saignements", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Costiose", "Troubles respiratoires", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hexamitose et Hexamita Symphysodonis", "Le poisson saute hors de l'eau", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hexamitose et Hexamita Symphysodonis", "Amaigrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hexamitose et Hexamita Symphysodonis", "Perte de couleur, assombrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hexamitose et Hexamita Symphysodonis", "Petits trous dans la tête", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hexamitose et Hexamita Symphysodonis", "Perte d'appétit", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hexamitose et Hexamita Symphysodonis", "Excréments blancs", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Dactylogyrus (vers de la peau et des branchies)", "Le poisson happe de l'air à la surface", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Dactylogyrus (vers de la peau et des branchies)", "Troubles de la nage", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Dactylogyrus (vers de la peau et des branchies)", "Le poisson se frotte", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Dactylogyrus (vers de la peau et des branchies)", "Gonflement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Dactylogyrus (vers de la peau et des branchies)", "Perte de couleur, assombrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Dactylogyrus (vers de la peau et des branchies)", "Sécrétion de mucus", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Dactylogyrus (vers de la peau et des branchies)", "Rougeurs, saignements", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Dactylogyrus (vers de la peau et des branchies)", "Troubles respiratoires", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Saprolégniose & Achlya", "Le poisson se frotte", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Saprolégniose & Achlya", "Perte de couleur, assombrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Saprolégniose & Achlya", "Perte d'appétit", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Saprolégniose & Achlya", "Taches grises blanches", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Saprolégniose & Achlya", "Boule blanche cotonneuse", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Saprolégniose & Achlya", "Revêtement cotonneux", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Nématode", "Amaigrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Nématode", "Perte de couleur, assombrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Nématode", "Perte d'appétit", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Gyrodactylose", "Troubles de la nage", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Gyrodactylose", "Le poisson se frotte", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Gyrodactylose", "Perte de couleur, assombrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Gyrodactylose", "Sécrétion de mucus", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hydropisie", "Excréments blancs", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hydropisie", "Le poisson s'isole", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hydropisie", "Troubles respiratoires", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hydropisie", "Gonflement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hydropisie", "Perte de couleur, assombrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hydropisie", "Perte d'appétit", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hydropisie", "Ulcères, cratères, bosses", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Hydropisie", "Ecailles hérissées", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Mycobactériose (Mycobacterium marinum)", "Troubles de la nage", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Mycobactériose (Mycobacterium marinum)", "Amaigrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Mycobactériose (Mycobacterium marinum)", "Ventre creux", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Mycobactériose (Mycobacterium marinum)", "Perte de couleur, assombrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Mycobactériose (Mycobacterium marinum)", "Perte d'appétit", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Mycobactériose (Mycobacterium marinum)", "Ulcères, cratères, bosses", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Mycobactériose (Mycobacterium marinum)", "Pourriture des nageoires", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Mycobactériose (Mycobacterium marinum)", "Rougeurs, saignements", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Mycobactériose (Mycobacterium marinum)", "Nageoires collées", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Mycobactériose (Mycobacterium marinum)", "Les nageoires s'effilochent", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Lymphocystose / Chou-fleur", "Rougeurs, saignements", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Lymphocystose / Chou-fleur", "Kystes", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Lymphocystose / Chou-fleur", "Ulcères, cratères, bosses", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Lerneose (Ver Ancre)", "Troubles respiratoires", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Lerneose (Ver Ancre)", "Le poisson se frotte", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Lerneose (Ver Ancre)", "Rougeurs, saignements", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Lerneose (Ver Ancre)", "Présence d'un ver blanc se terminant en fourche accroché aux branchies", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Camallanus (Ver rouge du guppy)", "Perte d'appétit", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Camallanus (Ver rouge du guppy)", "Amaigrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Camallanus (Ver rouge du guppy)", "Rougeurs, saignements", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Camallanus (Ver rouge du guppy)", "Présence d'un ver rouge accroché à l'anus", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Maladie du Néon (Sporozoasis Myolytica)", "Le poisson s'isole", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Maladie du Néon (Sporozoasis Myolytica)", "Troubles de la nage", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Maladie du Néon (Sporozoasis Myolytica)", "Gonflement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Maladie du Néon (Sporozoasis Myolytica)", "Perte de couleur, assombrissement", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Maladie du Néon (Sporozoasis Myolytica)", "Perte d'appétit", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Argulus (Pou de la carpe )", "Le poisson se frotte", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Argulus (Pou de la carpe )", "Points noirs en relief", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Corrosion ou pourriture des nageoires", "Les nageoires s'effilochent", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Corrosion ou pourriture des nageoires", "Les nageoires se recouvrent d'un dépôt blanchâtre", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Déficit en oxygène", "Troubles respiratoires", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Déficit en oxygène", "Le poisson happe de l'air à la surface", 0})
        mainForm.BddTemp1.Maladies.Rows.Add({"Déficit en oxygène", "Troubles de la nage", 0})

        'Calcul des coefficients
        Dim total = 21 'Nombre de signe
        ' Each coefficient is 21 minus the number of rows that share the row's sign, so rarer
        ' signs weigh more. "Kystes" occurs once and gets 20. "Perte d'appétit" occurs in 11 rows
        ' and gets 10. "Perte de couleur, assombrissement" is the most frequent sign, with 12
        ' rows, and gets 9, so every coefficient stays positive.
        Dim nbLigneAvc As Integer = 0
        For i As Integer = 0 To mainForm.BddTemp1.Maladies.Rows.Count - 1
            ' Single quotes are doubled for the DataTable filter syntax, so signs such as "Perte
            ' d'appétit" do not break the expression. The count includes the row itself, so it is
            ' at least 1.
            nbLigneAvc = mainForm.BddTemp1.Maladies.Select("signe = '" & mainForm.BddTemp1.Maladies.Rows(i)("signe").ToString.Replace("'", "''") & "'").Length
            mainForm.BddTemp1.Maladies.Rows(i)("coefficient") = total - nbLigneAvc
        Next
    End Sub

    ''' <summary>
    ''' Returns a disease's running score after one more matched sign. On the first match it is that
    ''' sign's coefficient. On later matches it reads the stored score, removes that row and returns
    ''' the sum, and the caller adds a fresh row, so resultMaladies keeps one row per disease.
    ''' Example for Nématode: Amaigrissement (17) returns 17, then Perte d'appétit (10) removes the
    ''' 17 row and returns 27.
    ''' </summary>
    Private Function Pourcentage(nom As String, signe As String) As Integer
        'Recherche si pourcentage existe pour la ligne
        Dim resultPour = mainForm.BddTemp1.resultMaladies.Select("nom ='" & nom & "'", "pourcentage desc")

        Dim result As Integer
        'Recherche s'il existe une ligne avec la maladie et le symptome
        Dim checkExit = mainForm.BddTemp1.Maladies.Select("nom ='" & nom & "' and signe = '" & signe.Replace("'", "''") & "'")
        ' Reading checkExit(0) requires the nom and signe pair to exist in Maladies; the caller
        ' meets this by passing values read from a Maladies row.
        If resultPour.Length = 0 Then
            result = checkExit(0)("coefficient")
        Else
            Dim total As Integer = resultPour(0)("pourcentage")
            mainForm.BddTemp1.resultMaladies.Rows.Remove(resultPour(0))
            result = total + CInt(checkExit(0)("coefficient"))
        End If

        Return result
    End Function

#End Region

    'Changement de selection dans le dgvMaladie
    Private Sub DgvMaladie_SelectionChanged(sender As Object, e As EventArgs) Handles dgvMaladie.SelectionChanged
        ' Runs only when exactly one row is selected and the XML list loaded. It scans the list in
        ' order and stops at the first Maladie whose Nom equals the grid's name text exactly.
        Dim element As Maladie = Nothing

        If dgvMaladie.SelectedRows.Count = 1 AndAlso MaladiesXmlArrayList IsNot Nothing Then
            For index As Integer = 0 To MaladiesXmlArrayList.Count - 1
                ' A row whose name cell holds no value is skipped, leaving element as Nothing.
                If dgvMaladie.SelectedRows(0).Cells(colNom.Index).Value IsNot Nothing Then
                    If CType(MaladiesXmlArrayList.Item(index), Maladie).Nom = dgvMaladie.SelectedRows(0).Cells(colNom.Index).Value.ToString Then
                        element = CType(MaladiesXmlArrayList.Item(index), Maladie)
                        Exit For
                    End If
                End If
            Next

            ' When no entry matches, richText keeps whatever text it showed before; only the
            ' Détails button is hidden.
            If element IsNot Nothing Then
                FormateRichText(element)
            End If
            ' Détails (over the list) opens the reference on the diseases that it holds
            btnDetails.Visible = element IsNot Nothing
            ' BringToFront keeps the button drawn above the grid it overlaps.
            btnDetails.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Clears the grid first, and clears the previous results below, so scores from an earlier
    ''' search do not add to this one.
    ''' </summary>
    Private Sub BtnRechercherMaladie_Click(sender As Object, e As EventArgs) Handles btnRechercherMaladie.Click
        dgvMaladie.Rows.Clear()
        ' The always-false seed lets each checked sign be appended uniformly with " or ", and
        ' leaves the filter valid when nothing is checked.
        Dim requete As String = "signe = ' '" 'Forcement faux

        mainForm.BddTemp1.resultMaladies.Clear()

        'Get CheckBox Checked
        For Each contr As Control In gbxSymptome.Controls
            ' Only checkboxes placed directly in gbxSymptome, or one level down inside a nested
            ' GroupBox, are read. A checkbox's Text is used as the sign, so it must equal a signe
            ' value exactly to count.
            If TypeOf contr Is GroupBox Then
                For Each ctl As Control In contr.Controls
                    If TypeOf ctl Is CheckBox Then
                        If CType(ctl, CheckBox).Checked Then
                            requete = requete & " or signe = '" & ctl.Text.Replace("'", "''") & "'"
                        End If
                    End If
                Next
            End If
            If TypeOf contr Is CheckBox Then
                If CType(contr, CheckBox).Checked Then
                    requete = requete & " or signe = '" & contr.Text.Replace("'", "''") & "'"
                End If
            End If
        Next

        'Get des maladies ayant au moins un signe identique
        Dim result = mainForm.BddTemp1.Maladies.Select(requete)
        ' Each Maladies row whose sign was checked triggers one Pourcentage call, which folds its
        ' coefficient into that disease's single result row.
        For i As Integer = 0 To result.Length - 1
            mainForm.BddTemp1.resultMaladies.Rows.Add({result(i)("nom").ToString, Pourcentage(result(i)("nom").ToString, result(i)("signe").ToString)})
        Next

        ' RECUPERATION DES MALADIES SELON LES SYMPTOMES 

        'Calcul des pourcentages comparés au nombre de symptome de la maladie
        Dim [enum] = mainForm.BddTemp1.resultMaladies.Select()
        ' Turns each score into a percentage of the disease's total weight, the sum of the
        ' coefficients of all its signs. For Nématode the total is 17 + 9 + 10 = 36, and
        ' Amaigrissement alone gives Math.Round(17 / 36 * 100) = 47. Math.Round with no mode
        ' rounds halves to even.
        For i As Integer = 0 To [enum].Length - 1
            Dim elems As DataRow() = mainForm.BddTemp1.Maladies.Select("nom ='" & [enum](i)("nom").ToString & "'")
            Dim nbS As Integer = 0
            For j As Integer = 0 To elems.Length - 1
                nbS = nbS + CInt(elems(j)("coefficient"))
            Next
            'Ecriture dans la bdd
            [enum](i)("pourcentage") = Math.Round(CInt([enum](i)("pourcentage")) / nbS * 100)
        Next

        ' AFFICHAGE SUR L'INTERFACE 

        'SELECT RESULT
        Dim resultFinal As String = String.Empty
        ' Sorted descending, so row 0 holds the best score. Each shown value is round(score * 70 /
        ' best), so the top disease always reads 70. With a best of 47, another disease at 30
        ' shows round(2100 / 47) = round(44.68) = 45. Every coefficient is at least 9, so the best
        ' score is never 0.
        [enum] = mainForm.BddTemp1.resultMaladies.Select("", "pourcentage DESC")
        For i As Integer = 0 To [enum].Length - 1
            resultFinal = resultFinal & [enum](i)("nom").ToString & " " & (Math.Round(CInt([enum](i)("pourcentage")) * 70 / CInt([enum](0)("pourcentage")))).ToString & vbNewLine
            dgvMaladie.Rows.Add({[enum](i)("nom").ToString, Math.Round(CInt([enum](i)("pourcentage")) * 70 / CInt([enum](0)("pourcentage"))).ToString})
        Next

    End Sub

    ''' <summary>
    ''' Unchecking each box fires the shared CheckedChanged handler, which disables both buttons
    ''' once no box is left checked. resultMaladies is not emptied here; the next search clears it.
    ''' </summary>
    Private Sub BtnReinitialiser_Click(sender As Object, e As EventArgs) Handles btnReinitialiser.Click
        'Uncheck tous les checkbox
        For Each contr As Control In gbxSymptome.Controls
            If TypeOf contr Is GroupBox Then
                For Each ctl As Control In contr.Controls
                    If TypeOf ctl Is CheckBox Then
                        CType(ctl, CheckBox).Checked = False
                    End If
                Next
            End If
            If TypeOf contr Is CheckBox Then
                CType(contr, CheckBox).Checked = False
            End If
        Next

        'Reinit
        dgvMaladie.Rows.Clear()
        richText.Text = String.Empty
    End Sub

    ''' <summary>
    ''' One handler serves all 36 symptom boxes. On each change it recounts every checked box,
    ''' walking the same one level of GroupBox nesting as the search. It enables the search and
    ''' reset buttons when at least one box is checked and disables them otherwise.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, CheckBox7.CheckedChanged, CheckBox8.CheckedChanged, CheckBox9.CheckedChanged, CheckBox10.CheckedChanged, CheckBox11.CheckedChanged, CheckBox12.CheckedChanged, CheckBox13.CheckedChanged, CheckBox14.CheckedChanged, CheckBox15.CheckedChanged, CheckBox16.CheckedChanged, CheckBox17.CheckedChanged, CheckBox18.CheckedChanged, CheckBox19.CheckedChanged, CheckBox20.CheckedChanged, CheckBox21.CheckedChanged, CheckBox22.CheckedChanged, CheckBox23.CheckedChanged, CheckBox24.CheckedChanged, CheckBox25.CheckedChanged, CheckBox26.CheckedChanged, CheckBox27.CheckedChanged, CheckBox28.CheckedChanged, CheckBox29.CheckedChanged, CheckBox30.CheckedChanged, CheckBox31.CheckedChanged, CheckBox32.CheckedChanged, CheckBox33.CheckedChanged, CheckBox34.CheckedChanged, CheckBox35.CheckedChanged, CheckBox36.CheckedChanged
        'Récup nb checkbox checké
        Dim result As Integer = 0
        For Each contr As Control In gbxSymptome.Controls
            If TypeOf contr Is GroupBox Then
                For Each ctl As Control In contr.Controls
                    If TypeOf ctl Is CheckBox Then
                        If CType(ctl, CheckBox).Checked Then
                            result = result + 1
                        End If
                    End If
                Next
            End If
            If TypeOf contr Is CheckBox Then
                If CType(contr, CheckBox).Checked Then
                    result = result + 1
                End If
            End If
        Next

        If result > 0 Then
            btnRechercherMaladie.Enabled = True
            btnReinitialiser.Enabled = True
        Else
            btnRechercherMaladie.Enabled = False
            btnReinitialiser.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Empty implementation required by IFormBase; calling it refreshes nothing on this form.
    ''' </summary>
    Public Sub RefreshData(objet As Object) Implements IFormBase.RefreshData
    End Sub
End Class
