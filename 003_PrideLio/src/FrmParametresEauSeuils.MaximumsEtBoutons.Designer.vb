Partial Class FrmParametresEauSeuils
    Inherits Presentation.FormBase

    Friend WithEvents txtCalciumMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtDensiteMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtTempMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtO2Min As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtNO3Min As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtFeMin As System.Windows.Forms.NumericUpDown

    Friend WithEvents lblTemp As System.Windows.Forms.Label
    Friend WithEvents txtMagnesiumMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtSaliniteMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtAlcalinMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtConductiviteMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtPO4Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtNO3Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtNO2Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtNH3Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtPHMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtSilicateMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtCalciumMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtDensiteMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtCuivreMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtFeMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtCO2Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtO2Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtKHMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtGHMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtTempMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnEnregistrer As System.Windows.Forms.Button
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents lblMaxiEauMer As System.Windows.Forms.Label
    Friend WithEvents lblMiniEauMer As System.Windows.Forms.Label
    Friend WithEvents lblMaxiEauDouce As System.Windows.Forms.Label
    Friend WithEvents lblMiniEauDouce As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbxAquarium As System.Windows.Forms.ComboBox
    Friend WithEvents txtBoreMax As NumericUpDown
    Friend WithEvents txtIodeMax As NumericUpDown
    Friend WithEvents txtStrontiumMax As NumericUpDown
    Friend WithEvents lblUniteBore As Label
    Friend WithEvents txtBoreMin As NumericUpDown
    Friend WithEvents Bore As CheckBox
    Friend WithEvents lblUniteIode As Label
    Friend WithEvents txtIodeMin As NumericUpDown
    Friend WithEvents Iode As CheckBox
    Friend WithEvents lblUniteStrontium As Label
    Friend WithEvents txtStrontiumMin As NumericUpDown
    Friend WithEvents Strontium As CheckBox
End Class
