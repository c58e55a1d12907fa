' Sample routines for XML product data: reading a file and showing tag contents in message boxes,
' searching and filtering Product.xml through a DataSet and DataView, and writing one Product
' element with an XmlTextWriter. Each read or query routine loads its own file and they share no
' state; results are only displayed or written to Result.xml.
Imports System.IO
Imports System.Xml
Public Class XmlClasse
    Private Sub Lecture(ByVal fichier As String, ByVal tag As String)
        Dim list As XmlNodeList
        'lecture d un fichier
        Dim xmlDOc As New XmlDocument()
        Using fileStream As New FileStream(fichier, FileMode.Open, FileAccess.Read)
            xmlDOc.Load(fileStream)
        End Using
        ' GetElementsByTagName matches at any depth; each matched element needs at least three
        ' child nodes, or Item returns Nothing and the InnerText access throws.
        list = xmlDOc.GetElementsByTagName(tag)
        For i = 0 To list.Count - 1 '----pour lire les étiquettes de tag-------
            list(i).ChildNodes.Item(0).InnerText.Trim()
            MsgBox(list(i).ChildNodes.Item(0).InnerText.Trim() & " | " & list(i).ChildNodes.Item(1).InnerText.Trim() & " | " & list(i).ChildNodes.Item(2).InnerText.Trim()) 'Pour Afficher les informations de tag-------
        Next

        'A utiliser Pour Chercher une valeur

    End Sub
    Private Sub Chercher()
        Dim ds As New DataSet()
        Using xmlRead As XmlReader = XmlReader.Create("Product.xml", New XmlReaderSettings())
            'Lecture du fichier
            ds.ReadXml(xmlRead)
        End Using
        Dim table As New DataView(ds.Tables(0))

        ' Find searches on the Sort key, so Sort must be set first; it returns the row index in
        ' the view, or -1 when absent.
        table.Sort = "Product_Name"
        'Recherche
        Dim result As Integer = table.Find("Product2")
        If result = -1 Then

            MsgBox("Item Not Found")

        Else

            MsgBox(table(result)("Product_Name").ToString() & "  " & table(result)("Product_Price").ToString())

        End If


    End Sub
    '---------------------pour Filtrer une valeur-------------
    Private Sub Filtrer()
        Dim ds As New DataSet()
        Using xmlRead As XmlReader = XmlReader.Create("Product.xml", New XmlReaderSettings())
            ds.ReadXml(xmlRead)
        End Using
        ' Keeps current rows with Product_price at least 3000, ordered by Product_Name; ToTable
        ' copies them for writing to Result.xml.
        Dim dv As New DataView(ds.Tables(0), "Product_price > = 3000", "Product_Name", DataViewRowState.CurrentRows)

        'Enregistrer le resultat dans le fichier
        dv.ToTable().WriteXml("Result.xml")
        MsgBox("Done")
    End Sub
    '-----------------Créer un fichier Xml par Ecriture en utilisant XmlTextWriter-------------------------
    Private Sub CreateNode(ByVal pID As String, ByVal pName As String, ByVal pPrice As String, ByVal writer As XmlTextWriter)
        ' The writer must already be inside an open document; each child element is closed before
        ' the next starts, and the final WriteEndElement closes Product.
        writer.WriteStartElement("Product")
        writer.WriteStartElement("Product_id")
        writer.WriteString(pID)
        writer.WriteEndElement()

        writer.WriteStartElement("Product_name")
        writer.WriteString(pName)
        writer.WriteEndElement()

        writer.WriteStartElement("Product_price")
        writer.WriteString(pPrice)
        writer.WriteEndElement()

        writer.WriteEndElement()
    End Sub
End Class
