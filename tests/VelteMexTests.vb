Imports VelteMex
Imports Xunit

Public Class VelteMexTests

    Private Shared Function Resultat(calculatrice As MainForm, nom As String) As Double
        Return CDbl(Champ(Of TextBox)(calculatrice, nom).Text)
    End Function

    <Fact>
    Public Sub DonneesChangeCalculeVolumesChauffageEtPoids()
        Using calculatrice As New MainForm()
            ' Valeurs par défaut : 100 x 40 x 40 cm, 4 cm de gravier, verre de 6 mm, 2 kg de décor, 20 °C / 26 °C, avec couvercle.
            calculatrice.DonneesChange()
            Assert.Equal(160, Resultat(calculatrice, "txtResVolumeBrut"), 6)
            Assert.Equal(136, Resultat(calculatrice, "txtResVolumeUtile"), 6)
            Assert.Equal(75, Resultat(calculatrice, "txtResPuissanceWatt"), 6)
            Assert.Equal(24, Resultat(calculatrice, "txtPoidsGravier"), 6)
            Assert.Equal(184.8, Resultat(calculatrice, "txtPoidsTotal"), 6)

            ' Cocher "aquarium ouvert" recalcule : 69,12 W arrondis à 75, et 25 % de marge donnent 100.
            Champ(Of CheckBox)(calculatrice, "ckbAquaOuvert").Checked = True
            Assert.Equal(75, Resultat(calculatrice, "txtResPuissanceWatt"), 6)
            Assert.Contains("une résistance de 100 Watts", Champ(Of TextBox)(calculatrice, "TextBoxResume").Text)

            ' Un bac de 60 x 30 x 35 cm, saisi champ par champ.
            Champ(Of NumericUpDown)(calculatrice, "numLongueur").Value = 60
            Champ(Of NumericUpDown)(calculatrice, "numLargeur").Value = 30
            Champ(Of NumericUpDown)(calculatrice, "numHauteur").Value = 35
            Assert.Equal(63, Resultat(calculatrice, "txtResVolumeBrut"), 6)
            Assert.Equal(53.55, Resultat(calculatrice, "txtResVolumeUtile"), 6)
            Assert.Equal(50, Resultat(calculatrice, "txtResPuissanceWatt"), 6)
            Assert.Equal(10.8, Resultat(calculatrice, "txtPoidsGravier"), 6)
            Assert.Equal(78.5, Resultat(calculatrice, "txtPoidsTotal"), 6)
            Champ(Of CheckBox)(calculatrice, "ckbAquaOuvert").Checked = False
            Assert.Equal(50, Resultat(calculatrice, "txtResPuissanceWatt"), 6)
            ' 25,056 W, à peine plus de 25, demandent le multiple de 25 au-dessus.
            Champ(Of NumericUpDown)(calculatrice, "numHauteur").Value = 28
            Assert.Equal(50, Resultat(calculatrice, "txtResPuissanceWatt"), 6)
        End Using
    End Sub

    <Fact>
    Public Sub UnNombreTapeEstPrisQuandOnQuitteLaCase()
        Using calculatrice As New MainForm()
            calculatrice.Show()
            Champ(Of TabControl)(calculatrice, "TabControl").SelectedIndex = 0
            Dim longueur = Champ(Of NumericUpDown)(calculatrice, "numLongueur")
            Dim largeur = Champ(Of NumericUpDown)(calculatrice, "numLargeur")
            ' 100 remplacé par 80, puis Tab vers la largeur, où 35 remplace 40 : 80 x 35 x 40 cm font 112 L.
            Taper(longueur, "80")
            Taper(largeur, "35", longueur)
            longueur.Focus()
            Assert.Equal(112, Resultat(calculatrice, "txtResVolumeBrut"), 6)
            ' Un seul chiffre tapé ensuite dans la même case compte aussi : 9 x 35 x 40 cm font 12,6 L.
            Taper(longueur, "9")
            largeur.Focus()
            Assert.Equal(12.6, Resultat(calculatrice, "txtResVolumeBrut"), 6)
        End Using
    End Sub

    <Fact>
    Public Sub ConversionsDeDureteDansLesDeuxSens()
        Using calculatrice As New MainForm()
            ' °GH vers °TH et ppm.
            Champ(Of NumericUpDown)(calculatrice, "numDGH").Value = 5
            Assert.Equal(8.925, CDbl(Champ(Of NumericUpDown)(calculatrice, "numFTH").Value), 3)
            Assert.Equal(89.25, CDbl(Champ(Of NumericUpDown)(calculatrice, "numPPMT").Value), 3)
            Assert.Equal("Eau douce", Champ(Of Label)(calculatrice, "lblResumeDureteTotale").Text)

            ' ppm vers °TAC et °KH, avec le texte de la barre.
            Champ(Of NumericUpDown)(calculatrice, "numPPMC").Value = 100
            Assert.Equal(10, CDbl(Champ(Of NumericUpDown)(calculatrice, "numFTAC").Value), 3)
            Assert.Equal(5.602, CDbl(Champ(Of NumericUpDown)(calculatrice, "numDKH").Value), 3)
            Assert.StartsWith("Eau douce", Champ(Of Label)(calculatrice, "lblResumeDureteCarbonatee").Text)
        End Using
    End Sub

End Class

' Des chiffres tapés au clavier dans une case, son texte sélectionné, ou la case atteinte par Tab
' depuis la case précédente : chaque touche arrive dans la procédure de fenêtre de la zone de texte
' de la case comme Mono y porte une frappe réelle (WM_KEYDOWN, WM_CHAR, WM_KEYUP), Tab par
' PreProcessMessage, comme la boucle de messages la porte.
Friend Module Clavier

    Friend Sub Taper(boite As NumericUpDown, chiffres As String, Optional precedente As NumericUpDown = Nothing)
        Dim zone = boite.Controls.OfType(Of TextBox)().Single()
        If precedente Is Nothing Then
            boite.Focus()
            zone.SelectAll()
        Else
            Dim depart = precedente.Controls.OfType(Of TextBox)().Single()
            depart.PreProcessMessage(Message.Create(depart.Handle, &H100, New IntPtr(Keys.Tab), IntPtr.Zero))
            Assert.True(zone.Focused)
        End If
        Dim procedure = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        For Each chiffre In chiffres
            For Each code In {&H100, &H102, &H101}
                procedure.Invoke(zone, {Message.Create(zone.Handle, code, New IntPtr(AscW(chiffre)), IntPtr.Zero)})
            Next
        Next
    End Sub

End Module
