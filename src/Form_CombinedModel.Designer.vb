<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_CombinedModel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.btn_CMGamsRun = New System.Windows.Forms.Button
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.btn_CMSRPImport = New System.Windows.Forms.Button
        Me.btn_CMDemandImport = New System.Windows.Forms.Button
        Me.btn_CMSRPSave = New System.Windows.Forms.Button
        Me.btn_CMSRPClear = New System.Windows.Forms.Button
        Me.btn_CMDemandSave = New System.Windows.Forms.Button
        Me.btn_CMDemandClear = New System.Windows.Forms.Button
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.dgv_CMSRP = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMDemand = New System.Windows.Forms.DataGridView
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TP_CostsUnitsCapacity = New System.Windows.Forms.TabPage
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btn_CMNCoalInvestmentCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNCoalInvestmentCostsClear = New System.Windows.Forms.Button
        Me.btn_CMNGasInvestmentCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNGasInvestmentCostsClear = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.dgv_CMNCoalInvestmentcosts = New System.Windows.Forms.DataGridView
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label22 = New System.Windows.Forms.Label
        Me.dgv_CMNGasInvestmentcosts = New System.Windows.Forms.DataGridView
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.btn_CMECoalVOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMECoalVOMCostsClear = New System.Windows.Forms.Button
        Me.btn_CMEGasVOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMEGasVOMCostsClear = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.dgv_CMECoalVOMcosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label46 = New System.Windows.Forms.Label
        Me.dgv_CMEGasVOMcosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label47 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.btn_CMNCoalFOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNCoalFOMCostsClear = New System.Windows.Forms.Button
        Me.btn_CMNGasFOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNGasFOMCostsClear = New System.Windows.Forms.Button
        Me.Label29 = New System.Windows.Forms.Label
        Me.dgv_CMNCoalFOMcosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label30 = New System.Windows.Forms.Label
        Me.dgv_CMNGasFOMcosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label31 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.btn_CMNCoalVOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNCoalVOMCostsClear = New System.Windows.Forms.Button
        Me.btn_CMNGasVOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNGasVOMCostsClear = New System.Windows.Forms.Button
        Me.Label42 = New System.Windows.Forms.Label
        Me.dgv_CMNCoalVOMcosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label43 = New System.Windows.Forms.Label
        Me.dgv_CMNGasVOMcosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label44 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.dgv_CMCorrYears = New System.Windows.Forms.DataGridView
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.btn_CMGasModularCapacityC = New System.Windows.Forms.Button
        Me.btn_CMGasModularCapacitySave = New System.Windows.Forms.Button
        Me.Label57 = New System.Windows.Forms.Label
        Me.dgv_CMGasModularCapacity = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btn_CMCoalModularCapacityClear = New System.Windows.Forms.Button
        Me.btn_CMCoalModularCapacitySave = New System.Windows.Forms.Button
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.dgv_CMCoalModularCapacity = New System.Windows.Forms.DataGridView
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.btn_CMGasInstalledCapacityClear = New System.Windows.Forms.Button
        Me.btn_CMSaveInstalledCapacitySave = New System.Windows.Forms.Button
        Me.Label54 = New System.Windows.Forms.Label
        Me.dgv_CMGasInstalledCapacity = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.btn_CMCoalInstalledCapacityClear = New System.Windows.Forms.Button
        Me.btn_CMCoalInstalledCapacitySave = New System.Windows.Forms.Button
        Me.Label53 = New System.Windows.Forms.Label
        Me.dgv_CMCoalInstalledCapacity = New System.Windows.Forms.DataGridView
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rbtn_CMOriginalConsiderations = New System.Windows.Forms.RadioButton
        Me.rbtn_CMOtherConsiderations = New System.Windows.Forms.RadioButton
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.btn_CMNGasLifetimeSave = New System.Windows.Forms.Button
        Me.btn_CMNGasLifetimeClear = New System.Windows.Forms.Button
        Me.btn_CMNCoalLifetimeSave = New System.Windows.Forms.Button
        Me.btn_CMNCoalLifetimeClear = New System.Windows.Forms.Button
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.dgv_CMNGasLifetime = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNCoalLifetime = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label70 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.btn_CMNGasFuelCostsClear = New System.Windows.Forms.Button
        Me.btn_CMNGasFuelCostsSave = New System.Windows.Forms.Button
        Me.btn_CMEGasFuelCostsClear = New System.Windows.Forms.Button
        Me.btn_CMEGasFuelCostsSave = New System.Windows.Forms.Button
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.dgv_CMNGasFuelCost = New System.Windows.Forms.DataGridView
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMEGasFuelCost = New System.Windows.Forms.DataGridView
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.txt_CMGasEmissionsCoeficientB = New System.Windows.Forms.TextBox
        Me.txt_CMGasEmissionsCoeficientC = New System.Windows.Forms.TextBox
        Me.txt_CMGasEmissionsCoeficientA = New System.Windows.Forms.TextBox
        Me.txt_CMCoalEmissionsCoeficientB = New System.Windows.Forms.TextBox
        Me.txt_CMCoalEmissionsCoeficientC = New System.Windows.Forms.TextBox
        Me.txt_CMCoalEmissionsCoeficientA = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.btn_CMCoefficientsSave = New System.Windows.Forms.Button
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.txt_CMGasFuelCoeficientB = New System.Windows.Forms.TextBox
        Me.txt_CMGasFuelCoeficientC = New System.Windows.Forms.TextBox
        Me.txt_CMGasFuelCoeficientA = New System.Windows.Forms.TextBox
        Me.txt_CMCoalFuelCoeficientB = New System.Windows.Forms.TextBox
        Me.txt_CMCoalFuelCoeficientC = New System.Windows.Forms.TextBox
        Me.txt_CMCoalFuelCoeficientA = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label48 = New System.Windows.Forms.Label
        Me.btn_CMEWindVOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMEWindVOMCostsClear = New System.Windows.Forms.Button
        Me.btn_CMEPumpingVOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMEPumpingVOMCostsClear = New System.Windows.Forms.Button
        Me.btn_CMERunofriverVOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMERunofriverVOMCostsClear = New System.Windows.Forms.Button
        Me.btn_CMEHydroVOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMEHydroVOMCostsClear = New System.Windows.Forms.Button
        Me.dgv_CMERunofriverVOMCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.dgv_CMEPumpingVOMCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMELargeHydroVOMCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMEWindVOMCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label28 = New System.Windows.Forms.Label
        Me.btn_CMNWindInvestmentCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNWindInvestmentCostsClear = New System.Windows.Forms.Button
        Me.btn_CMNPumpingInvestmentCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNPumpingInvestmentCostsClear = New System.Windows.Forms.Button
        Me.btn_CMNRunofriverInvestmentCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNRunofriverInvestmentCostsClear = New System.Windows.Forms.Button
        Me.btn_CMNHydroInvestmentCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNHydroInvestmentCostsClear = New System.Windows.Forms.Button
        Me.dgv_CMNRunofriverInvestmentCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.dgv_CMNPumpingInvestmentCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNLargeHydroInvestmentCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNWindInvestmentCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label32 = New System.Windows.Forms.Label
        Me.btn_CMNWindFOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNWindFOMCostsClear = New System.Windows.Forms.Button
        Me.btn_CMNPumpingFOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNPumpingFOMCostsClear = New System.Windows.Forms.Button
        Me.btn_CMNRunofriverFOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNRunofriverFOMCostsClear = New System.Windows.Forms.Button
        Me.btn_CMNHydroFOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNHydroFOMCostsClear = New System.Windows.Forms.Button
        Me.dgv_CMNRunofriverFOMCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.dgv_CMNPumpingFOMCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNLargeHydroFOMCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNWindFOMCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label37 = New System.Windows.Forms.Label
        Me.btn_CMNWindVOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNWindVOMCostsClear = New System.Windows.Forms.Button
        Me.btn_CMNPumpingVOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNPumpingVOMCostsClear = New System.Windows.Forms.Button
        Me.btn_CMNRunofriverVOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNRunofriverVOMCostsClear = New System.Windows.Forms.Button
        Me.btn_CMNHydroVOMCostsSave = New System.Windows.Forms.Button
        Me.btn_CMNHydroVOMCostsClear = New System.Windows.Forms.Button
        Me.dgv_CMNRunofriverVOMCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.dgv_CMNPumpingVOMCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNLargeHydroVOMCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNWindVOMCosts = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.CM_GroupBox = New System.Windows.Forms.GroupBox
        Me.rb_CMWindVariationCancel = New System.Windows.Forms.RadioButton
        Me.rb_CMOnshoreOffshore = New System.Windows.Forms.RadioButton
        Me.rb_CMOffshore = New System.Windows.Forms.RadioButton
        Me.rb_CMOnshore = New System.Windows.Forms.RadioButton
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.btn_CMPotentialSave = New System.Windows.Forms.Button
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.txt_CMHydroPotential = New System.Windows.Forms.TextBox
        Me.txt_CMWindOffshorePotential = New System.Windows.Forms.TextBox
        Me.txt_CMWindOnshorePotential = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Label92 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.dgv_CMSRPInstalledPower = New System.Windows.Forms.DataGridView
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Label86 = New System.Windows.Forms.Label
        Me.btn_CMEWindInstalledCapacitySave = New System.Windows.Forms.Button
        Me.btn_CMEWindInstalledCapacityClear = New System.Windows.Forms.Button
        Me.btn_CMEPumpingInstalledCapacitySave = New System.Windows.Forms.Button
        Me.btn_CMEPumpingInstalledCapacityClear = New System.Windows.Forms.Button
        Me.btn_CMERunofriverInstalledCapacitySave = New System.Windows.Forms.Button
        Me.btn_CMERunofriverInstalledCapacityClear = New System.Windows.Forms.Button
        Me.btn_CMEHydroInstalledCapacitySave = New System.Windows.Forms.Button
        Me.btn_CMEHydroInstalledCapacityClear = New System.Windows.Forms.Button
        Me.dgv_CMRunofRiverInstalledCapacity = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.dgv_CMPumpingInstalledCapacity = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMHydroInstalledCapacity = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMWindInstalledCapacity = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Label81 = New System.Windows.Forms.Label
        Me.btn_CMNWindLifetimeSave = New System.Windows.Forms.Button
        Me.btn_CMNWindLifetimeClear = New System.Windows.Forms.Button
        Me.btn_CMNPumpingLifetimeSave = New System.Windows.Forms.Button
        Me.btn_CMNPumpingLifetimeClear = New System.Windows.Forms.Button
        Me.btn_CMNRunofriverLifetimeSave = New System.Windows.Forms.Button
        Me.btn_CMNRunofriverLifetimeClear = New System.Windows.Forms.Button
        Me.btn_CMNHydroLifetimeSave = New System.Windows.Forms.Button
        Me.btn_CMNHydroLifetimeClear = New System.Windows.Forms.Button
        Me.dgv_CMNRunofriverLifetime = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.dgv_CMNPumpingLifetime = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNHydroLifetime = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNWindLifetime = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.Label97 = New System.Windows.Forms.Label
        Me.txt_CMMinPumpingReservelevel = New System.Windows.Forms.TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.txt_CMMaxPumpingReservelevel = New System.Windows.Forms.TextBox
        Me.btn_CMHydroReservoirsSave = New System.Windows.Forms.Button
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.txt_CMPumpingInitialReserve = New System.Windows.Forms.TextBox
        Me.txt_CMHydroInitialReserve = New System.Windows.Forms.TextBox
        Me.txt_CMMaxHydroReservelevel = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdb_CMEmissionsVariations = New System.Windows.Forms.RadioButton
        Me.rdb_CMEmissionsVCancel = New System.Windows.Forms.RadioButton
        Me.Label91 = New System.Windows.Forms.Label
        Me.txt_CMEmissionsChoice = New System.Windows.Forms.TextBox
        Me.btn_OtherConsiderationsSave = New System.Windows.Forms.Button
        Me.Label106 = New System.Windows.Forms.Label
        Me.btn_CMReferenceMarginCalculation = New System.Windows.Forms.Button
        Me.txt_CMSpinReserve = New System.Windows.Forms.TextBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.txt_CMEmissionsCost = New System.Windows.Forms.TextBox
        Me.txt_CMDiscountRate = New System.Windows.Forms.TextBox
        Me.txt_CMPumpingCosts = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.btn_CMPeakLoadSave = New System.Windows.Forms.Button
        Me.btn_CMPeakLoadClear = New System.Windows.Forms.Button
        Me.Label105 = New System.Windows.Forms.Label
        Me.dgv_CMPeakLoad = New System.Windows.Forms.DataGridView
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.Label102 = New System.Windows.Forms.Label
        Me.btn_CMInflowsSave = New System.Windows.Forms.Button
        Me.btn_CMInflowsClear = New System.Windows.Forms.Button
        Me.dgv_CMInflows = New System.Windows.Forms.DataGridView
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.btn_CMWindAvailabilitySave = New System.Windows.Forms.Button
        Me.btn_CMWindAvailabilityClear = New System.Windows.Forms.Button
        Me.btn_CMRoRAvailabilitySave = New System.Windows.Forms.Button
        Me.btn_CMRoRAvailabilityClear = New System.Windows.Forms.Button
        Me.dgv_CMWindAvailability = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMRoRAvailability = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btn_CMECoalClear = New System.Windows.Forms.Button
        Me.btn_CMEGasClear = New System.Windows.Forms.Button
        Me.btn_CMExistentUnitsValidation = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.btn_CMExistentUnitsSave = New System.Windows.Forms.Button
        Me.dgv_CMEHydro = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMEPumping = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMERunofriver = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMEWind = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMEGas = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMECoal = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btn_CMNCoalClear = New System.Windows.Forms.Button
        Me.btn_CMNGasClear = New System.Windows.Forms.Button
        Me.btn_CMNewUnitsValidation = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.btn_CMNewUnitsSave = New System.Windows.Forms.Button
        Me.dgv_CMNWind = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNPumping = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNRunofriver = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNHydro = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNGas = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CMNCoal = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel_LMdate = New System.Windows.Forms.Panel
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txt_CMSubset = New System.Windows.Forms.TextBox
        Me.btn_CombinedModelHorizonTime = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Combo_CMHorizonTime = New System.Windows.Forms.ComboBox
        Me.NumericCMHorizonEnd = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.NumericCMHorizonStart = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_CombinedModelHorizon = New System.Windows.Forms.TextBox
        Me.lbl_LMenddate = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbl_LMstartdate = New System.Windows.Forms.Label
        Me.lbl_LMdate = New System.Windows.Forms.Label
        Me.Tab_combinedmodel = New System.Windows.Forms.TabControl
        Me.TabPage12.SuspendLayout()
        Me.Panel23.SuspendLayout()
        CType(Me.dgv_CMSRP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMDemand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_CostsUnitsCapacity.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dgv_CMNCoalInvestmentcosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNGasInvestmentcosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.dgv_CMECoalVOMcosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMEGasVOMcosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.dgv_CMNCoalFOMcosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNGasFOMcosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.dgv_CMNCoalVOMcosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNGasVOMcosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.dgv_CMCorrYears, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.dgv_CMGasModularCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMCoalModularCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.dgv_CMGasInstalledCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.dgv_CMCoalInstalledCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.dgv_CMNGasLifetime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNCoalLifetime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.dgv_CMNGasFuelCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMEGasFuelCost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.dgv_CMERunofriverVOMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMEPumpingVOMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMELargeHydroVOMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMEWindVOMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.dgv_CMNRunofriverInvestmentCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNPumpingInvestmentCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNLargeHydroInvestmentCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNWindInvestmentCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.dgv_CMNRunofriverFOMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNPumpingFOMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNLargeHydroFOMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNWindFOMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.dgv_CMNRunofriverVOMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNPumpingVOMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNLargeHydroVOMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNWindVOMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.CM_GroupBox.SuspendLayout()
        Me.Panel20.SuspendLayout()
        CType(Me.dgv_CMSRPInstalledPower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        CType(Me.dgv_CMRunofRiverInstalledCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMPumpingInstalledCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMHydroInstalledCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMWindInstalledCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.dgv_CMNRunofriverLifetime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNPumpingLifetime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNHydroLifetime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNWindLifetime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel24.SuspendLayout()
        CType(Me.dgv_CMPeakLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        CType(Me.dgv_CMInflows, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel26.SuspendLayout()
        CType(Me.dgv_CMWindAvailability, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMRoRAvailability, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.dgv_CMEHydro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMEPumping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMERunofriver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMEWind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMEGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMECoal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.dgv_CMNWind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNPumping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNRunofriver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNHydro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CMNCoal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_LMdate.SuspendLayout()
        CType(Me.NumericCMHorizonEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericCMHorizonStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_combinedmodel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(742, 393)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Back"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.Transparent
        Me.TabPage12.Controls.Add(Me.btn_CMGamsRun)
        Me.TabPage12.Controls.Add(Me.Panel23)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1155, 680)
        Me.TabPage12.TabIndex = 2
        Me.TabPage12.Text = "Electricity Demand & SRP "
        '
        'btn_CMGamsRun
        '
        Me.btn_CMGamsRun.Location = New System.Drawing.Point(1043, 629)
        Me.btn_CMGamsRun.Name = "btn_CMGamsRun"
        Me.btn_CMGamsRun.Size = New System.Drawing.Size(83, 23)
        Me.btn_CMGamsRun.TabIndex = 44
        Me.btn_CMGamsRun.Text = "Run Gams"
        Me.btn_CMGamsRun.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.LightGray
        Me.Panel23.Controls.Add(Me.btn_CMSRPImport)
        Me.Panel23.Controls.Add(Me.btn_CMDemandImport)
        Me.Panel23.Controls.Add(Me.btn_CMSRPSave)
        Me.Panel23.Controls.Add(Me.btn_CMSRPClear)
        Me.Panel23.Controls.Add(Me.btn_CMDemandSave)
        Me.Panel23.Controls.Add(Me.btn_CMDemandClear)
        Me.Panel23.Controls.Add(Me.Label101)
        Me.Panel23.Controls.Add(Me.Label100)
        Me.Panel23.Controls.Add(Me.dgv_CMSRP)
        Me.Panel23.Controls.Add(Me.dgv_CMDemand)
        Me.Panel23.Location = New System.Drawing.Point(56, 21)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(944, 631)
        Me.Panel23.TabIndex = 11
        '
        'btn_CMSRPImport
        '
        Me.btn_CMSRPImport.Location = New System.Drawing.Point(485, 600)
        Me.btn_CMSRPImport.Name = "btn_CMSRPImport"
        Me.btn_CMSRPImport.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMSRPImport.TabIndex = 21
        Me.btn_CMSRPImport.Text = "Import"
        Me.btn_CMSRPImport.UseVisualStyleBackColor = True
        '
        'btn_CMDemandImport
        '
        Me.btn_CMDemandImport.Location = New System.Drawing.Point(12, 600)
        Me.btn_CMDemandImport.Name = "btn_CMDemandImport"
        Me.btn_CMDemandImport.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMDemandImport.TabIndex = 20
        Me.btn_CMDemandImport.Text = "Import"
        Me.btn_CMDemandImport.UseVisualStyleBackColor = True
        '
        'btn_CMSRPSave
        '
        Me.btn_CMSRPSave.Location = New System.Drawing.Point(774, 600)
        Me.btn_CMSRPSave.Name = "btn_CMSRPSave"
        Me.btn_CMSRPSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMSRPSave.TabIndex = 19
        Me.btn_CMSRPSave.Text = "Save"
        Me.btn_CMSRPSave.UseVisualStyleBackColor = True
        '
        'btn_CMSRPClear
        '
        Me.btn_CMSRPClear.Location = New System.Drawing.Point(855, 600)
        Me.btn_CMSRPClear.Name = "btn_CMSRPClear"
        Me.btn_CMSRPClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMSRPClear.TabIndex = 18
        Me.btn_CMSRPClear.Text = "Clear"
        Me.btn_CMSRPClear.UseVisualStyleBackColor = True
        '
        'btn_CMDemandSave
        '
        Me.btn_CMDemandSave.Location = New System.Drawing.Point(301, 600)
        Me.btn_CMDemandSave.Name = "btn_CMDemandSave"
        Me.btn_CMDemandSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMDemandSave.TabIndex = 17
        Me.btn_CMDemandSave.Text = "Save"
        Me.btn_CMDemandSave.UseVisualStyleBackColor = True
        '
        'btn_CMDemandClear
        '
        Me.btn_CMDemandClear.Location = New System.Drawing.Point(382, 600)
        Me.btn_CMDemandClear.Name = "btn_CMDemandClear"
        Me.btn_CMDemandClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMDemandClear.TabIndex = 16
        Me.btn_CMDemandClear.Text = "Clear"
        Me.btn_CMDemandClear.UseVisualStyleBackColor = True
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(482, 9)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(73, 13)
        Me.Label101.TabIndex = 11
        Me.Label101.Text = "SRP (MWh)"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(9, 9)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(154, 13)
        Me.Label100.TabIndex = 10
        Me.Label100.Text = "Electricity Demand (MWh)"
        '
        'dgv_CMSRP
        '
        Me.dgv_CMSRP.AllowUserToAddRows = False
        Me.dgv_CMSRP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMSRP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90})
        Me.dgv_CMSRP.Location = New System.Drawing.Point(485, 25)
        Me.dgv_CMSRP.Name = "dgv_CMSRP"
        Me.dgv_CMSRP.RowHeadersVisible = False
        Me.dgv_CMSRP.Size = New System.Drawing.Size(445, 567)
        Me.dgv_CMSRP.TabIndex = 1
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.HeaderText = "Year"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.HeaderText = "Trimester"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.HeaderText = "Hour"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.HeaderText = "MWh"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.Width = 150
        '
        'dgv_CMDemand
        '
        Me.dgv_CMDemand.AllowUserToAddRows = False
        Me.dgv_CMDemand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMDemand.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column20, Me.Column21, Me.Column22, Me.Column23})
        Me.dgv_CMDemand.Location = New System.Drawing.Point(12, 25)
        Me.dgv_CMDemand.Name = "dgv_CMDemand"
        Me.dgv_CMDemand.RowHeadersVisible = False
        Me.dgv_CMDemand.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_CMDemand.Size = New System.Drawing.Size(445, 567)
        Me.dgv_CMDemand.TabIndex = 0
        '
        'Column20
        '
        Me.Column20.HeaderText = "Year"
        Me.Column20.Name = "Column20"
        '
        'Column21
        '
        Me.Column21.HeaderText = "Trimester"
        Me.Column21.Name = "Column21"
        '
        'Column22
        '
        Me.Column22.HeaderText = "Hour"
        Me.Column22.Name = "Column22"
        '
        'Column23
        '
        Me.Column23.HeaderText = "MWh"
        Me.Column23.Name = "Column23"
        Me.Column23.Width = 150
        '
        'TP_CostsUnitsCapacity
        '
        Me.TP_CostsUnitsCapacity.BackColor = System.Drawing.Color.Transparent
        Me.TP_CostsUnitsCapacity.Controls.Add(Me.TabControl1)
        Me.TP_CostsUnitsCapacity.Location = New System.Drawing.Point(4, 22)
        Me.TP_CostsUnitsCapacity.Name = "TP_CostsUnitsCapacity"
        Me.TP_CostsUnitsCapacity.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_CostsUnitsCapacity.Size = New System.Drawing.Size(1155, 680)
        Me.TP_CostsUnitsCapacity.TabIndex = 1
        Me.TP_CostsUnitsCapacity.Text = "Costs & Units Capacity"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1149, 674)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.TabControl3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1141, 648)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Thermal Power Units"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(3, 3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(1135, 642)
        Me.TabControl3.TabIndex = 10
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Transparent
        Me.TabPage9.Controls.Add(Me.Panel3)
        Me.TabPage9.Controls.Add(Me.Panel9)
        Me.TabPage9.Controls.Add(Me.Panel5)
        Me.TabPage9.Controls.Add(Me.Panel8)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1127, 616)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "Investment/O&M Costs"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightGray
        Me.Panel3.Controls.Add(Me.btn_CMNCoalInvestmentCostsSave)
        Me.Panel3.Controls.Add(Me.btn_CMNCoalInvestmentCostsClear)
        Me.Panel3.Controls.Add(Me.btn_CMNGasInvestmentCostsSave)
        Me.Panel3.Controls.Add(Me.btn_CMNGasInvestmentCostsClear)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.dgv_CMNCoalInvestmentcosts)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.dgv_CMNGasInvestmentcosts)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Location = New System.Drawing.Point(23, 30)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(532, 250)
        Me.Panel3.TabIndex = 6
        '
        'btn_CMNCoalInvestmentCostsSave
        '
        Me.btn_CMNCoalInvestmentCostsSave.Location = New System.Drawing.Point(100, 224)
        Me.btn_CMNCoalInvestmentCostsSave.Name = "btn_CMNCoalInvestmentCostsSave"
        Me.btn_CMNCoalInvestmentCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNCoalInvestmentCostsSave.TabIndex = 10
        Me.btn_CMNCoalInvestmentCostsSave.Text = "Save"
        Me.btn_CMNCoalInvestmentCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNCoalInvestmentCostsClear
        '
        Me.btn_CMNCoalInvestmentCostsClear.Location = New System.Drawing.Point(181, 224)
        Me.btn_CMNCoalInvestmentCostsClear.Name = "btn_CMNCoalInvestmentCostsClear"
        Me.btn_CMNCoalInvestmentCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNCoalInvestmentCostsClear.TabIndex = 9
        Me.btn_CMNCoalInvestmentCostsClear.Text = "Clear"
        Me.btn_CMNCoalInvestmentCostsClear.UseVisualStyleBackColor = True
        '
        'btn_CMNGasInvestmentCostsSave
        '
        Me.btn_CMNGasInvestmentCostsSave.Location = New System.Drawing.Point(363, 224)
        Me.btn_CMNGasInvestmentCostsSave.Name = "btn_CMNGasInvestmentCostsSave"
        Me.btn_CMNGasInvestmentCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNGasInvestmentCostsSave.TabIndex = 8
        Me.btn_CMNGasInvestmentCostsSave.Text = "Save"
        Me.btn_CMNGasInvestmentCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNGasInvestmentCostsClear
        '
        Me.btn_CMNGasInvestmentCostsClear.Location = New System.Drawing.Point(444, 224)
        Me.btn_CMNGasInvestmentCostsClear.Name = "btn_CMNGasInvestmentCostsClear"
        Me.btn_CMNGasInvestmentCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNGasInvestmentCostsClear.TabIndex = 7
        Me.btn_CMNGasInvestmentCostsClear.Text = "Clear"
        Me.btn_CMNGasInvestmentCostsClear.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(9, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(214, 13)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "New Thermal Units Investment costs"
        '
        'dgv_CMNCoalInvestmentcosts
        '
        Me.dgv_CMNCoalInvestmentcosts.AllowUserToAddRows = False
        Me.dgv_CMNCoalInvestmentcosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNCoalInvestmentcosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column3})
        Me.dgv_CMNCoalInvestmentcosts.Location = New System.Drawing.Point(12, 41)
        Me.dgv_CMNCoalInvestmentcosts.Name = "dgv_CMNCoalInvestmentcosts"
        Me.dgv_CMNCoalInvestmentcosts.RowHeadersVisible = False
        Me.InitializeThermalCapacityAndFuelLayout()
        Me.InitializeCoefficientsAndRenewableCostsLayout()
        Me.InitializeRenewableCapacityLayout()
        Me.InitializeGeneralSettingsAndUnitsLayout()
        Me.InitializeHorizonAndTabsLayout()
    End Sub
End Class
