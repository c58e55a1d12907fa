Partial Class FrmParametresEauDetail
    Inherits Presentation.FormBase
    Implements Presentation.IFormBase

    Friend WithEvents Panel1 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lblDate As Label
    Friend WithEvents dtpDate As DateTimePicker
    Friend WithEvents lblCommentaires As Label
    Friend WithEvents txtPH As NumericUpDown
    Friend WithEvents txtGH As NumericUpDown
    Friend WithEvents txtKH As NumericUpDown
    Friend WithEvents txtCO2 As NumericUpDown
    Friend WithEvents txtNO3 As NumericUpDown
    Friend WithEvents txtNO2 As NumericUpDown
    Friend WithEvents txtPO4 As NumericUpDown
    Friend WithEvents txtNH3 As NumericUpDown
    Friend WithEvents txtFe As NumericUpDown
    Friend WithEvents btnEnregistrer As Button
    Friend WithEvents btnQuitter As Button
    Friend WithEvents txtO2 As NumericUpDown
    Friend WithEvents lblValeursCalculees As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents lblTemp As System.Windows.Forms.Label
    Friend WithEvents txtTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtDensite As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtCalcium As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtAlcalin As System.Windows.Forms.NumericUpDown
    Friend WithEvents alcalin As System.Windows.Forms.CheckBox
    Friend WithEvents calcium As System.Windows.Forms.CheckBox
    Friend WithEvents densite As System.Windows.Forms.CheckBox
    Friend WithEvents PO4 As System.Windows.Forms.CheckBox
    Friend WithEvents Fe As System.Windows.Forms.CheckBox
    Friend WithEvents CO2 As System.Windows.Forms.CheckBox
    Friend WithEvents O2 As System.Windows.Forms.CheckBox
    Friend WithEvents NO3 As System.Windows.Forms.CheckBox
    Friend WithEvents temp As System.Windows.Forms.CheckBox
    Friend WithEvents NO2 As System.Windows.Forms.CheckBox
    Friend WithEvents NH3 As System.Windows.Forms.CheckBox
    Friend WithEvents KH As System.Windows.Forms.CheckBox
    Friend WithEvents GH As System.Windows.Forms.CheckBox
    Friend WithEvents PH As System.Windows.Forms.CheckBox
    Friend WithEvents chkToutCocher As System.Windows.Forms.CheckBox
    Friend WithEvents txtConductivite As System.Windows.Forms.NumericUpDown
    Friend WithEvents conductivite As System.Windows.Forms.CheckBox
    Friend WithEvents txtCuivre As System.Windows.Forms.NumericUpDown
    Friend WithEvents cuivre As System.Windows.Forms.CheckBox
    Friend WithEvents txtSilicate As System.Windows.Forms.NumericUpDown
    Friend WithEvents silicate As System.Windows.Forms.CheckBox
    Friend WithEvents txtMagnesium As System.Windows.Forms.NumericUpDown
    Friend WithEvents magnesium As System.Windows.Forms.CheckBox
End Class
