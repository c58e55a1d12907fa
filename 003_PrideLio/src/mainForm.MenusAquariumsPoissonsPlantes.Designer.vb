Partial Class mainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents AjouterAquariumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifierAquariumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjouterEntretienToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBtnSauvegarder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBtnRestaurer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ModifierMarqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifierMagasinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifierEntretienToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblTitre As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ModifierPoissonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifierMaterielToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsListeAqua As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsListeMateriel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsListePoissons As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsListePlantes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsListeEntretien As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CentreDeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SauvegarderLesDonneesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestaurerLesDonneesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CentreDeMisesAJourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsCentreMiseAJourInternet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AjouterPoissonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjouterPlanteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjouterMaterielToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifierPlanteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssistantToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterMainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RapportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SupprimerToutesLesDonneesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VelreTraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VelteMexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InventairePlantesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventairePoissonsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjouterEscargotToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ModifierEscargotToolStripMenuItem As ToolStripMenuItem
End Class
