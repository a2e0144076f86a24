Partial Class Form_CombinedModel
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn_CMEPumpingVOMCostsClear As System.Windows.Forms.Button
    Friend WithEvents btn_CMERunofriverVOMCostsSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMERunofriverVOMCostsClear As System.Windows.Forms.Button
    Friend WithEvents btn_CMEHydroVOMCostsSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMEHydroVOMCostsClear As System.Windows.Forms.Button
    Friend WithEvents dgv_CMERunofriverVOMCosts As System.Windows.Forms.DataGridView
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents dgv_CMEPumpingVOMCosts As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_CMELargeHydroVOMCosts As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_CMEWindVOMCosts As System.Windows.Forms.DataGridView
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents btn_CMNWindInvestmentCostsSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMNWindInvestmentCostsClear As System.Windows.Forms.Button
    Friend WithEvents btn_CMNPumpingInvestmentCostsSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMNPumpingInvestmentCostsClear As System.Windows.Forms.Button
    Friend WithEvents btn_CMNRunofriverInvestmentCostsSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMNRunofriverInvestmentCostsClear As System.Windows.Forms.Button
    Friend WithEvents btn_CMNHydroInvestmentCostsSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMNHydroInvestmentCostsClear As System.Windows.Forms.Button
    Friend WithEvents dgv_CMNRunofriverInvestmentCosts As System.Windows.Forms.DataGridView
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents dgv_CMNPumpingInvestmentCosts As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_CMNLargeHydroInvestmentCosts As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_CMNWindInvestmentCosts As System.Windows.Forms.DataGridView
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents btn_CMNWindFOMCostsSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMNWindFOMCostsClear As System.Windows.Forms.Button
    Friend WithEvents btn_CMNPumpingFOMCostsSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMNPumpingFOMCostsClear As System.Windows.Forms.Button
    Friend WithEvents btn_CMNRunofriverFOMCostsSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMNRunofriverFOMCostsClear As System.Windows.Forms.Button
    Friend WithEvents btn_CMNHydroFOMCostsSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMNHydroFOMCostsClear As System.Windows.Forms.Button
    Friend WithEvents dgv_CMNRunofriverFOMCosts As System.Windows.Forms.DataGridView
End Class
