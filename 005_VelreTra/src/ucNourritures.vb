'''*************************************************************************************************
''' windows : ucNourritures
'''
''' ------------------------------------------------------------------------------------------------
''' Listage des Nourrituress
'''*************************************************************************************************
#Region "Importation des Namespace"
Imports System.Collections
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports System.Xml

Imports Obmetor.Common
Imports Obmetor.Database
#End Region
Public Class ucNourritures

#Region "Variables"

    ''' <summary>
    ''' Holds every loaded food, sorted by Nom without regard to case once loading ends.
    ''' </summary>
    Public NourrituresXmlArrayList As New ArrayList
    ''' <summary>
    ''' Kept index-aligned with LstNourritures, so entry n is the food shown at row n. Both are
    ''' filled in the same loop and in the same order, and the selection lookup depends on this.
    ''' </summary>
    Public NourrituresRechXmlArrayList As New ArrayList
    Public p As New Process
#End Region
#Region "Form Methode"

    ''' <summary>
    ''' Mise à jour de la liste des Nourrituress en fct du texte renseigné dans la textbox.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TxtRechercheNourritures_TextChanged _
   (ByVal sender As Object, ByVal e As EventArgs) Handles txtRechercheNourriture.TextChanged

        ' Every keystroke rebuilds the whole filtered list from the master list.
        AlimenterListeNourritures()

    End Sub


    ''' <summary>
    ''' Changement du mode de recherche => mise à jour de la liste des Nourrituress
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CbxCriteresNourritures_SelectedlndexChanged _
   (ByVal sender As Object, ByVal e As EventArgs) Handles cbxCriteresNourriture.SelectedIndexChanged
        ' cbxCriteresNourriture must have a selected item once foods are loaded, because
        ' SelectedItem.ToString is evaluated for every food.
        AlimenterListeNourritures()
    End Sub

    ''' <summary>
    ''' Action du Nourriture sélectionné dans la liste, affichage des don,ées dans la zone droite.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LstNourritures_SelectedIndexChanged _
                       (ByVal sender As Object, ByVal e As EventArgs) Handles LstNourritures.SelectedIndexChanged


        ' With empty text every food matches, so both lists hold the same entries in the same
        ' order. Either branch then gives the same food.
        If txtRechercheNourriture.Text <> String.Empty Then

            ' Only a single selection is shown. With nothing selected, the right pane keeps its
            ' last content.
            If LstNourritures.SelectedItems.Count = 1 Then

                'Récupérer l'Nourriture à partir de LstNourritureRechXmlArrayList
                Dim ncf As Nourriture = CType(NourrituresRechXmlArrayList(LstNourritures.SelectedIndices(0)), Nourriture)

                'Formate le richText
                FormateRichText(ncf)

            End If

        Else

            If LstNourritures.SelectedItems.Count = 1 Then

                'Récupérer l'Nourriture à partir de LstNourritureXmlArrayList
                Dim ncf As Nourriture = CType(NourrituresXmlArrayList(LstNourritures.SelectedIndices(0)), Nourriture)

                'Formate le richText
                FormateRichText(ncf)

            End If

        End If


    End Sub

#End Region
#Region "Sub"
    ''' <summary>
    ''' Charger depuis un fichier le xml contennant les Nourrituress.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ChargerFichierNourritures()

        ' Déclare le fichier de données XML des nourritures formate pour etre lu par LoadXml
        Dim xmlDoc As New XmlDocument
        Dim xml As String = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, _
                   "Obmetor.Database.Nourritures.xml.gzip")
        ' An empty string leaves the list empty and skips the sort. Malformed XML makes LoadXml
        ' throw an XmlException, which is not caught here.
        If xml <> String.Empty Then

            xmlDoc.LoadXml(xml)

            Dim listerNodeList As XmlNodeList

            ' Each element named nourriture, at any depth, is one food, and its direct children
            ' supply the fields. This tag match is case-sensitive, while the child names below are
            ' not.
            listerNodeList = xmlDoc.GetElementsByTagName("nourriture")

            'Création d'un Nouvel element
            Dim ncf = New Nourriture

            For Each ListeNodeParent As XmlNode In listerNodeList

                Dim listerNodeListeChild As XmlNodeList

                listerNodeListeChild = ListeNodeParent.ChildNodes

                'Création d'un Nouvel element
                ncf = New Nourriture

                For Each node As XmlNode In listerNodeListeChild

                    ' Unknown children are ignored. A missing child leaves its field Nothing, and
                    ' a repeated child overwrites the earlier value.
                    Select Case node.Name.ToLower
                        Case "nom"
                            ncf.Nom = node.InnerText
                        Case "espece"
                            ncf.espece = node.InnerText
                        Case "type"
                            ncf.type = node.InnerText
                        Case "marque"
                            ncf.marque = node.InnerText
                    End Select
                Next

                '  Ajout de ncf dans la ArrayList NourrituresXmlArrayList
                NourrituresXmlArrayList.Add(ncf)

            Next

            'Trier la ArayList
            NourrituresXmlArrayList.Sort(New Nourriture.NameComparer)
        End If
    End Sub

    ''' <summary>
    ''' Alimente la zone de liste des Nourrituress
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub AlimenterListeNourritures()

        ' Déclaration des variables locales
        Dim i As Integer = 0
        ' Stays Nothing when no food matches. AddRange is then skipped and the list box stays
        ' empty.
        Dim lstNourrituresFiltrees As Object() = Nothing

        ' Vide la ArrayList NourritureRechXmlArrayList contenant les Nourrituress recherchés
        NourrituresRechXmlArrayList.Clear()

        'Charger la liste lstNourritureRechNomArrayList à partir de l'rrayList lstNourritureXmlArrayList
        For intLine As Integer = 0 To NourrituresXmlArrayList.Count - 1
            'Récupèrer l'Nourriture  dans l'lstNourritureXmlArrayList 
            Dim element = CType(NourrituresXmlArrayList(intLine), Nourriture)

            'Test sur le critère d'Nourriture
            Select Case cbxCriteresNourriture.SelectedItem.ToString

                Case "Tous"
                    ' Empty search text matches every food. Nom is tested first, and OrElse stops
                    ' at the first match, so marque, type and espece are only read when the
                    ' earlier fields do not match. A marque, type or espece that is Nothing is
                    ' read as empty text.
                    If element.Nom.ToLower.Contains(txtRechercheNourriture.Text.ToLower) OrElse If(element.marque, String.Empty).ToLower.Contains(txtRechercheNourriture.Text.ToLower) OrElse If(element.type, String.Empty).ToLower.Contains(txtRechercheNourriture.Text.ToLower) OrElse If(element.espece, String.Empty).ToLower.Contains(txtRechercheNourriture.Text.ToLower) Then
                        'Construction du tableau respectant les critères de recherche
                        ReDim Preserve lstNourrituresFiltrees(i)
                        ' The list box only shows names. The food itself is found again by its
                        ' index in NourrituresRechXmlArrayList.
                        lstNourrituresFiltrees(i) = element.Nom
                        'Ajout  de l'Nourriture dans la liste des recherches
                        NourrituresRechXmlArrayList.Add(element)
                        i += 1

                    End If
                Case "Nom"

                    If element.Nom.ToLower.Contains(txtRechercheNourriture.Text.ToLower) Then
                        'Construction du tableau respectant les critères de recherche
                        ReDim Preserve lstNourrituresFiltrees(i)
                        lstNourrituresFiltrees(i) = element.Nom
                        'Ajout  de l'Nourriture dans la liste des recherches
                        NourrituresRechXmlArrayList.Add(element)
                        i += 1

                    End If
            End Select

        Next intLine

        ' MAJ des Nourrituress Filtrée à afficher en fonction de la liste préalablement chargée liste mère.
        LstNourritures.Items.Clear()
        If lstNourrituresFiltrees IsNot Nothing Then

            LstNourritures.Items.AddRange(lstNourrituresFiltrees)

        End If

    End Sub

    ''' <summary>
    ''' Affichage du formatage du richTextBox associé à l'Nourriture sélectionnée.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub FormateRichText(ByVal element As Nourriture)

        richText.Text = String.Empty
        '****************** nom ***************************************************************
        richText.AppendText("Nom : ")
        ' Find returns the first occurrence in the whole box. A label is only located correctly
        ' while no earlier value contains the same text.
        richText.SelectionStart = richText.Find("Nom : ")
        ' The length leaves out the trailing space. "Nom : " starts at 0, so characters 0 to 4
        ' take the 14-pixel bold underlined blue style and the space at 5 does not.
        richText.SelectionLength = Len("Nom :")
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        ' Moves the caret just past the label with nothing selected, and sets the regular 12-pixel
        ' black style there.
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        If element.Nom IsNot Nothing Then
            richText.AppendText(element.Nom)
        Else
            ' A single space keeps the line when the field is Nothing.
            richText.AppendText(" ")
        End If
        ' Blank line between sections. The last section has none.
        richText.AppendText(vbCrLf & vbCrLf)


        '****************** marque ***************************************************************
        richText.AppendText("Marque : ")
        richText.SelectionStart = richText.Find("Marque : ")
        richText.SelectionLength = Len("Marque :")
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        If element.marque IsNot Nothing Then
            richText.AppendText(element.marque)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)


        '****************** type ***************************************************************
        richText.AppendText("Type : ")
        richText.SelectionStart = richText.Find("Type : ")
        richText.SelectionLength = Len("Type :")
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        If element.type IsNot Nothing Then
            richText.AppendText(element.type)
        Else
            richText.AppendText(" ")
        End If
        richText.AppendText(vbCrLf & vbCrLf)

        '****************** espèce ***************************************************************
        richText.AppendText("Espèce : ")
        richText.SelectionStart = richText.Find("Espèce : ")
        richText.SelectionLength = Len("Espèce :")
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Blue
        richText.SelectionStart += richText.SelectionLength
        richText.SelectionLength = 0
        richText.SelectionFont = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Pixel)
        richText.SelectionColor = Color.Black

        If element.espece IsNot Nothing Then
            richText.AppendText(element.espece)
        Else
            richText.AppendText(" ")
        End If


        'Focus sur la liste
        richText.Focus()
        ' Scrolls the box back to its start, then returns focus to the list so keyboard browsing
        ' can continue.
        richText.SelectionStart = 0
        richText.[Select](0, 0)
        richText.ScrollToCaret()
        LstNourritures.Focus()

    End Sub

#End Region
#Region "Method Associée à un richTextBox"

    Private Sub RichText_LinkClicked(ByVal sender As Object, ByVal e As LinkClickedEventArgs) Handles richText.LinkClicked

        ' Process.Start returns Nothing when no new process is started, so p may be Nothing
        ' afterwards.
        Try
            ' Start the default application associated with the protocol contained in the link
            If p IsNot Nothing Then p.Dispose()
            p = Process.Start(e.LinkText)
        Catch ex As Exception
            ' Any failure shows this same browser message, whatever the link was.
            MessageBox.Show("Erreur lors du lancement de votre navigateur internet...", "Erreur de lancement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
