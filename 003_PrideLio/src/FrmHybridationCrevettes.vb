''' <summary>
''' Tableau des hybridations entre espèces de crevettes (menu Outils), avec la légende de ses
''' symboles.
''' </summary>
Public Class FrmHybridationCrevettes

    ''' <summary>
    ''' The five legend entries appear in this order. Each call adds its symbol and then its label
    ''' to the same flow panel, so the legend reads as symbol–text pairs.
    ''' </summary>
    Private Sub FrmHybridationCrevettes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AjouterLegende(My.Resources.crevettes_Hybridation_possible, "Hybridation possible")
        AjouterLegende(My.Resources.crevettes_Hybridations_suspectees, "Hybridation suspectée")
        AjouterLegende(My.Resources.crevettes_Pas_hybridation2, "Pas d'hybridation")
        AjouterLegende(My.Resources.crevettes_Incompatibles, "Espèces incompatibles")
        AjouterLegende(My.Resources.crevettes_identique_changer, "Espèce identique, couleur changeante")
    End Sub

    ''' <summary>
    ''' Each call appends exactly two controls to flpLegende: a 24×24 picture and an auto-sized
    ''' label. Zoom scales the resource to fit while keeping its proportions. The label's top
    ''' padding of 5 lowers its text beside the icon, and the right padding of 16 separates it from
    ''' the next pair.
    ''' </summary>
    Private Sub AjouterLegende(ByVal symbole As Image, ByVal libelle As String)
        Dim pic As New PictureBox
        pic.Image = symbole
        pic.SizeMode = PictureBoxSizeMode.Zoom
        pic.Size = New Size(24, 24)
        Dim lbl As New Label
        lbl.Text = libelle
        lbl.AutoSize = True
        lbl.Padding = New Padding(0, 5, 16, 0)
        flpLegende.Controls.Add(pic)
        flpLegende.Controls.Add(lbl)
    End Sub

End Class
