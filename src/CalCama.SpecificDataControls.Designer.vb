Partial Class CalCama
    Inherits System.Windows.Forms.Form

    Friend WithEvents tbNPPEP As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cbProduto As System.Windows.Forms.ComboBox
    Friend WithEvents lDados2 As System.Windows.Forms.Label
    Friend WithEvents tbQPCONG As System.Windows.Forms.TextBox
    Friend WithEvents lDados5 As System.Windows.Forms.Label
    Friend WithEvents tbDCICLO As System.Windows.Forms.TextBox
    Friend WithEvents tbTempFuncComp As System.Windows.Forms.TextBox
    Friend WithEvents lDados3 As System.Windows.Forms.Label
    Friend WithEvents lDados4 As System.Windows.Forms.Label
    Friend WithEvents lDados1 As System.Windows.Forms.Label
    Friend WithEvents tbQCAC As System.Windows.Forms.TextBox
    Friend WithEvents tbNumRenovAuto As System.Windows.Forms.TextBox
    Friend WithEvents tbselectedGrid1 As System.Windows.Forms.TextBox
    Friend WithEvents tbGrid1 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents cbGama As System.Windows.Forms.ComboBox
    Friend WithEvents cboxGama As System.Windows.Forms.CheckBox
    Friend WithEvents cboxEspAlhetado As System.Windows.Forms.CheckBox
    Friend WithEvents gbTipoCamara As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents rbDensCarga As System.Windows.Forms.Button
    Friend WithEvents cboxProdEmbalado As System.Windows.Forms.Button
    Friend WithEvents cbMaquinas As System.Windows.Forms.Button
    Friend WithEvents dgGrid2 As System.Windows.Forms.DataGridView
    Friend WithEvents tbEntDiariaStandard As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents bTempExterior As System.Windows.Forms.Button
    Friend WithEvents bEsp As System.Windows.Forms.Button
    Friend WithEvents bIsol As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents bMedicoesExt As System.Windows.Forms.RadioButton
    Friend WithEvents bMedicoesInt As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents tbVolume As System.Windows.Forms.TextBox
    Friend WithEvents tbArea As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tbMargemCalculo As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cboxManual As System.Windows.Forms.CheckBox
    Friend WithEvents Label26 As System.Windows.Forms.Label

End Class
