Partial Class mainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents AjouterCrustaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifierCrustaceToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents tsListeEscargots As ToolStripMenuItem
    Friend WithEvents tsListeCrustaces As ToolStripMenuItem
    Friend WithEvents tsParametresEau As ToolStripMenuItem
    Friend WithEvents InventaireEscargotsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InventaireCrustacesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AjouterProduitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ModifierProduitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tsListeProduits As ToolStripMenuItem
    Friend WithEvents AjouterAlevinToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ModifierAlevinToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AjouterReproductionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ModifierReproductionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tsListeMarque As ToolStripMenuItem
    Friend WithEvents tsListeMagasin As ToolStripMenuItem
    Friend WithEvents tsListeAlevin As ToolStripMenuItem
    Friend WithEvents tsListeReproduction As ToolStripMenuItem
    Friend WithEvents AjouterMarqueToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AjouterMagasinToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tsAPropos As ToolStripMenuItem
    Friend WithEvents tsListeCoraux As ToolStripMenuItem
    Friend WithEvents ModifierCorauxToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AjouterCorauxToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NouveautesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents InventaireMatérielToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InventaireProduitsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExporterLesDonneesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ImporterLesDonneesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents InventaireCorauxToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReleveAnalyseDeLeauToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As ToolStripSeparator
    Friend WithEvents AjouterInvertebreMarinToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ModifierInvertebreMarinToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tsListeInvertebresMarins As ToolStripMenuItem
End Class
