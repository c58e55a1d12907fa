Imports System.IO
Imports Obmetor.Common
Imports PrideLio
Imports Xunit

' The inventory lists and detail forms, driven as a user does: a list's toolbar opens the detail
' form modally, and a timer running inside that modal loop fills the form and saves it. Message
' boxes are answered Yes (or OK) and their captions kept.
Public Class InventoryTests
    Implements IDisposable

    Private ReadOnly minuterie As New Timer With {.Interval = 20}
    Private ReadOnly attentes As New List(Of KeyValuePair(Of String, Action(Of Form)))
    Private ReadOnly messages As New List(Of String)
    Private erreur As Exception

    Public Sub New()
        Dim dossier = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dossier)
        ConstantesCommunes.CHEMIN_LOCAL_BDD_XML = Path.Combine(dossier, "bdd.xml")
        ConstantesCommunes.CHEMIN_LOCAL_IMAGES = dossier
        ConstantesCommunes.FICHIER_DATABASE = GetType(Obmetor.Database.Database).Assembly.Location
        ConstantesCommunes.VERSION_DONATEUR = True
        ' Closing a list makes the main window, which reads bdd.xml: done once here, before the timer runs.
        Dim premiere As New frmAquaListe
        premiere.Show()
        premiere.Close()
        For Each table As DataTable In mainForm.Bdd1.Tables
            table.Clear()
        Next
        FonctionsPrideLio.ChargeBdd(False)
        AddHandler Application.ThreadException, Sub(o, e) erreur = If(erreur, e.Exception)
        AddHandler minuterie.Tick, AddressOf Surveiller
        minuterie.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        minuterie.Stop()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    Private Sub Surveiller(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                messages.Add(f.Text)
                Dim oui = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.DialogResult = DialogResult.OK)
                If oui Is Nothing Then f.Close() Else oui.PerformClick()
                Return
            End If
            Dim attente = attentes.FirstOrDefault(Function(a) a.Key = f.GetType().Name)
            If attente.Value IsNot Nothing Then
                attentes.Remove(attente)
                Try
                    attente.Value.Invoke(f)
                Catch ex As Exception
                    erreur = ex
                    f.Close()
                End Try
                Return
            End If
        Next
    End Sub

    ' What to do with the next form of that class to show.
    Private Sub Quand(nomForm As String, action As Action(Of Form))
        attentes.Add(New KeyValuePair(Of String, Action(Of Form))(nomForm, action))
    End Sub

    ' Clicks a toolbar button whose form opens modally, then raises what failed inside it.
    Private Sub Cliquer(f As Form, nomBouton As String)
        Bouton(f, nomBouton).PerformClick()
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
    End Sub

    Private Shared Function Tous(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Tous(c)))
    End Function

    Private Shared Function Champ(Of T As Control)(f As Form, nom As String) As T
        Return CType(f.Controls.Find(nom, True)(0), T)
    End Function

    Private Shared Function Bouton(f As Form, nom As String) As ToolStripItem
        Return Tous(f).OfType(Of ToolStrip).First(Function(t) t.Items.ContainsKey(nom)).Items(nom)
    End Function

    ' What a user must fill: the empty name box and each list left without a choice. Then saves.
    Private Shared Sub RemplirEtEnregistrer(f As Form, nom As String)
        For Each c In Tous(f).Where(Function(x) x.Visible AndAlso x.Enabled)
            If TypeOf c Is TextBox AndAlso c.Name.StartsWith("txtNom") AndAlso c.Text = String.Empty Then c.Text = nom
            Dim liste = TryCast(c, ComboBox)
            If liste IsNot Nothing AndAlso liste.SelectedIndex = -1 AndAlso liste.Items.Count > 0 Then liste.SelectedIndex = liste.Items.Count - 1
        Next
        Dim enregistrer = Champ(Of Button)(f, "btnEnregistrer")
        Assert.True(enregistrer.Enabled, f.Name & " ne permet pas d'enregistrer")
        enregistrer.PerformClick()
        If f.Visible Then f.Close()
    End Sub

    Private Shared Function Ouvrir(nomForm As String, Optional numIdAqua As String = Nothing) As Form
        Dim f = CType(Activator.CreateInstance(GetType(mainForm).Assembly.GetType("PrideLio." & nomForm)), Form)
        If numIdAqua IsNot Nothing Then CObj(f).inputNumIdAqua = numIdAqua
        f.Show()
        Return f
    End Function

    Private Shared Function Lignes(liste As Form) As List(Of String)
        Dim grille = Tous(liste).OfType(Of DataGridView).First()
        Return grille.Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) If(c.Value, String.Empty).ToString())).ToList()
    End Function

    ' bdd.xml read back into the data set in place of what is in memory.
    Private Shared Function Relu(table As String) As DataTable
        For Each t As DataTable In mainForm.Bdd1.Tables
            t.Clear()
        Next
        FonctionsPrideLio.LectureXmlEnBdd()
        Return mainForm.Bdd1.Tables(table)
    End Function

    Private Function CreerAquarium(nom As String, type As String) As String
        Dim liste = Ouvrir("frmAquaListe")
        Quand("FrmAquaDetail", Sub(f)
                                   Champ(Of ComboBox)(f, "cbxTypeAqua").SelectedItem = type
                                   RemplirEtEnregistrer(f, nom)
                               End Sub)
        Cliquer(liste, "tsBtnAjouter")
        Assert.Contains(nom, Lignes(liste))
        liste.Close()
        Return mainForm.Bdd1.Tables("Aquarium").Select("nom='" & nom & "'")(0)("numIdAqua").ToString()
    End Function

    <Fact>
    Public Sub UnAquariumCreeSeVoitDansLaListeEtDansBddXml()
        CreerAquarium("Bac du salon", "Eau de mer")
        Assert.Equal("Eau de mer", Relu("Aquarium").Select("nom='Bac du salon'")(0)("type"))
    End Sub

    <Theory>
    <InlineData("frmPoissonListe", "FrmPoissonDetail", "Poisson")>
    <InlineData("frmPlanteListe", "FrmPlanteDetail", "Plante")>
    <InlineData("frmEscargotListe", "frmEscargotDetail", "Escargot")>
    <InlineData("frmCrustaceListe", "frmCrustaceDetail", "Crustace")>
    <InlineData("frmCorauxListe", "frmCorauxDetail", "Coraux")>
    <InlineData("frmInvertebreMarinListe", "frmInvertebreMarinDetail", "Invertebre")>
    <InlineData("FrmAxolotlListe", "FrmAxolotlDetail", "Axolotl")>
    <InlineData("frmDecorationListe", "FrmDecorationDetail", "Decoration")>
    Public Sub UneFicheCreeDansUnAquariumSeVoitDansSaListeEtDansBddXml(nomListe As String, nomDetail As String, table As String)
        Dim numIdAqua = CreerAquarium("Bac test", "Eau de mer")
        Dim liste = Ouvrir(nomListe, numIdAqua)
        Quand(nomDetail, Sub(f) RemplirEtEnregistrer(f, "Fiche test"))
        Cliquer(liste, "tsBtnAjouter")
        Assert.Contains("Fiche test", Lignes(liste))
        Assert.Single(Relu(table).Select("nom='Fiche test' and numIdAqua=" & numIdAqua))
    End Sub

End Class
