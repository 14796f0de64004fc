Partial Class CalCama
    Inherits System.Windows.Forms.Form

    Friend WithEvents tbFACCAR As System.Windows.Forms.TextBox
    Friend WithEvents L1Label4 As System.Windows.Forms.Label
    Friend WithEvents tbMedProdFimCiclo As System.Windows.Forms.TextBox
    Friend WithEvents L1Label3 As System.Windows.Forms.Label
    Friend WithEvents tbMaxEntProd As System.Windows.Forms.TextBox
    Friend WithEvents L1Label2 As System.Windows.Forms.Label
    Friend WithEvents tbInterior As System.Windows.Forms.TextBox
    Friend WithEvents L1Label1 As System.Windows.Forms.Label
    Friend WithEvents tbExterior As System.Windows.Forms.TextBox
    Friend WithEvents L1Label10 As System.Windows.Forms.Label
    Friend WithEvents tbEspessura As System.Windows.Forms.TextBox
    Friend WithEvents tbToscoComp As System.Windows.Forms.TextBox
    Friend WithEvents L1Label12 As System.Windows.Forms.Label
    Friend WithEvents L1Label13 As System.Windows.Forms.Label
    Friend WithEvents tbToscoAlt As System.Windows.Forms.TextBox
    Friend WithEvents tbToscoLarg As System.Windows.Forms.TextBox
    Friend WithEvents L1Label14 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents bVoltar As System.Windows.Forms.Button
    Friend WithEvents cbSeleccao As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbTipoServico As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbTipoConstrucao As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbTipoTunel As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents DadosGerais As System.Windows.Forms.TabPage
    Friend WithEvents DadosEspecificos As System.Windows.Forms.TabPage
    Friend WithEvents bCalcular As System.Windows.Forms.Button
    Friend WithEvents DadosSeleccao As System.Windows.Forms.TabPage
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cbAlhetes As System.Windows.Forms.ComboBox
    Friend WithEvents cbDescongelacao As System.Windows.Forms.ComboBox
    Friend WithEvents cbDTm As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
