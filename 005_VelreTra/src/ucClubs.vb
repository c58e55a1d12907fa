' Drives a clubs window: it loads club records from XML into a master list, shows a filtered list
' of club names, and fills a rich text pane with the selected club's details. ChargerFichierClubs
' fills and sorts ClubsXmlArrayList. AlimenterListeClubs filters it by the search text and the
' chosen criterion into ClubsRechXmlArrayList, which it keeps in the same order as the list box
' items. LstClubs_SelectedIndexChanged maps the selected index back to a Club and passes it to
' FormateRichText. ChargerFichierClubs must run before the list is built, and the criterion combo
' needs a selected item whenever clubs are loaded, because the filter reads it for every club.
Imports System
Imports System.Xml
Imports System.Xml.XPath
Imports System.Linq
Imports System.Collections
Imports System.Windows.Forms
Imports System.Drawing
Imports Obmetor.Common
Imports Obmetor.Database

''' <summary>
''' Holds the two club lists shared by the loading, filtering and selection code, plus the process
''' started from the last clicked link.
''' </summary>
Public Class ucClubs
    ''' <summary>
    ''' Holds the Process returned by the last successful link launch so that RichText_LinkClicked
    ''' can dispose it before starting another; it starts as a new, never-started Process.
    ''' </summary>
    Public p As New System.Diagnostics.Process
    ''' <summary>
    ''' Holds every club loaded by ChargerFichierClubs, in Club.NameComparer order;
    ''' AlimenterListeClubs only reads it.
    ''' </summary>
    Public ClubsXmlArrayList As New ArrayList
    ''' <summary>
    ''' Holds the clubs that passed the current filter, in the same order as the names in LstClubs,
    ''' so a list box index is also an index into this list; AlimenterListeClubs rebuilds it from
    ''' scratch on each call.
    ''' </summary>
    Public ClubsRechXmlArrayList As New ArrayList

#Region "Chargement de la fenêtre des Clubs"
    ''' <summary>
    ''' Editing the search text and changing the criterion both rebuild the whole list from the
    ''' master list, not from the previous result, so widening a search brings clubs back.
    ''' </summary>
    Private Sub TxtRechercheClubs_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtRechercheClub.TextChanged
        AlimenterListeClubs()
    End Sub
    Private Sub CbxCriteresClubs_SelectedlndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxCriteresClub.SelectedIndexChanged
        AlimenterListeClubs()
    End Sub
    ''' <summary>
    ''' Acts only when exactly one item is selected, since SelectedIndices(0) would fail with no
    ''' selection.
    ''' </summary>
    Private Sub LstClubs_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LstClubs.SelectedIndexChanged

        ' With search text present, the list box mirrors ClubsRechXmlArrayList. With empty text,
        ' Contains("") is true for any non-null field, so the list holds every club in master
        ' order and indexing the master list gives the same club.
        If Me.txtRechercheClub.Text <> String.Empty Then
            If LstClubs.SelectedItems.Count = 1 Then
                Dim Element As Club
                ' Example: master list [A (Ville "Lyon"), B ("Paris"), C ("Paray")], criterion
                ' "Ville", text "par" gives list items B, C and filtered list [B, C]; selecting
                ' index 1 returns C.
                Element = ClubsRechXmlArrayList(LstClubs.SelectedIndices(0))
                FormateRichText(Element)
            End If
        Else
            If LstClubs.SelectedItems.Count = 1 Then
                Dim Element As Club
                Element = ClubsXmlArrayList(LstClubs.SelectedIndices(0))
                FormateRichText(Element)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the list box from the master list. A club is kept when the chosen field,
    ''' lowercased, contains the lowercased search text, and each kept club's name and Club entry
    ''' are added at the same position in both outputs.
    ''' </summary>
    Public Sub AlimenterListeClubs()

        ' Counts matches so far, so it is also the next free slot in strClub.
        Dim j As Int32 = 0
        ' Stays Nothing until the first match; a search with no match therefore leaves it Nothing
        ' instead of an empty array.
        Dim strClub() As Object = Nothing

        ' Cleared before the loop so indices restart at zero and match the list box items added at
        ' the end.
        ClubsRechXmlArrayList.Clear()

        For e As Int32 = 0 To ClubsXmlArrayList.Count - 1
            Dim Element As Club
            Element = ClubsXmlArrayList(e)
            ' The combo's text picks which field(s) are tested. An item with no matching Case adds
            ' nothing, so the list comes out empty.
            Select Case Me.cbxCriteresClub.SelectedItem.ToString
                ' "Tous" keeps a club if any of its eleven text fields contains the search text;
                ' the first match stops the OrElse chain.
                Case "Tous"
                    If Element.Nom.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) _
                    OrElse Element.Adresse1.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) _
                    OrElse Element.Adresse2.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) _
                    OrElse Element.CodePostal.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) _
                    OrElse Element.Ville.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) _
                    OrElse Element.Pays.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) _
                    OrElse Element.Contact.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) _
                    OrElse Element.Telephone.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) _
                    OrElse Element.URL.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) _
                    OrElse Element.Activite.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) _
                    OrElse Element.Horaire.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) Then

                        ' Grows the array by one slot per match while keeping earlier entries:
                        ' after three matches j is 3 and strClub has indices 0 to 2.
                        ReDim Preserve strClub(j)
                        strClub(j) = Element.Nom
                        ' The club is appended to the filtered list at the same position its name
                        ' gets in strClub, which keeps the two aligned.
                        Dim eltRech As Club = New Club
                        eltRech = Element
                        ClubsRechXmlArrayList.Add(eltRech)
                        j += 1
                    End If

                ' Each remaining criterion tests one field with the same case-insensitive
                ' substring rule and records the match the same way as "Tous".
                Case "Nom"
                    If Element.Nom.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) Then

                        ReDim Preserve strClub(j)
                        strClub(j) = Element.Nom
                        Dim eltRech As Club = New Club
                        eltRech = Element
                        ClubsRechXmlArrayList.Add(eltRech)
                        j += 1
                    End If

                Case "Adresse1"
                    If Element.Adresse1.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) Then

                        ReDim Preserve strClub(j)
                        strClub(j) = Element.Nom
                        Dim eltRech As Club = New Club
                        eltRech = Element
                        ClubsRechXmlArrayList.Add(eltRech)
                        j += 1
                    End If

                Case "Adresse2"
                    If Element.Adresse2.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) Then

                        ReDim Preserve strClub(j)
                        strClub(j) = Element.Nom
                        Dim eltRech As Club = New Club
                        eltRech = Element
                        ClubsRechXmlArrayList.Add(eltRech)
                        j += 1
                    End If

                Case "Ville"
                    If Element.Ville.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) Then

                        ReDim Preserve strClub(j)
                        strClub(j) = Element.Nom
                        Dim eltRech As Club = New Club
                        eltRech = Element
                        ClubsRechXmlArrayList.Add(eltRech)
                        j += 1
                    End If

                Case "Pays"
                    If Element.Pays.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) Then

                        ReDim Preserve strClub(j)
                        strClub(j) = Element.Nom
                        Dim eltRech As Club = New Club
                        eltRech = Element
                        ClubsRechXmlArrayList.Add(eltRech)
                        j += 1
                    End If

                Case "Contact"
                    If Element.Contact.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) Then

                        ReDim Preserve strClub(j)
                        strClub(j) = Element.Nom
                        Dim eltRech As Club = New Club
                        eltRech = Element
                        ClubsRechXmlArrayList.Add(eltRech)
                        j += 1
                    End If

                Case "Activité"
                    If Element.Activite.ToLower.Contains(Me.txtRechercheClub.Text.ToLower) Then

                        ReDim Preserve strClub(j)
                        strClub(j) = Element.Nom
                        Dim eltRech As Club = New Club
                        eltRech = Element
                        ClubsRechXmlArrayList.Add(eltRech)
                        j += 1
                    End If


            End Select
        Next
        ' The old items are removed even when nothing matched, so a search without results shows
        ' an empty list.
        Me.LstClubs.Items.Clear()
        ' AddRange is only called when at least one name was collected.
        If strClub IsNot Nothing Then
            LstClubs.Items.AddRange(strClub)
        End If

    End Sub

    ''' <summary>
    ''' Reads the club XML and appends one Club per "clubs" element to the master list, then sorts
    ''' it. When the returned content is empty, nothing is added and the list keeps what it held.
    ''' </summary>
    Public Sub ChargerFichierClubs()
        Dim docClubs As New XmlDocument()
        ' Gets the XML text from Database.ChargerRessouce using the database file constant and the
        ' named resource.
        Dim contenu As String = Database.ChargerRessouce(ConstantesCommunes.FICHIER_DATABASE, "Obmetor.Database.Clubs.xml.gzip")
        If contenu <> String.Empty Then
            docClubs.LoadXml(contenu)

            ' Each element named "clubs", at any depth, is treated as one club record whose child
            ' elements carry its fields.
            Dim nodelistClubs As XmlNodeList = docClubs.GetElementsByTagName("clubs")
            Dim clubCourant As New Club
            For Each node As XmlNode In nodelistClubs
                Dim nodeEnfant As XmlNodeList = node.ChildNodes
                ' A fresh Club per record ensures fields from one record never carry over to the
                ' next; a field with no matching child keeps Club's default value.
                clubCourant = New Club
                For Each nodeEnfant2 As XmlNode In nodeEnfant
                    ' Child names are lowercased before matching, so "Ville" and "ville" fill the
                    ' same field; children with any other name are ignored.
                    Select Case nodeEnfant2.Name.ToLower
                        Case "nom"
                            clubCourant.Nom = nodeEnfant2.InnerText

                        Case "adresse1"
                            clubCourant.Adresse1 = nodeEnfant2.InnerText

                        Case "adresse2"
                            clubCourant.Adresse2 = nodeEnfant2.InnerText

                        Case "codepostal"
                            clubCourant.CodePostal = nodeEnfant2.InnerText

                        Case "ville"
                            clubCourant.Ville = nodeEnfant2.InnerText

                        Case "pays"
                            clubCourant.Pays = nodeEnfant2.InnerText

                        Case "contact"
                            clubCourant.Contact = nodeEnfant2.InnerText

                        Case "telephone"
                            clubCourant.Telephone = nodeEnfant2.InnerText

                        Case "url"
                            clubCourant.URL = nodeEnfant2.InnerText

                        Case "activite"
                            clubCourant.Activite = nodeEnfant2.InnerText

                        Case "horaire"
                            clubCourant.Horaire = nodeEnfant2.InnerText

                        Case "auteuraquabase"
                            clubCourant.auteurAquabase = nodeEnfant2.InnerText

                        Case "urlaquabase"
                            ' The stored value is the node's text appended to a fixed view-page
                            ' address prefix, not the raw text.
                            clubCourant.urlAquabase = "http://www.aquabase.org/club/view.php3?id=" & nodeEnfant2.InnerText

                    End Select
                Next
                ' The record is added after all its children are read, even if none of them
                ' matched a known name.
                ClubsXmlArrayList.Add(clubCourant)
            Next
            ' Sorting here fixes the order that list box positions refer to, since
            ' AlimenterListeClubs walks the master list front to back.
            ClubsXmlArrayList.Sort(New Club.NameComparer)


        End If
    End Sub
    ''' <summary>
    ''' Clears the pane, then writes eleven "Label : value" entries. Each label is bold, underlined,
    ''' 14-pixel and blue; the insertion format is then reset to regular, 12-pixel and black before
    ''' the value is appended.
    ''' </summary>
    Public Sub FormateRichText(ByVal element As Club)

        Me.richText.Text = String.Empty

        ' Example: "Nom : " is appended at offset 0; Find returns 0, and a length of Len("Nom :")
        ' = 5 selects "Nom :" without the trailing space, so only label and colon are styled.
        Me.richText.AppendText("Nom : ")
        Me.richText.SelectionStart = Me.richText.Find("Nom : ")
        Me.richText.SelectionLength = Len("Nom :")
        Me.richText.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        14, _
        FontStyle.Bold Or FontStyle.Underline, _
        GraphicsUnit.Pixel _
        )
        Me.richText.SelectionColor = Drawing.Color.Blue
        ' Moving the start past the styled label and collapsing the selection to zero length turns
        ' the next font and color settings into the insertion format instead of restyling the
        ' label.
        Me.Richtext.SelectionStart += Me.richtext.SelectionLength
        Me.Richtext.SelectionLength = 0
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        12, _
        FontStyle.Regular, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Black
        ' A missing value is written as a single space, so the label is still followed by text
        ' before the blank line.
        If Not element.Nom Is Nothing Then
            Me.Richtext.AppendText(element.Nom)
        Else
            Me.Richtext.AppendText(" ")
        End If

        ' Two line breaks leave one empty line between entries; the last entry, Horaire, gets
        ' none.
        Me.Richtext.AppendText(vbNewLine & vbNewLine)


        Me.Richtext.AppendText("Adresse1 : ")
        ' The same label, style and value sequence repeats for each field, and every label is
        ' located by searching the text for it.
        Me.Richtext.SelectionStart = Me.Richtext.Find("Adresse1 : ")
        Me.Richtext.SelectionLength = Len("Adresse1 :")
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        14, _
        FontStyle.Bold Or FontStyle.Underline, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Blue
        Me.Richtext.SelectionStart += Me.Richtext.SelectionLength
        Me.Richtext.SelectionLength = 0
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        12, _
        FontStyle.Regular, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Black
        If Not element.Adresse1 Is Nothing Then
            Me.Richtext.AppendText(element.Adresse1)
        Else
            Me.Richtext.AppendText(" ")
        End If

        Me.Richtext.AppendText(vbNewLine & vbNewLine)


        Me.Richtext.AppendText("Adresse2 : ")
        Me.Richtext.SelectionStart = Me.Richtext.Find("Adresse2 : ")
        Me.Richtext.SelectionLength = Len("Adresse2 :")
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        14, _
        FontStyle.Bold Or FontStyle.Underline, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Blue
        Me.Richtext.SelectionStart += Me.Richtext.SelectionLength
        Me.Richtext.SelectionLength = 0
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        12, _
        FontStyle.Regular, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Black
        If Not element.Adresse2 Is Nothing Then
            Me.Richtext.AppendText(element.Adresse2)
        Else
            Me.Richtext.AppendText(" ")
        End If

        Me.Richtext.AppendText(vbNewLine & vbNewLine)


        ' The label text does not have to match the property name; only the string given to Find
        ' and Len must match the label just appended.
        Me.Richtext.AppendText("Code Postal : ")
        Me.Richtext.SelectionStart = Me.Richtext.Find("Code Postal : ")
        Me.Richtext.SelectionLength = Len("Code Postal :")
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        14, _
         FontStyle.Bold Or FontStyle.Underline, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Blue
        Me.Richtext.SelectionStart += Me.Richtext.SelectionLength
        Me.Richtext.SelectionLength = 0
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        12, _
        FontStyle.Regular, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Black
        If Not element.CodePostal Is Nothing Then
            Me.Richtext.AppendText(element.CodePostal)
        Else
            Me.Richtext.AppendText(" ")
        End If

        Me.Richtext.AppendText(vbNewLine & vbNewLine)


        Me.Richtext.AppendText("Ville : ")
        Me.Richtext.SelectionStart = Me.Richtext.Find("Ville : ")
        Me.Richtext.SelectionLength = Len("Ville :")
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        14, _
        FontStyle.Bold Or FontStyle.Underline, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Blue
        Me.Richtext.SelectionStart += Me.Richtext.SelectionLength
        Me.Richtext.SelectionLength = 0
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        12, _
        FontStyle.Regular, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Black
        If Not element.Ville Is Nothing Then
            Me.Richtext.AppendText(element.Ville)
        Else
            Me.Richtext.AppendText(" ")
        End If

        Me.Richtext.AppendText(vbNewLine & vbNewLine)


        Me.Richtext.AppendText("Pays : ")
        Me.Richtext.SelectionStart = Me.Richtext.Find("Pays : ")
        Me.Richtext.SelectionLength = Len("Pays :")
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        14, _
        FontStyle.Bold Or FontStyle.Underline, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Blue
        Me.Richtext.SelectionStart += Me.Richtext.SelectionLength
        Me.Richtext.SelectionLength = 0
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        12, _
        FontStyle.Regular, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Black
        If Not element.Pays Is Nothing Then
            Me.Richtext.AppendText(element.Pays)
        Else
            Me.Richtext.AppendText(" ")
        End If

        Me.Richtext.AppendText(vbNewLine & vbNewLine)


        Me.Richtext.AppendText("Contact : ")
        Me.Richtext.SelectionStart = Me.Richtext.Find("Contact : ")
        Me.Richtext.SelectionLength = Len("Contact :")
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        14, _
        FontStyle.Bold Or FontStyle.Underline, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Blue
        Me.Richtext.SelectionStart += Me.Richtext.SelectionLength
        Me.Richtext.SelectionLength = 0
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        12, _
        FontStyle.Regular, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Black
        If Not element.Contact Is Nothing Then
            Me.Richtext.AppendText(element.Contact)
        Else
            Me.Richtext.AppendText(" ")
        End If

        Me.Richtext.AppendText(vbNewLine & vbNewLine)

        Me.Richtext.AppendText("Telephone : ")
        Me.Richtext.SelectionStart = Me.Richtext.Find("Telephone : ")
        Me.Richtext.SelectionLength = Len("Telephone :")
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        14, _
        FontStyle.Bold Or FontStyle.Underline, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Blue
        Me.Richtext.SelectionStart += Me.Richtext.SelectionLength
        Me.Richtext.SelectionLength = 0
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        12, _
        FontStyle.Regular, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Black
        If Not element.Telephone Is Nothing Then
            Me.Richtext.AppendText(element.Telephone)
        Else
            Me.Richtext.AppendText(" ")
        End If

        Me.Richtext.AppendText(vbNewLine & vbNewLine)


        Me.Richtext.AppendText("URL : ")
        Me.Richtext.SelectionStart = Me.Richtext.Find("URL : ")
        Me.Richtext.SelectionLength = Len("URL :")
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        14, _
        FontStyle.Bold Or FontStyle.Underline, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Blue
        Me.Richtext.SelectionStart += Me.Richtext.SelectionLength
        Me.Richtext.SelectionLength = 0
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        12, _
        FontStyle.Regular, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Black
        If Not element.URL Is Nothing Then
            Me.Richtext.AppendText(element.URL)
        Else
            Me.Richtext.AppendText(" ")
        End If

        Me.Richtext.AppendText(vbNewLine & vbNewLine)


        Me.Richtext.AppendText("Activité : ")
        Me.Richtext.SelectionStart = Me.Richtext.Find("Activité : ")
        Me.Richtext.SelectionLength = Len("Activité :")
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        14, _
        FontStyle.Bold Or FontStyle.Underline, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Blue
        Me.Richtext.SelectionStart += Me.Richtext.SelectionLength
        Me.Richtext.SelectionLength = 0
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        12, _
        FontStyle.Regular, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Black
        If Not element.Activite Is Nothing Then
            Me.Richtext.AppendText(element.Activite)
        Else
            Me.Richtext.AppendText(" ")
        End If

        Me.Richtext.AppendText(vbNewLine & vbNewLine)


        Me.Richtext.AppendText("Horaire : ")
        Me.Richtext.SelectionStart = Me.Richtext.Find("Horaire : ")
        Me.Richtext.SelectionLength = Len("Horaire :")
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        14, _
        FontStyle.Bold Or FontStyle.Underline, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Blue
        Me.Richtext.SelectionStart += Me.Richtext.SelectionLength
        Me.Richtext.SelectionLength = 0
        Me.Richtext.SelectionFont = New Font( _
        "Microsoft Sans Serif", _
        12, _
        FontStyle.Regular, _
        GraphicsUnit.Pixel _
        )
        Me.Richtext.SelectionColor = Drawing.Color.Black
        If Not element.Horaire Is Nothing Then
            Me.Richtext.AppendText(element.Horaire)
        Else
            Me.Richtext.AppendText(" ")
        End If

        ' Focusing the pane and putting the caret at offset 0 lets ScrollToCaret show the top of
        ' the details. Focus then returns to the list box so arrow keys keep moving through the
        ' clubs.
        Me.richText.Focus()
        Me.richText.SelectionStart = 0
        Me.richText.Select(0, 0)
        Me.richText.ScrollToCaret()

        Me.LstClubs.Focus()

    End Sub
    ''' <summary>
    ''' Raised when a link detected in the pane is clicked; the clicked link text is passed to
    ''' Process.Start.
    ''' </summary>
    Private Sub RichText_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) _
     Handles richText.LinkClicked
        Try
            ' Disposes the previous process object before the field is replaced. The check is
            ' needed because Process.Start can return Nothing when no new process is created.
            If p IsNot Nothing Then p.Dispose()
            ' Passing a URL string to Process.Start makes the shell open it with the associated
            ' application.
            p = System.Diagnostics.Process.Start(e.LinkText)

        Catch ex As Exception
            ' Any failure to start, such as a malformed link or no associated application, is
            ' reported in a message box instead of being propagated to the event caller.
            System.Windows.Forms.MessageBox.Show(
             "Erreur lors du lancement de votre navigateur internet...",
             "Erreur de lancement",
             MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

End Class
