Imports PrideLio

' What the test classes share: a control found by its name, the program's data set (mainForm.Bdd1)
' emptied, given rows or read back from bdd.xml, and the message boxes answered while an action runs.
Friend Module Commun

    Friend Function Champ(Of T As Control)(parent As Control, nom As String) As T
        Return CType(parent.Controls.Find(nom, True)(0), T)
    End Function

    Friend Sub ViderLaBase()
        For Each table As DataTable In mainForm.Bdd1.Tables
            table.Clear()
        Next
    End Sub

    ' A row added to a table of the data set, its columns and values given in turn.
    Friend Function Ajoute(table As String, ParamArray champs() As Object) As DataRow
        Dim ligne = mainForm.Bdd1.Tables(table).NewRow()
        For i As Integer = 0 To champs.Length - 1 Step 2
            ligne(CStr(champs(i))) = champs(i + 1)
        Next
        mainForm.Bdd1.Tables(table).Rows.Add(ligne)
        Return ligne
    End Function

    ' bdd.xml read back into the data set in place of what is in memory.
    Friend Function Relu(table As String) As DataTable
        ViderLaBase()
        FonctionsPrideLio.LectureXmlEnBdd()
        Return mainForm.Bdd1.Tables(table)
    End Function

    ''' <summary>
    ''' Answers the program's message boxes with their first button (OK, Yes) while action runs, and
    ''' returns their captions.
    ''' </summary>
    Friend Function EnAcceptantLesMessages(action As Action) As List(Of String)
        Dim titres As New List(Of String)
        Dim minuterie As New Timer With {.Interval = 200}
        AddHandler minuterie.Tick, Sub()
                                       For Each fenetre As Form In Application.OpenForms
                                           If fenetre.GetType().Name.Contains("MessageBox") Then
                                               Dim boutons = fenetre.Controls.OfType(Of Button)().OrderBy(Function(b) b.Left).ToList()
                                               If boutons.Count > 0 Then
                                                   titres.Add(fenetre.Text)
                                                   boutons(0).PerformClick()
                                               End If
                                               Exit For
                                           End If
                                       Next
                                   End Sub
        minuterie.Start()
        Try
            action()
        Finally
            minuterie.Stop()
        End Try
        Return titres
    End Function

End Module
