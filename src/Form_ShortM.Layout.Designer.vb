Partial Class Form_ShortM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_ShortM))
        Me.lbl_HorizonTime = New System.Windows.Forms.Label()
        Me.Combo_Horizontime = New System.Windows.Forms.ComboBox()
        Me.dgv_TotalThermalUnits = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_TotalThermalUnits = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btn_saveThermalUnits = New System.Windows.Forms.Button()
        Me.lbl_WindUnits = New System.Windows.Forms.Label()
        Me.txt_Wind = New System.Windows.Forms.TextBox()
        Me.txt_runofriver = New System.Windows.Forms.TextBox()
        Me.txt_dam = New System.Windows.Forms.TextBox()
        Me.lbl_HydroUnits = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btn_SMHorizonTimeSave = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btn_saveEmissionsAllowance = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txt_ECcosts = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.btn_saveRenewableUnits = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txt_Pumping = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btn_SMUnitsValidation = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.btn_ClearCoalUnits = New System.Windows.Forms.Button()
        Me.btn_ClearGasUnits = New System.Windows.Forms.Button()
        Me.btn_saveCoalUnits = New System.Windows.Forms.Button()
        Me.btn_saveGasUnits = New System.Windows.Forms.Button()
        Me.lbl_CoalUnits = New System.Windows.Forms.Label()
        Me.lbl_GasUnits = New System.Windows.Forms.Label()
        Me.dgv_GasUnits = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_CoalUnits = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Tab_ThermalPowerUnits = New System.Windows.Forms.TabControl()
        Me.txt_ThermalOMcosts = New System.Windows.Forms.TabPage()
        Me.TabControl6 = New System.Windows.Forms.TabControl()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.btn_ClearGasCapacity = New System.Windows.Forms.Button()
        Me.btn_ClearCoalCapacity = New System.Windows.Forms.Button()
        Me.btn_SaveGasCapacity = New System.Windows.Forms.Button()
        Me.btn_SaveCoalCapacity = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgv_SMGasUnitsCapacity = New System.Windows.Forms.DataGridView()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_SMCoalUnitsCapacity = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.btn_ClearGasMinCapacity = New System.Windows.Forms.Button()
        Me.btn_ClearCoalMinCapacity = New System.Windows.Forms.Button()
        Me.btn_SaveGasMinCapacity = New System.Windows.Forms.Button()
        Me.btn_SaveCoalMinCapacity = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.dgv_SMGasUnitsMinCapacity = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_SMCoalUnitsMinCapacity = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lbl_Thermalcosts1 = New System.Windows.Forms.Label()
        Me.lbl_Thermalcosts2 = New System.Windows.Forms.Label()
        Me.tab_ThermalFuelAndVariableCosts = New System.Windows.Forms.TabControl()
        Me.tab_Fuel = New System.Windows.Forms.TabPage()
        Me.dgv_SMFuelCosts = New System.Windows.Forms.DataGridView()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_SaveFuelCosts = New System.Windows.Forms.Button()
        Me.btn_ClearFuelCosts = New System.Windows.Forms.Button()
        Me.tab_VariableOM = New System.Windows.Forms.TabPage()
        Me.dgv_SMThermalVariableCosts = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_ClearOMCosts = New System.Windows.Forms.Button()
        Me.btn_SaveOMCosts = New System.Windows.Forms.Button()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.dgv_SMCO2Emissions = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_ClearCO2Emissions = New System.Windows.Forms.Button()
        Me.btn_SaveCO2Emissions = New System.Windows.Forms.Button()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.btn_SpinSave = New System.Windows.Forms.Button()
        Me.txt_SMSpinReserve = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.btn_SMRamps = New System.Windows.Forms.Button()
        Me.Panel_SMThermalUnitsStartups = New System.Windows.Forms.Panel()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TB_Coal = New System.Windows.Forms.TabPage()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.btn_CoalHotStartupClear = New System.Windows.Forms.Button()
        Me.btn_CoalHotStartupSave = New System.Windows.Forms.Button()
        Me.dgv_SMCoalHotStartup = New System.Windows.Forms.DataGridView()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.btn_CoalColdStartupClear = New System.Windows.Forms.Button()
        Me.btn_CoalColdStartupSave = New System.Windows.Forms.Button()
        Me.dgv_SMCoalColdStartup = New System.Windows.Forms.DataGridView()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.btn_CoalShutdownClear = New System.Windows.Forms.Button()
        Me.btn_CoalShutdownSave = New System.Windows.Forms.Button()
        Me.dgv_SMCoalShutdown = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TB_Gas = New System.Windows.Forms.TabPage()
        Me.TabControl5 = New System.Windows.Forms.TabControl()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.btn_GasHotStartupClear = New System.Windows.Forms.Button()
        Me.btn_GasHotStartupSave = New System.Windows.Forms.Button()
        Me.dgv_SMGasHotStartup = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.btn_GasColdStartupClear = New System.Windows.Forms.Button()
        Me.btn_GasColdStartupSave = New System.Windows.Forms.Button()
        Me.dgv_SMGasColdStartup = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.btn_GasShutdownClear = New System.Windows.Forms.Button()
        Me.btn_GasShutdownSave = New System.Windows.Forms.Button()
        Me.dgv_SMGasShutdown = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.panel_ThermalCoefficients = New System.Windows.Forms.Panel()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbtn_SMFuelOtherConsiderations = New System.Windows.Forms.RadioButton()
        Me.rbtn_SMFuelOriginalConsiderations = New System.Windows.Forms.RadioButton()
        Me.btn_FuelCoefficientsSave = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_SMGasFuelCoeficientC = New System.Windows.Forms.TextBox()
        Me.txt_SMGasFuelCoeficientB = New System.Windows.Forms.TextBox()
        Me.txt_SMGasFuelCoeficientA = New System.Windows.Forms.TextBox()
        Me.txt_SMCoalFuelCoeficientC = New System.Windows.Forms.TextBox()
        Me.txt_SMCoalFuelCoeficientB = New System.Windows.Forms.TextBox()
        Me.txt_SMCoalFuelCoeficientA = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbtn_SMEmissionsOtherConsiderations = New System.Windows.Forms.RadioButton()
        Me.rbtn_SMEmissionsOriginalConsiderations = New System.Windows.Forms.RadioButton()
        Me.btn_EmissionsCoefficientsSave = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txt_SMGasEmissionsCoeficientC = New System.Windows.Forms.TextBox()
        Me.txt_SMGasEmissionsCoeficientB = New System.Windows.Forms.TextBox()
        Me.txt_SMGasEmissionsCoeficientA = New System.Windows.Forms.TextBox()
        Me.txt_SMCoalEmissionsCoeficientC = New System.Windows.Forms.TextBox()
        Me.txt_SMCoalEmissionsCoeficientB = New System.Windows.Forms.TextBox()
        Me.txt_SMCoalEmissionsCoeficientA = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rb_SimplifiedModel = New System.Windows.Forms.RadioButton()
        Me.rb_OriginalModel = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn_saveColdStartup = New System.Windows.Forms.Button()
        Me.NumericColdStartupGas = New System.Windows.Forms.NumericUpDown()
        Me.NumericColdStartupCoal = New System.Windows.Forms.NumericUpDown()
        Me.NumericMinUpTimeCoal = New System.Windows.Forms.NumericUpDown()
        Me.btn_saveMinUptime = New System.Windows.Forms.Button()
        Me.NumericMinUpTimeGas = New System.Windows.Forms.NumericUpDown()
        Me.NumericMinDownTimeCoal = New System.Windows.Forms.NumericUpDown()
        Me.btn_SaveMinDowntime = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericMinDownTimeGas = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel_MinUpTime = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel_MinDownTime = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel_ColdStartupTime = New System.Windows.Forms.ToolStripLabel()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.dgv_SMThermalUnitsColdStartup = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.dgv_SMThermalUnitsHotStartup = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.dgv_SMThermalUnitsMinCapacity = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.dgv_ThermalUnitsShutdownCosts = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_SMAllThermalUnitsCapacity = New System.Windows.Forms.DataGridView()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.dgv_SMUptime = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.dgv_SMDowntime = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_SMShutdownDowntime = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.btn_SaveEmissionsVariation = New System.Windows.Forms.Button()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.txt_SMEmissionsChoice = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rdb_SMEmissionsVariations = New System.Windows.Forms.RadioButton()
        Me.rdb_SMEmissionsVCancel = New System.Windows.Forms.RadioButton()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.btn_ClearRunOfRiverAvailability = New System.Windows.Forms.Button()
        Me.btn_SaveRunOfRiverAvailability = New System.Windows.Forms.Button()
        Me.dgv_SMHydroAvailability = New System.Windows.Forms.DataGridView()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.btn_ClearWindAvailability = New System.Windows.Forms.Button()
        Me.btn_SaveWindAvailability = New System.Windows.Forms.Button()
        Me.dgv_SMWindAvailability = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.btn_ClearInflows = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.dgv_SMInflows = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_SaveInflows = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btn_SMReservoirsLevels = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txt_Pumpingcosts = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txt_PumpingInicialReservoirLevel = New System.Windows.Forms.TextBox()
        Me.txt_DamsMaxReservoirLevel = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txt_DamsInicialReservoirLevel = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txt_PumpingMinimumReservoirLevel = New System.Windows.Forms.TextBox()
        Me.txt_PumpingMaxReservoirLevel = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.btn_ClearVariableCosts = New System.Windows.Forms.Button()
        Me.btn_SaveVariableCosts = New System.Windows.Forms.Button()
        Me.txt_WindVariableOMcosts = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txt_DamsVariableOMcosts = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txt_RunofriverVariableOMcosts = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txt_PumpingVariableOMcosts = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.btn_ClearRenewableCapacity = New System.Windows.Forms.Button()
        Me.btn_SaveRenewableCapacity = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txt_PumpingCapacity = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txt_DamsCapacity = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txt_RunofriverCapacity = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txt_WindCapacity = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.btn_SMGamsRun = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.btn_ClearSRP = New System.Windows.Forms.Button()
        Me.btn_SaveSRP = New System.Windows.Forms.Button()
        Me.dgv_SMSRP = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.btn_ClearDemand = New System.Windows.Forms.Button()
        Me.btn_SaveDemand = New System.Windows.Forms.Button()
        Me.dgv_SMDemand = New System.Windows.Forms.DataGridView()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.dgv_TotalThermalUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dgv_GasUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_CoalUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Tab_ThermalPowerUnits.SuspendLayout()
        Me.txt_ThermalOMcosts.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        CType(Me.dgv_SMGasUnitsCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_SMCoalUnitsCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.dgv_SMGasUnitsMinCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_SMCoalUnitsMinCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.tab_ThermalFuelAndVariableCosts.SuspendLayout()
        Me.tab_Fuel.SuspendLayout()
        CType(Me.dgv_SMFuelCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_VariableOM.SuspendLayout()
        CType(Me.dgv_SMThermalVariableCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.dgv_SMCO2Emissions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        Me.Panel_SMThermalUnitsStartups.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TB_Coal.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.dgv_SMCoalHotStartup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.dgv_SMCoalColdStartup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.dgv_SMCoalShutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TB_Gas.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.dgv_SMGasHotStartup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        CType(Me.dgv_SMGasColdStartup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        CType(Me.dgv_SMGasShutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel_ThermalCoefficients.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericColdStartupGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericColdStartupCoal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericMinUpTimeCoal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericMinUpTimeGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericMinDownTimeCoal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericMinDownTimeGas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.dgv_SMThermalUnitsColdStartup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_SMThermalUnitsHotStartup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_SMThermalUnitsMinCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_ThermalUnitsShutdownCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_SMAllThermalUnitsCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_SMUptime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_SMDowntime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_SMShutdownDowntime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.dgv_SMHydroAvailability, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.dgv_SMWindAvailability, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.dgv_SMInflows, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        CType(Me.dgv_SMSRP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.dgv_SMDemand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_HorizonTime
        '
        Me.lbl_HorizonTime.AutoSize = True
        Me.lbl_HorizonTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_HorizonTime.Location = New System.Drawing.Point(11, 17)
        Me.lbl_HorizonTime.Name = "lbl_HorizonTime"
        Me.lbl_HorizonTime.Size = New System.Drawing.Size(108, 13)
        Me.lbl_HorizonTime.TabIndex = 2
        Me.lbl_HorizonTime.Text = "Horizon time (h)   "
        '
        'Combo_Horizontime
        '
        Me.Combo_Horizontime.FormattingEnabled = True
        Me.Combo_Horizontime.Location = New System.Drawing.Point(14, 33)
        Me.Combo_Horizontime.Name = "Combo_Horizontime"
        Me.Combo_Horizontime.Size = New System.Drawing.Size(121, 21)
        Me.Combo_Horizontime.TabIndex = 3
        '
        'dgv_TotalThermalUnits
        '
        Me.dgv_TotalThermalUnits.AllowUserToAddRows = False
        Me.dgv_TotalThermalUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_TotalThermalUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3})
        Me.dgv_TotalThermalUnits.Location = New System.Drawing.Point(17, 31)
        Me.dgv_TotalThermalUnits.Name = "dgv_TotalThermalUnits"
        Me.dgv_TotalThermalUnits.RowHeadersVisible = False
        Me.dgv_TotalThermalUnits.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_TotalThermalUnits.Size = New System.Drawing.Size(144, 323)
        Me.dgv_TotalThermalUnits.TabIndex = 6
        '
        'Column3
        '
        Me.Column3.HeaderText = "Name"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 140
        '
        'lbl_TotalThermalUnits
        '
        Me.lbl_TotalThermalUnits.AutoSize = True
        Me.lbl_TotalThermalUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TotalThermalUnits.Location = New System.Drawing.Point(10, 11)
        Me.lbl_TotalThermalUnits.Name = "lbl_TotalThermalUnits"
        Me.lbl_TotalThermalUnits.Size = New System.Drawing.Size(155, 13)
        Me.lbl_TotalThermalUnits.TabIndex = 9
        Me.lbl_TotalThermalUnits.Text = "Total Thermal Power units"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(746, 646)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Back"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightGray
        Me.Panel4.Controls.Add(Me.btn_saveThermalUnits)
        Me.Panel4.Controls.Add(Me.lbl_TotalThermalUnits)
        Me.Panel4.Controls.Add(Me.dgv_TotalThermalUnits)
        Me.Panel4.Location = New System.Drawing.Point(536, 251)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(176, 388)
        Me.Panel4.TabIndex = 25
        '
        'btn_saveThermalUnits
        '
        Me.btn_saveThermalUnits.Location = New System.Drawing.Point(17, 360)
        Me.btn_saveThermalUnits.Name = "btn_saveThermalUnits"
        Me.btn_saveThermalUnits.Size = New System.Drawing.Size(144, 23)
        Me.btn_saveThermalUnits.TabIndex = 10
        Me.btn_saveThermalUnits.Text = "Save"
        Me.btn_saveThermalUnits.UseVisualStyleBackColor = True
        '
        'lbl_WindUnits
        '
        Me.lbl_WindUnits.AutoSize = True
        Me.lbl_WindUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_WindUnits.Location = New System.Drawing.Point(12, 40)
        Me.lbl_WindUnits.Name = "lbl_WindUnits"
        Me.lbl_WindUnits.Size = New System.Drawing.Size(102, 13)
        Me.lbl_WindUnits.TabIndex = 28
        Me.lbl_WindUnits.Text = "Wind Power Unit"
        '
        'txt_Wind
        '
        Me.txt_Wind.Location = New System.Drawing.Point(13, 56)
        Me.txt_Wind.Name = "txt_Wind"
        Me.txt_Wind.Size = New System.Drawing.Size(100, 20)
        Me.txt_Wind.TabIndex = 0
        '
        'txt_runofriver
        '
        Me.txt_runofriver.Location = New System.Drawing.Point(148, 82)
        Me.txt_runofriver.Name = "txt_runofriver"
        Me.txt_runofriver.Size = New System.Drawing.Size(100, 20)
        Me.txt_runofriver.TabIndex = 31
        '
        'txt_dam
        '
        Me.txt_dam.Location = New System.Drawing.Point(148, 56)
        Me.txt_dam.Name = "txt_dam"
        Me.txt_dam.Size = New System.Drawing.Size(100, 20)
        Me.txt_dam.TabIndex = 30
        '
        'lbl_HydroUnits
        '
        Me.lbl_HydroUnits.AutoSize = True
        Me.lbl_HydroUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_HydroUnits.Location = New System.Drawing.Point(145, 40)
        Me.lbl_HydroUnits.Name = "lbl_HydroUnits"
        Me.lbl_HydroUnits.Size = New System.Drawing.Size(107, 13)
        Me.lbl_HydroUnits.TabIndex = 29
        Me.lbl_HydroUnits.Text = "Hydropower Units"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(865, 703)
        Me.TabControl1.TabIndex = 28
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.btn_SMHorizonTimeSave)
        Me.TabPage1.Controls.Add(Me.Panel5)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.lbl_HorizonTime)
        Me.TabPage1.Controls.Add(Me.Combo_Horizontime)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(857, 677)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Model Elements Id"
        '
        'btn_SMHorizonTimeSave
        '
        Me.btn_SMHorizonTimeSave.Location = New System.Drawing.Point(162, 31)
        Me.btn_SMHorizonTimeSave.Name = "btn_SMHorizonTimeSave"
        Me.btn_SMHorizonTimeSave.Size = New System.Drawing.Size(125, 23)
        Me.btn_SMHorizonTimeSave.TabIndex = 33
        Me.btn_SMHorizonTimeSave.Text = "Horizon Time Save"
        Me.btn_SMHorizonTimeSave.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LightGray
        Me.Panel5.Controls.Add(Me.btn_saveEmissionsAllowance)
        Me.Panel5.Controls.Add(Me.Label61)
        Me.Panel5.Controls.Add(Me.txt_ECcosts)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Location = New System.Drawing.Point(39, 558)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(271, 100)
        Me.Panel5.TabIndex = 32
        '
        'btn_saveEmissionsAllowance
        '
        Me.btn_saveEmissionsAllowance.Location = New System.Drawing.Point(202, 71)
        Me.btn_saveEmissionsAllowance.Name = "btn_saveEmissionsAllowance"
        Me.btn_saveEmissionsAllowance.Size = New System.Drawing.Size(60, 23)
        Me.btn_saveEmissionsAllowance.TabIndex = 33
        Me.btn_saveEmissionsAllowance.Text = "Save"
        Me.btn_saveEmissionsAllowance.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(9, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(125, 13)
        Me.Label61.TabIndex = 34
        Me.Label61.Text = "Other Considerations"
        '
        'txt_ECcosts
        '
        Me.txt_ECcosts.Location = New System.Drawing.Point(13, 46)
        Me.txt_ECcosts.Name = "txt_ECcosts"
        Me.txt_ECcosts.Size = New System.Drawing.Size(100, 20)
        Me.txt_ECcosts.TabIndex = 28
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Emissions allowance costs (€/ton)"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.unitcommit4
        Me.PictureBox1.Location = New System.Drawing.Point(483, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(353, 202)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.Controls.Add(Me.Label60)
        Me.Panel2.Controls.Add(Me.btn_saveRenewableUnits)
        Me.Panel2.Controls.Add(Me.txt_runofriver)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.txt_dam)
        Me.Panel2.Controls.Add(Me.lbl_HydroUnits)
        Me.Panel2.Controls.Add(Me.lbl_WindUnits)
        Me.Panel2.Controls.Add(Me.txt_Pumping)
        Me.Panel2.Controls.Add(Me.txt_Wind)
        Me.Panel2.Location = New System.Drawing.Point(39, 376)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(358, 162)
        Me.Panel2.TabIndex = 23
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(23, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(136, 13)
        Me.Label60.TabIndex = 33
        Me.Label60.Text = "Renewable Power Unit"
        '
        'btn_saveRenewableUnits
        '
        Me.btn_saveRenewableUnits.Location = New System.Drawing.Point(288, 132)
        Me.btn_saveRenewableUnits.Name = "btn_saveRenewableUnits"
        Me.btn_saveRenewableUnits.Size = New System.Drawing.Size(60, 23)
        Me.btn_saveRenewableUnits.TabIndex = 32
        Me.btn_saveRenewableUnits.Text = "Save"
        Me.btn_saveRenewableUnits.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(12, 91)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(121, 13)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "Pumping Power Unit"
        '
        'txt_Pumping
        '
        Me.txt_Pumping.Location = New System.Drawing.Point(15, 107)
        Me.txt_Pumping.Name = "txt_Pumping"
        Me.txt_Pumping.Size = New System.Drawing.Size(100, 20)
        Me.txt_Pumping.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightGray
        Me.Panel3.Controls.Add(Me.btn_SMUnitsValidation)
        Me.Panel3.Controls.Add(Me.Label59)
        Me.Panel3.Controls.Add(Me.btn_ClearCoalUnits)
        Me.Panel3.Controls.Add(Me.btn_ClearGasUnits)
        Me.Panel3.Controls.Add(Me.btn_saveCoalUnits)
        Me.Panel3.Controls.Add(Me.btn_saveGasUnits)
        Me.Panel3.Controls.Add(Me.lbl_CoalUnits)
        Me.Panel3.Controls.Add(Me.lbl_GasUnits)
        Me.Panel3.Controls.Add(Me.dgv_GasUnits)
        Me.Panel3.Controls.Add(Me.dgv_CoalUnits)
        Me.Panel3.Location = New System.Drawing.Point(39, 80)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(428, 290)
        Me.Panel3.TabIndex = 24
        '
        'btn_SMUnitsValidation
        '
        Me.btn_SMUnitsValidation.Location = New System.Drawing.Point(298, 261)
        Me.btn_SMUnitsValidation.Name = "btn_SMUnitsValidation"
        Me.btn_SMUnitsValidation.Size = New System.Drawing.Size(104, 23)
        Me.btn_SMUnitsValidation.TabIndex = 33
        Me.btn_SMUnitsValidation.Text = "Units Validation"
        Me.btn_SMUnitsValidation.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(23, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(122, 13)
        Me.Label59.TabIndex = 32
        Me.Label59.Text = "Thermal Power units"
        '
        'btn_ClearCoalUnits
        '
        Me.btn_ClearCoalUnits.Location = New System.Drawing.Point(109, 222)
        Me.btn_ClearCoalUnits.Name = "btn_ClearCoalUnits"
        Me.btn_ClearCoalUnits.Size = New System.Drawing.Size(70, 23)
        Me.btn_ClearCoalUnits.TabIndex = 31
        Me.btn_ClearCoalUnits.Text = "Clear"
        Me.btn_ClearCoalUnits.UseVisualStyleBackColor = True
        '
        'btn_ClearGasUnits
        '
        Me.btn_ClearGasUnits.Location = New System.Drawing.Point(332, 222)
        Me.btn_ClearGasUnits.Name = "btn_ClearGasUnits"
        Me.btn_ClearGasUnits.Size = New System.Drawing.Size(70, 23)
        Me.btn_ClearGasUnits.TabIndex = 26
        Me.btn_ClearGasUnits.Text = "Clear"
        Me.btn_ClearGasUnits.UseVisualStyleBackColor = True
        '
        'btn_saveCoalUnits
        '
        Me.btn_saveCoalUnits.Location = New System.Drawing.Point(26, 222)
        Me.btn_saveCoalUnits.Name = "btn_saveCoalUnits"
        Me.btn_saveCoalUnits.Size = New System.Drawing.Size(70, 23)
        Me.btn_saveCoalUnits.TabIndex = 9
        Me.btn_saveCoalUnits.Text = "Save"
        Me.btn_saveCoalUnits.UseVisualStyleBackColor = True
        '
        'btn_saveGasUnits
        '
        Me.btn_saveGasUnits.Location = New System.Drawing.Point(249, 222)
        Me.btn_saveGasUnits.Name = "btn_saveGasUnits"
        Me.btn_saveGasUnits.Size = New System.Drawing.Size(70, 23)
        Me.btn_saveGasUnits.TabIndex = 25
        Me.btn_saveGasUnits.Text = "Save"
        Me.btn_saveGasUnits.UseVisualStyleBackColor = True
        '
        'lbl_CoalUnits
        '
        Me.lbl_CoalUnits.AutoSize = True
        Me.lbl_CoalUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CoalUnits.Location = New System.Drawing.Point(23, 25)
        Me.lbl_CoalUnits.Name = "lbl_CoalUnits"
        Me.lbl_CoalUnits.Size = New System.Drawing.Size(102, 13)
        Me.lbl_CoalUnits.TabIndex = 8
        Me.lbl_CoalUnits.Text = "Coal Power units"
        '
        'lbl_GasUnits
        '
        Me.lbl_GasUnits.AutoSize = True
        Me.lbl_GasUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_GasUnits.Location = New System.Drawing.Point(246, 25)
        Me.lbl_GasUnits.Name = "lbl_GasUnits"
        Me.lbl_GasUnits.Size = New System.Drawing.Size(99, 13)
        Me.lbl_GasUnits.TabIndex = 7
        Me.lbl_GasUnits.Text = "Gas Power units"
        '
        'dgv_GasUnits
        '
        Me.dgv_GasUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_GasUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.dgv_GasUnits.Location = New System.Drawing.Point(249, 42)
        Me.dgv_GasUnits.Name = "dgv_GasUnits"
        Me.dgv_GasUnits.RowHeadersVisible = False
        Me.dgv_GasUnits.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_GasUnits.Size = New System.Drawing.Size(153, 174)
        Me.dgv_GasUnits.TabIndex = 4
        '
        'Column1
        '
        Me.Column1.HeaderText = "Name"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 150
        '
        'dgv_CoalUnits
        '
        Me.dgv_CoalUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CoalUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2})
        Me.dgv_CoalUnits.Location = New System.Drawing.Point(26, 41)
        Me.dgv_CoalUnits.Name = "dgv_CoalUnits"
        Me.dgv_CoalUnits.RowHeadersVisible = False
        Me.dgv_CoalUnits.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_CoalUnits.Size = New System.Drawing.Size(153, 175)
        Me.dgv_CoalUnits.TabIndex = 5
        '
        'Column2
        '
        Me.Column2.HeaderText = "Name"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 150
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.Tab_ThermalPowerUnits)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(857, 677)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Costs & Units Capacity"
        '
        'Tab_ThermalPowerUnits
        '
        Me.Tab_ThermalPowerUnits.Controls.Add(Me.txt_ThermalOMcosts)
        Me.Tab_ThermalPowerUnits.Controls.Add(Me.TabPage5)
        Me.Tab_ThermalPowerUnits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab_ThermalPowerUnits.Location = New System.Drawing.Point(3, 3)
        Me.Tab_ThermalPowerUnits.Name = "Tab_ThermalPowerUnits"
        Me.Tab_ThermalPowerUnits.SelectedIndex = 0
        Me.Tab_ThermalPowerUnits.Size = New System.Drawing.Size(851, 671)
        Me.Tab_ThermalPowerUnits.TabIndex = 0
        '
        'txt_ThermalOMcosts
        '
        Me.txt_ThermalOMcosts.BackColor = System.Drawing.Color.Transparent
        Me.txt_ThermalOMcosts.Controls.Add(Me.TabControl6)
        Me.txt_ThermalOMcosts.Controls.Add(Me.Label25)
        Me.txt_ThermalOMcosts.Controls.Add(Me.Panel7)
        Me.txt_ThermalOMcosts.Controls.Add(Me.Panel6)
        Me.txt_ThermalOMcosts.Controls.Add(Me.tab_ThermalFuelAndVariableCosts)
        Me.txt_ThermalOMcosts.Controls.Add(Me.Panel15)
        Me.txt_ThermalOMcosts.Controls.Add(Me.Panel13)
        Me.txt_ThermalOMcosts.Controls.Add(Me.Label58)
        Me.txt_ThermalOMcosts.Controls.Add(Me.btn_SMRamps)
        Me.txt_ThermalOMcosts.Controls.Add(Me.Panel_SMThermalUnitsStartups)
        Me.txt_ThermalOMcosts.Controls.Add(Me.Label30)
        Me.txt_ThermalOMcosts.Controls.Add(Me.Label31)
        Me.txt_ThermalOMcosts.Controls.Add(Me.Label28)
        Me.txt_ThermalOMcosts.Controls.Add(Me.Label8)
        Me.txt_ThermalOMcosts.Controls.Add(Me.panel_ThermalCoefficients)
        Me.txt_ThermalOMcosts.Controls.Add(Me.Label1)
        Me.txt_ThermalOMcosts.Controls.Add(Me.rb_SimplifiedModel)
        Me.txt_ThermalOMcosts.Controls.Add(Me.rb_OriginalModel)
        Me.txt_ThermalOMcosts.Controls.Add(Me.Panel1)
        Me.txt_ThermalOMcosts.Location = New System.Drawing.Point(4, 22)
        Me.txt_ThermalOMcosts.Name = "txt_ThermalOMcosts"
        Me.txt_ThermalOMcosts.Padding = New System.Windows.Forms.Padding(3)
        Me.txt_ThermalOMcosts.Size = New System.Drawing.Size(843, 645)
        Me.txt_ThermalOMcosts.TabIndex = 0
        Me.txt_ThermalOMcosts.Text = "Thermal Power Units"
        '
        'TabControl6
        '
        Me.TabControl6.Controls.Add(Me.TabPage15)
        Me.TabControl6.Controls.Add(Me.TabPage10)
        Me.TabControl6.Location = New System.Drawing.Point(12, 94)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(531, 254)
        Me.TabControl6.TabIndex = 54
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.LightGray
        Me.TabPage15.Controls.Add(Me.btn_ClearGasCapacity)
        Me.TabPage15.Controls.Add(Me.btn_ClearCoalCapacity)
        Me.TabPage15.Controls.Add(Me.btn_SaveGasCapacity)
        Me.TabPage15.Controls.Add(Me.btn_SaveCoalCapacity)
        Me.TabPage15.Controls.Add(Me.Label2)
        Me.TabPage15.Controls.Add(Me.Label3)
        Me.TabPage15.Controls.Add(Me.dgv_SMGasUnitsCapacity)
        Me.TabPage15.Controls.Add(Me.dgv_SMCoalUnitsCapacity)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(523, 228)
        Me.TabPage15.TabIndex = 1
        Me.TabPage15.Text = "Maximum Capacity"
        '
        'btn_ClearGasCapacity
        '
        Me.btn_ClearGasCapacity.Location = New System.Drawing.Point(436, 195)
        Me.btn_ClearGasCapacity.Name = "btn_ClearGasCapacity"
        Me.btn_ClearGasCapacity.Size = New System.Drawing.Size(81, 23)
        Me.btn_ClearGasCapacity.TabIndex = 58
        Me.btn_ClearGasCapacity.Text = "Clear"
        Me.btn_ClearGasCapacity.UseVisualStyleBackColor = True
        '
        'btn_ClearCoalCapacity
        '
        Me.btn_ClearCoalCapacity.Location = New System.Drawing.Point(173, 195)
        Me.btn_ClearCoalCapacity.Name = "btn_ClearCoalCapacity"
        Me.btn_ClearCoalCapacity.Size = New System.Drawing.Size(81, 23)
        Me.btn_ClearCoalCapacity.TabIndex = 59
        Me.btn_ClearCoalCapacity.Text = "Clear"
        Me.btn_ClearCoalCapacity.UseVisualStyleBackColor = True
        '
        'btn_SaveGasCapacity
        '
        Me.btn_SaveGasCapacity.Location = New System.Drawing.Point(347, 195)
        Me.btn_SaveGasCapacity.Name = "btn_SaveGasCapacity"
        Me.btn_SaveGasCapacity.Size = New System.Drawing.Size(83, 23)
        Me.btn_SaveGasCapacity.TabIndex = 57
        Me.btn_SaveGasCapacity.Text = "Save"
        Me.btn_SaveGasCapacity.UseVisualStyleBackColor = True
        '
        'btn_SaveCoalCapacity
        '
        Me.btn_SaveCoalCapacity.Location = New System.Drawing.Point(84, 195)
        Me.btn_SaveCoalCapacity.Name = "btn_SaveCoalCapacity"
        Me.btn_SaveCoalCapacity.Size = New System.Drawing.Size(83, 23)
        Me.btn_SaveCoalCapacity.TabIndex = 56
        Me.btn_SaveCoalCapacity.Text = "Save"
        Me.btn_SaveCoalCapacity.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(266, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 13)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Gas Power units"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 13)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Coal Power units"
        '
        'dgv_SMGasUnitsCapacity
        '
        Me.dgv_SMGasUnitsCapacity.AllowUserToAddRows = False
        Me.dgv_SMGasUnitsCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMGasUnitsCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column18, Me.Column4})
        Me.dgv_SMGasUnitsCapacity.Location = New System.Drawing.Point(267, 21)
        Me.dgv_SMGasUnitsCapacity.Name = "dgv_SMGasUnitsCapacity"
        Me.dgv_SMGasUnitsCapacity.RowHeadersVisible = False
        Me.dgv_SMGasUnitsCapacity.Size = New System.Drawing.Size(250, 168)
        Me.dgv_SMGasUnitsCapacity.TabIndex = 52
        '
        'Column18
        '
        Me.Column18.HeaderText = "Name"
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 123
        '
        'Column4
        '
        Me.Column4.HeaderText = "Capacity (MW)"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 123
        '
        'dgv_SMCoalUnitsCapacity
        '
        Me.dgv_SMCoalUnitsCapacity.AllowUserToAddRows = False
        Me.dgv_SMCoalUnitsCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMCoalUnitsCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.Column5})
        Me.dgv_SMCoalUnitsCapacity.Location = New System.Drawing.Point(5, 21)
        Me.dgv_SMCoalUnitsCapacity.Name = "dgv_SMCoalUnitsCapacity"
        Me.dgv_SMCoalUnitsCapacity.RowHeadersVisible = False
        Me.dgv_SMCoalUnitsCapacity.Size = New System.Drawing.Size(249, 168)
        Me.dgv_SMCoalUnitsCapacity.TabIndex = 53
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 123
        '
        'Column5
        '
        Me.Column5.HeaderText = "Capacity (MW)"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 123
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.LightGray
        Me.TabPage10.Controls.Add(Me.btn_ClearGasMinCapacity)
        Me.TabPage10.Controls.Add(Me.btn_ClearCoalMinCapacity)
        Me.TabPage10.Controls.Add(Me.btn_SaveGasMinCapacity)
        Me.TabPage10.Controls.Add(Me.btn_SaveCoalMinCapacity)
        Me.TabPage10.Controls.Add(Me.Label65)
        Me.TabPage10.Controls.Add(Me.Label66)
        Me.TabPage10.Controls.Add(Me.dgv_SMGasUnitsMinCapacity)
        Me.TabPage10.Controls.Add(Me.dgv_SMCoalUnitsMinCapacity)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(523, 228)
        Me.TabPage10.TabIndex = 2
        Me.TabPage10.Text = "Minimum Capacity"
        '
        'btn_ClearGasMinCapacity
        '
        Me.btn_ClearGasMinCapacity.Location = New System.Drawing.Point(436, 195)
        Me.btn_ClearGasMinCapacity.Name = "btn_ClearGasMinCapacity"
        Me.btn_ClearGasMinCapacity.Size = New System.Drawing.Size(81, 23)
        Me.btn_ClearGasMinCapacity.TabIndex = 58
        Me.btn_ClearGasMinCapacity.Text = "Clear"
        Me.btn_ClearGasMinCapacity.UseVisualStyleBackColor = True
        '
        'btn_ClearCoalMinCapacity
        '
        Me.btn_ClearCoalMinCapacity.Location = New System.Drawing.Point(173, 195)
        Me.btn_ClearCoalMinCapacity.Name = "btn_ClearCoalMinCapacity"
        Me.btn_ClearCoalMinCapacity.Size = New System.Drawing.Size(81, 23)
        Me.btn_ClearCoalMinCapacity.TabIndex = 59
        Me.btn_ClearCoalMinCapacity.Text = "Clear"
        Me.btn_ClearCoalMinCapacity.UseVisualStyleBackColor = True
        '
        'btn_SaveGasMinCapacity
        '
        Me.btn_SaveGasMinCapacity.Location = New System.Drawing.Point(347, 195)
        Me.btn_SaveGasMinCapacity.Name = "btn_SaveGasMinCapacity"
        Me.btn_SaveGasMinCapacity.Size = New System.Drawing.Size(83, 23)
        Me.btn_SaveGasMinCapacity.TabIndex = 57
        Me.btn_SaveGasMinCapacity.Text = "Save"
        Me.btn_SaveGasMinCapacity.UseVisualStyleBackColor = True
        '
        'btn_SaveCoalMinCapacity
        '
        Me.btn_SaveCoalMinCapacity.Location = New System.Drawing.Point(84, 195)
        Me.btn_SaveCoalMinCapacity.Name = "btn_SaveCoalMinCapacity"
        Me.btn_SaveCoalMinCapacity.Size = New System.Drawing.Size(83, 23)
        Me.btn_SaveCoalMinCapacity.TabIndex = 56
        Me.btn_SaveCoalMinCapacity.Text = "Save"
        Me.btn_SaveCoalMinCapacity.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(266, 5)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(99, 13)
        Me.Label65.TabIndex = 54
        Me.Label65.Text = "Gas Power units"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(5, 5)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(102, 13)
        Me.Label66.TabIndex = 55
        Me.Label66.Text = "Coal Power units"
        '
        'dgv_SMGasUnitsMinCapacity
        '
        Me.dgv_SMGasUnitsMinCapacity.AllowUserToAddRows = False
        Me.dgv_SMGasUnitsMinCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMGasUnitsMinCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
        Me.dgv_SMGasUnitsMinCapacity.Location = New System.Drawing.Point(269, 21)
        Me.dgv_SMGasUnitsMinCapacity.Name = "dgv_SMGasUnitsMinCapacity"
        Me.dgv_SMGasUnitsMinCapacity.RowHeadersVisible = False
        Me.dgv_SMGasUnitsMinCapacity.Size = New System.Drawing.Size(248, 168)
        Me.dgv_SMGasUnitsMinCapacity.TabIndex = 52
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 123
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "Capacity (MW)"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 123
        '
        'dgv_SMCoalUnitsMinCapacity
        '
        Me.dgv_SMCoalUnitsMinCapacity.AllowUserToAddRows = False
        Me.dgv_SMCoalUnitsMinCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMCoalUnitsMinCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31})
        Me.dgv_SMCoalUnitsMinCapacity.Location = New System.Drawing.Point(5, 21)
        Me.dgv_SMCoalUnitsMinCapacity.Name = "dgv_SMCoalUnitsMinCapacity"
        Me.dgv_SMCoalUnitsMinCapacity.RowHeadersVisible = False
        Me.dgv_SMCoalUnitsMinCapacity.Size = New System.Drawing.Size(249, 168)
        Me.dgv_SMCoalUnitsMinCapacity.TabIndex = 53
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 123
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "Capacity (MW)"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 123
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(9, 73)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(108, 13)
        Me.Label25.TabIndex = 52
        Me.Label25.Text = "Installed Capacity"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label62)
        Me.Panel7.Controls.Add(Me.Label63)
        Me.Panel7.Location = New System.Drawing.Point(590, 205)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(202, 34)
        Me.Panel7.TabIndex = 53
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(2, 3)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(190, 13)
        Me.Label62.TabIndex = 34
        Me.Label62.Text = "Thermal Units Startup/shutdown"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(66, 19)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(57, 13)
        Me.Label63.TabIndex = 35
        Me.Label63.Text = "Costs (€)"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.lbl_Thermalcosts1)
        Me.Panel6.Controls.Add(Me.lbl_Thermalcosts2)
        Me.Panel6.Location = New System.Drawing.Point(594, 205)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(196, 34)
        Me.Panel6.TabIndex = 52
        '
        'lbl_Thermalcosts1
        '
        Me.lbl_Thermalcosts1.AutoSize = True
        Me.lbl_Thermalcosts1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Thermalcosts1.Location = New System.Drawing.Point(14, 3)
        Me.lbl_Thermalcosts1.Name = "lbl_Thermalcosts1"
        Me.lbl_Thermalcosts1.Size = New System.Drawing.Size(167, 13)
        Me.lbl_Thermalcosts1.TabIndex = 32
        Me.lbl_Thermalcosts1.Text = "Thermal Units Cost and CO2"
        '
        'lbl_Thermalcosts2
        '
        Me.lbl_Thermalcosts2.AutoSize = True
        Me.lbl_Thermalcosts2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Thermalcosts2.Location = New System.Drawing.Point(40, 19)
        Me.lbl_Thermalcosts2.Name = "lbl_Thermalcosts2"
        Me.lbl_Thermalcosts2.Size = New System.Drawing.Size(119, 13)
        Me.lbl_Thermalcosts2.TabIndex = 33
        Me.lbl_Thermalcosts2.Text = "curves coefficients "
        '
        'tab_ThermalFuelAndVariableCosts
        '
        Me.tab_ThermalFuelAndVariableCosts.Controls.Add(Me.tab_Fuel)
        Me.tab_ThermalFuelAndVariableCosts.Controls.Add(Me.tab_VariableOM)
        Me.tab_ThermalFuelAndVariableCosts.Location = New System.Drawing.Point(6, 384)
        Me.tab_ThermalFuelAndVariableCosts.Name = "tab_ThermalFuelAndVariableCosts"
        Me.tab_ThermalFuelAndVariableCosts.SelectedIndex = 0
        Me.tab_ThermalFuelAndVariableCosts.Size = New System.Drawing.Size(261, 253)
        Me.tab_ThermalFuelAndVariableCosts.TabIndex = 36
        '
        'tab_Fuel
        '
        Me.tab_Fuel.BackColor = System.Drawing.Color.LightGray
        Me.tab_Fuel.Controls.Add(Me.dgv_SMFuelCosts)
        Me.tab_Fuel.Controls.Add(Me.btn_SaveFuelCosts)
        Me.tab_Fuel.Controls.Add(Me.btn_ClearFuelCosts)
        Me.tab_Fuel.Location = New System.Drawing.Point(4, 22)
        Me.tab_Fuel.Name = "tab_Fuel"
        Me.tab_Fuel.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_Fuel.Size = New System.Drawing.Size(253, 227)
        Me.tab_Fuel.TabIndex = 0
        Me.tab_Fuel.Text = "Fuel"
        '
        'dgv_SMFuelCosts
        '
        Me.dgv_SMFuelCosts.AllowUserToAddRows = False
        Me.dgv_SMFuelCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMFuelCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column6, Me.Column7})
        Me.dgv_SMFuelCosts.Location = New System.Drawing.Point(2, 3)
        Me.dgv_SMFuelCosts.Name = "dgv_SMFuelCosts"
        Me.dgv_SMFuelCosts.RowHeadersVisible = False
        Me.dgv_SMFuelCosts.Size = New System.Drawing.Size(248, 189)
        Me.dgv_SMFuelCosts.TabIndex = 35
        '
        'Column6
        '
        Me.Column6.HeaderText = "Units"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 122
        '
        'Column7
        '
        Me.Column7.HeaderText = "Fuel Cost"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 122
        '
        'btn_SaveFuelCosts
        '
        Me.btn_SaveFuelCosts.Location = New System.Drawing.Point(80, 198)
        Me.btn_SaveFuelCosts.Name = "btn_SaveFuelCosts"
        Me.btn_SaveFuelCosts.Size = New System.Drawing.Size(83, 23)
        Me.btn_SaveFuelCosts.TabIndex = 44
        Me.btn_SaveFuelCosts.Text = "Save"
        Me.btn_SaveFuelCosts.UseVisualStyleBackColor = True
        '
        'btn_ClearFuelCosts
        '
        Me.btn_ClearFuelCosts.Location = New System.Drawing.Point(169, 198)
        Me.btn_ClearFuelCosts.Name = "btn_ClearFuelCosts"
        Me.btn_ClearFuelCosts.Size = New System.Drawing.Size(81, 23)
        Me.btn_ClearFuelCosts.TabIndex = 51
        Me.btn_ClearFuelCosts.Text = "Clear"
        Me.btn_ClearFuelCosts.UseVisualStyleBackColor = True
        '
        'tab_VariableOM
        '
        Me.tab_VariableOM.BackColor = System.Drawing.Color.LightGray
        Me.tab_VariableOM.Controls.Add(Me.dgv_SMThermalVariableCosts)
        Me.tab_VariableOM.Controls.Add(Me.btn_ClearOMCosts)
        Me.tab_VariableOM.Controls.Add(Me.btn_SaveOMCosts)
        Me.tab_VariableOM.Location = New System.Drawing.Point(4, 22)
        Me.tab_VariableOM.Name = "tab_VariableOM"
        Me.tab_VariableOM.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_VariableOM.Size = New System.Drawing.Size(253, 227)
        Me.tab_VariableOM.TabIndex = 1
        Me.tab_VariableOM.Text = "Variable O&M"
        '
        'dgv_SMThermalVariableCosts
        '
        Me.dgv_SMThermalVariableCosts.AllowUserToAddRows = False
        Me.dgv_SMThermalVariableCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMThermalVariableCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.dgv_SMThermalVariableCosts.Location = New System.Drawing.Point(2, 3)
        Me.dgv_SMThermalVariableCosts.Name = "dgv_SMThermalVariableCosts"
        Me.dgv_SMThermalVariableCosts.RowHeadersVisible = False
        Me.dgv_SMThermalVariableCosts.Size = New System.Drawing.Size(248, 189)
        Me.dgv_SMThermalVariableCosts.TabIndex = 36
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 122
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "O&M Cost"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 122
        '
        'btn_ClearOMCosts
        '
        Me.btn_ClearOMCosts.Location = New System.Drawing.Point(169, 198)
        Me.btn_ClearOMCosts.Name = "btn_ClearOMCosts"
        Me.btn_ClearOMCosts.Size = New System.Drawing.Size(81, 23)
        Me.btn_ClearOMCosts.TabIndex = 53
        Me.btn_ClearOMCosts.Text = "Clear"
        Me.btn_ClearOMCosts.UseVisualStyleBackColor = True
        '
        'btn_SaveOMCosts
        '
        Me.btn_SaveOMCosts.Location = New System.Drawing.Point(80, 198)
        Me.btn_SaveOMCosts.Name = "btn_SaveOMCosts"
        Me.btn_SaveOMCosts.Size = New System.Drawing.Size(83, 23)
        Me.btn_SaveOMCosts.TabIndex = 52
        Me.btn_SaveOMCosts.Text = "Save"
        Me.btn_SaveOMCosts.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.LightGray
        Me.Panel15.Controls.Add(Me.dgv_SMCO2Emissions)
        Me.Panel15.Controls.Add(Me.btn_ClearCO2Emissions)
        Me.Panel15.Controls.Add(Me.btn_SaveCO2Emissions)
        Me.Panel15.Location = New System.Drawing.Point(282, 396)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(266, 241)
        Me.Panel15.TabIndex = 51
        '
        'dgv_SMCO2Emissions
        '
        Me.dgv_SMCO2Emissions.AllowUserToAddRows = False
        Me.dgv_SMCO2Emissions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMCO2Emissions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgv_SMCO2Emissions.Location = New System.Drawing.Point(9, 13)
        Me.dgv_SMCO2Emissions.Name = "dgv_SMCO2Emissions"
        Me.dgv_SMCO2Emissions.RowHeadersVisible = False
        Me.dgv_SMCO2Emissions.Size = New System.Drawing.Size(248, 189)
        Me.dgv_SMCO2Emissions.TabIndex = 38
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 122
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Emissions"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 122
        '
        'btn_ClearCO2Emissions
        '
        Me.btn_ClearCO2Emissions.Location = New System.Drawing.Point(176, 208)
        Me.btn_ClearCO2Emissions.Name = "btn_ClearCO2Emissions"
        Me.btn_ClearCO2Emissions.Size = New System.Drawing.Size(81, 23)
        Me.btn_ClearCO2Emissions.TabIndex = 52
        Me.btn_ClearCO2Emissions.Text = "Clear"
        Me.btn_ClearCO2Emissions.UseVisualStyleBackColor = True
        '
        'btn_SaveCO2Emissions
        '
        Me.btn_SaveCO2Emissions.Location = New System.Drawing.Point(87, 208)
        Me.btn_SaveCO2Emissions.Name = "btn_SaveCO2Emissions"
        Me.btn_SaveCO2Emissions.Size = New System.Drawing.Size(83, 23)
        Me.btn_SaveCO2Emissions.TabIndex = 45
        Me.btn_SaveCO2Emissions.Text = "Save"
        Me.btn_SaveCO2Emissions.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.LightGray
        Me.Panel13.Controls.Add(Me.btn_SpinSave)
        Me.Panel13.Controls.Add(Me.txt_SMSpinReserve)
        Me.Panel13.Controls.Add(Me.Label57)
        Me.Panel13.Location = New System.Drawing.Point(587, 561)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(218, 78)
        Me.Panel13.TabIndex = 49
        '
        'btn_SpinSave
        '
        Me.btn_SpinSave.Location = New System.Drawing.Point(129, 51)
        Me.btn_SpinSave.Name = "btn_SpinSave"
        Me.btn_SpinSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_SpinSave.TabIndex = 49
        Me.btn_SpinSave.Text = "Save"
        Me.btn_SpinSave.UseVisualStyleBackColor = True
        '
        'txt_SMSpinReserve
        '
        Me.txt_SMSpinReserve.Location = New System.Drawing.Point(120, 17)
        Me.txt_SMSpinReserve.Name = "txt_SMSpinReserve"
        Me.txt_SMSpinReserve.Size = New System.Drawing.Size(84, 20)
        Me.txt_SMSpinReserve.TabIndex = 48
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(10, 20)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(104, 13)
        Me.Label57.TabIndex = 47
        Me.Label57.Text = "Spin Reserve (%)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(22, 45)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(162, 13)
        Me.Label58.TabIndex = 46
        Me.Label58.Text = "Thermal Units Ramp values"
        '
        'btn_SMRamps
        '
        Me.btn_SMRamps.Location = New System.Drawing.Point(196, 40)
        Me.btn_SMRamps.Name = "btn_SMRamps"
        Me.btn_SMRamps.Size = New System.Drawing.Size(75, 23)
        Me.btn_SMRamps.TabIndex = 44
        Me.btn_SMRamps.Text = "Ramps"
        Me.btn_SMRamps.UseVisualStyleBackColor = True
        '
        'Panel_SMThermalUnitsStartups
        '
        Me.Panel_SMThermalUnitsStartups.Controls.Add(Me.TabControl2)
        Me.Panel_SMThermalUnitsStartups.Location = New System.Drawing.Point(565, 240)
        Me.Panel_SMThermalUnitsStartups.Name = "Panel_SMThermalUnitsStartups"
        Me.Panel_SMThermalUnitsStartups.Size = New System.Drawing.Size(258, 311)
        Me.Panel_SMThermalUnitsStartups.TabIndex = 42
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TB_Coal)
        Me.TabControl2.Controls.Add(Me.TB_Gas)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(258, 311)
        Me.TabControl2.TabIndex = 52
        '
        'TB_Coal
        '
        Me.TB_Coal.BackColor = System.Drawing.Color.LightGray
        Me.TB_Coal.Controls.Add(Me.TabControl4)
        Me.TB_Coal.Location = New System.Drawing.Point(4, 22)
        Me.TB_Coal.Name = "TB_Coal"
        Me.TB_Coal.Padding = New System.Windows.Forms.Padding(3)
        Me.TB_Coal.Size = New System.Drawing.Size(250, 285)
        Me.TB_Coal.TabIndex = 0
        Me.TB_Coal.Text = "Coal"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage11)
        Me.TabControl4.Controls.Add(Me.TabPage12)
        Me.TabControl4.Controls.Add(Me.TabPage4)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(3, 3)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(244, 279)
        Me.TabControl4.TabIndex = 0
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.LightGray
        Me.TabPage11.Controls.Add(Me.btn_CoalHotStartupClear)
        Me.TabPage11.Controls.Add(Me.btn_CoalHotStartupSave)
        Me.TabPage11.Controls.Add(Me.dgv_SMCoalHotStartup)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(236, 253)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Hot Startup"
        '
        'btn_CoalHotStartupClear
        '
        Me.btn_CoalHotStartupClear.Location = New System.Drawing.Point(149, 224)
        Me.btn_CoalHotStartupClear.Name = "btn_CoalHotStartupClear"
        Me.btn_CoalHotStartupClear.Size = New System.Drawing.Size(81, 23)
        Me.btn_CoalHotStartupClear.TabIndex = 52
        Me.btn_CoalHotStartupClear.Text = "Clear"
        Me.btn_CoalHotStartupClear.UseVisualStyleBackColor = True
        '
        'btn_CoalHotStartupSave
        '
        Me.btn_CoalHotStartupSave.Location = New System.Drawing.Point(60, 224)
        Me.btn_CoalHotStartupSave.Name = "btn_CoalHotStartupSave"
        Me.btn_CoalHotStartupSave.Size = New System.Drawing.Size(83, 23)
        Me.btn_CoalHotStartupSave.TabIndex = 51
        Me.btn_CoalHotStartupSave.Text = "Save"
        Me.btn_CoalHotStartupSave.UseVisualStyleBackColor = True
        '
        'dgv_SMCoalHotStartup
        '
        Me.dgv_SMCoalHotStartup.AllowUserToAddRows = False
        Me.dgv_SMCoalHotStartup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMCoalHotStartup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column12, Me.Column13})
        Me.dgv_SMCoalHotStartup.Location = New System.Drawing.Point(3, 3)
        Me.dgv_SMCoalHotStartup.Name = "dgv_SMCoalHotStartup"
        Me.dgv_SMCoalHotStartup.RowHeadersVisible = False
        Me.dgv_SMCoalHotStartup.Size = New System.Drawing.Size(230, 215)
        Me.dgv_SMCoalHotStartup.TabIndex = 0
        '
        'Column12
        '
        Me.Column12.HeaderText = "Units"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 112
        '
        'Column13
        '
        Me.Column13.HeaderText = "Costs"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 112
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.LightGray
        Me.TabPage12.Controls.Add(Me.btn_CoalColdStartupClear)
        Me.TabPage12.Controls.Add(Me.btn_CoalColdStartupSave)
        Me.TabPage12.Controls.Add(Me.dgv_SMCoalColdStartup)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(236, 253)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Cold Startup"
        '
        'btn_CoalColdStartupClear
        '
        Me.btn_CoalColdStartupClear.Location = New System.Drawing.Point(149, 224)
        Me.btn_CoalColdStartupClear.Name = "btn_CoalColdStartupClear"
        Me.btn_CoalColdStartupClear.Size = New System.Drawing.Size(81, 23)
        Me.btn_CoalColdStartupClear.TabIndex = 54
        Me.btn_CoalColdStartupClear.Text = "Clear"
        Me.btn_CoalColdStartupClear.UseVisualStyleBackColor = True
        '
        'btn_CoalColdStartupSave
        '
        Me.btn_CoalColdStartupSave.Location = New System.Drawing.Point(60, 224)
        Me.btn_CoalColdStartupSave.Name = "btn_CoalColdStartupSave"
        Me.btn_CoalColdStartupSave.Size = New System.Drawing.Size(83, 23)
        Me.btn_CoalColdStartupSave.TabIndex = 53
        Me.btn_CoalColdStartupSave.Text = "Save"
        Me.btn_CoalColdStartupSave.UseVisualStyleBackColor = True
        '
        'dgv_SMCoalColdStartup
        '
        Me.dgv_SMCoalColdStartup.AllowUserToAddRows = False
        Me.dgv_SMCoalColdStartup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMCoalColdStartup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column11})
        Me.dgv_SMCoalColdStartup.Location = New System.Drawing.Point(3, 3)
        Me.dgv_SMCoalColdStartup.Name = "dgv_SMCoalColdStartup"
        Me.dgv_SMCoalColdStartup.RowHeadersVisible = False
        Me.dgv_SMCoalColdStartup.Size = New System.Drawing.Size(230, 215)
        Me.dgv_SMCoalColdStartup.TabIndex = 0
        '
        'Column10
        '
        Me.Column10.HeaderText = "Units"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 112
        '
        'Column11
        '
        Me.Column11.HeaderText = "Costs"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 112
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.LightGray
        Me.TabPage4.Controls.Add(Me.btn_CoalShutdownClear)
        Me.TabPage4.Controls.Add(Me.btn_CoalShutdownSave)
        Me.TabPage4.Controls.Add(Me.dgv_SMCoalShutdown)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(236, 253)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "Shutdown"
        '
        'btn_CoalShutdownClear
        '
        Me.btn_CoalShutdownClear.Location = New System.Drawing.Point(149, 224)
        Me.btn_CoalShutdownClear.Name = "btn_CoalShutdownClear"
        Me.btn_CoalShutdownClear.Size = New System.Drawing.Size(81, 23)
        Me.btn_CoalShutdownClear.TabIndex = 56
        Me.btn_CoalShutdownClear.Text = "Clear"
        Me.btn_CoalShutdownClear.UseVisualStyleBackColor = True
        '
        'btn_CoalShutdownSave
        '
        Me.btn_CoalShutdownSave.Location = New System.Drawing.Point(60, 224)
        Me.btn_CoalShutdownSave.Name = "btn_CoalShutdownSave"
        Me.btn_CoalShutdownSave.Size = New System.Drawing.Size(83, 23)
        Me.btn_CoalShutdownSave.TabIndex = 55
        Me.btn_CoalShutdownSave.Text = "Save"
        Me.btn_CoalShutdownSave.UseVisualStyleBackColor = True
        '
        'dgv_SMCoalShutdown
        '
        Me.dgv_SMCoalShutdown.AllowUserToAddRows = False
        Me.dgv_SMCoalShutdown.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMCoalShutdown.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.dgv_SMCoalShutdown.Location = New System.Drawing.Point(3, 3)
        Me.dgv_SMCoalShutdown.Name = "dgv_SMCoalShutdown"
        Me.dgv_SMCoalShutdown.RowHeadersVisible = False
        Me.dgv_SMCoalShutdown.Size = New System.Drawing.Size(230, 215)
        Me.dgv_SMCoalShutdown.TabIndex = 1
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 112
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Costs"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 112
        '
        'TB_Gas
        '
        Me.TB_Gas.BackColor = System.Drawing.Color.LightGray
        Me.TB_Gas.Controls.Add(Me.TabControl5)
        Me.TB_Gas.Location = New System.Drawing.Point(4, 22)
        Me.TB_Gas.Name = "TB_Gas"
        Me.TB_Gas.Padding = New System.Windows.Forms.Padding(3)
        Me.TB_Gas.Size = New System.Drawing.Size(250, 285)
        Me.TB_Gas.TabIndex = 1
        Me.TB_Gas.Text = "Gas"
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage8)
        Me.TabControl5.Controls.Add(Me.TabPage13)
        Me.TabControl5.Controls.Add(Me.TabPage14)
        Me.TabControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl5.Location = New System.Drawing.Point(3, 3)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(244, 279)
        Me.TabControl5.TabIndex = 1
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.LightGray
        Me.TabPage8.Controls.Add(Me.btn_GasHotStartupClear)
        Me.TabPage8.Controls.Add(Me.btn_GasHotStartupSave)
        Me.TabPage8.Controls.Add(Me.dgv_SMGasHotStartup)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(236, 253)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Hot Startup"
        '
        'btn_GasHotStartupClear
        '
        Me.btn_GasHotStartupClear.Location = New System.Drawing.Point(149, 224)
        Me.btn_GasHotStartupClear.Name = "btn_GasHotStartupClear"
        Me.btn_GasHotStartupClear.Size = New System.Drawing.Size(81, 23)
        Me.btn_GasHotStartupClear.TabIndex = 52
        Me.btn_GasHotStartupClear.Text = "Clear"
        Me.btn_GasHotStartupClear.UseVisualStyleBackColor = True
        '
        'btn_GasHotStartupSave
        '
        Me.btn_GasHotStartupSave.Location = New System.Drawing.Point(60, 224)
        Me.btn_GasHotStartupSave.Name = "btn_GasHotStartupSave"
        Me.btn_GasHotStartupSave.Size = New System.Drawing.Size(83, 23)
        Me.btn_GasHotStartupSave.TabIndex = 51
        Me.btn_GasHotStartupSave.Text = "Save"
        Me.btn_GasHotStartupSave.UseVisualStyleBackColor = True
        '
        'dgv_SMGasHotStartup
        '
        Me.dgv_SMGasHotStartup.AllowUserToAddRows = False
        Me.dgv_SMGasHotStartup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMGasHotStartup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn21})
        Me.dgv_SMGasHotStartup.Location = New System.Drawing.Point(3, 3)
        Me.dgv_SMGasHotStartup.Name = "dgv_SMGasHotStartup"
        Me.dgv_SMGasHotStartup.RowHeadersVisible = False
        Me.dgv_SMGasHotStartup.Size = New System.Drawing.Size(230, 215)
        Me.dgv_SMGasHotStartup.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 112
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "Costs"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 112
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.LightGray
        Me.TabPage13.Controls.Add(Me.btn_GasColdStartupClear)
        Me.TabPage13.Controls.Add(Me.btn_GasColdStartupSave)
        Me.TabPage13.Controls.Add(Me.dgv_SMGasColdStartup)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(236, 253)
        Me.TabPage13.TabIndex = 1
        Me.TabPage13.Text = "Cold Startup"
        '
        'btn_GasColdStartupClear
        '
        Me.btn_GasColdStartupClear.Location = New System.Drawing.Point(149, 224)
        Me.btn_GasColdStartupClear.Name = "btn_GasColdStartupClear"
        Me.btn_GasColdStartupClear.Size = New System.Drawing.Size(81, 23)
        Me.btn_GasColdStartupClear.TabIndex = 58
        Me.btn_GasColdStartupClear.Text = "Clear"
        Me.btn_GasColdStartupClear.UseVisualStyleBackColor = True
        '
        'btn_GasColdStartupSave
        '
        Me.btn_GasColdStartupSave.Location = New System.Drawing.Point(60, 224)
        Me.btn_GasColdStartupSave.Name = "btn_GasColdStartupSave"
        Me.btn_GasColdStartupSave.Size = New System.Drawing.Size(83, 23)
        Me.btn_GasColdStartupSave.TabIndex = 57
        Me.btn_GasColdStartupSave.Text = "Save"
        Me.btn_GasColdStartupSave.UseVisualStyleBackColor = True
        '
        'dgv_SMGasColdStartup
        '
        Me.dgv_SMGasColdStartup.AllowUserToAddRows = False
        Me.dgv_SMGasColdStartup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMGasColdStartup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23})
        Me.dgv_SMGasColdStartup.Location = New System.Drawing.Point(3, 3)
        Me.dgv_SMGasColdStartup.Name = "dgv_SMGasColdStartup"
        Me.dgv_SMGasColdStartup.RowHeadersVisible = False
        Me.dgv_SMGasColdStartup.Size = New System.Drawing.Size(230, 215)
        Me.dgv_SMGasColdStartup.TabIndex = 0
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 112
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "Costs"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 112
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.LightGray
        Me.TabPage14.Controls.Add(Me.btn_GasShutdownClear)
        Me.TabPage14.Controls.Add(Me.btn_GasShutdownSave)
        Me.TabPage14.Controls.Add(Me.dgv_SMGasShutdown)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(236, 253)
        Me.TabPage14.TabIndex = 2
        Me.TabPage14.Text = "Shutdown"
        '
        'btn_GasShutdownClear
        '
        Me.btn_GasShutdownClear.Location = New System.Drawing.Point(149, 224)
        Me.btn_GasShutdownClear.Name = "btn_GasShutdownClear"
        Me.btn_GasShutdownClear.Size = New System.Drawing.Size(81, 23)
        Me.btn_GasShutdownClear.TabIndex = 60
        Me.btn_GasShutdownClear.Text = "Clear"
        Me.btn_GasShutdownClear.UseVisualStyleBackColor = True
        '
        'btn_GasShutdownSave
        '
        Me.btn_GasShutdownSave.Location = New System.Drawing.Point(60, 224)
        Me.btn_GasShutdownSave.Name = "btn_GasShutdownSave"
        Me.btn_GasShutdownSave.Size = New System.Drawing.Size(83, 23)
        Me.btn_GasShutdownSave.TabIndex = 59
        Me.btn_GasShutdownSave.Text = "Save"
        Me.btn_GasShutdownSave.UseVisualStyleBackColor = True
        '
        'dgv_SMGasShutdown
        '
        Me.dgv_SMGasShutdown.AllowUserToAddRows = False
        Me.dgv_SMGasShutdown.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMGasShutdown.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.dgv_SMGasShutdown.Location = New System.Drawing.Point(3, 3)
        Me.dgv_SMGasShutdown.Name = "dgv_SMGasShutdown"
        Me.dgv_SMGasShutdown.RowHeadersVisible = False
        Me.dgv_SMGasShutdown.Size = New System.Drawing.Size(230, 215)
        Me.dgv_SMGasShutdown.TabIndex = 1
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 112
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "Costs"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 112
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(365, 373)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(101, 13)
        Me.Label30.TabIndex = 41
        Me.Label30.Text = "Units (ton/MWh)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(340, 357)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(154, 13)
        Me.Label31.TabIndex = 40
        Me.Label31.Text = "CO2 Emissions of Thermal"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(22, 357)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(230, 13)
        Me.Label28.TabIndex = 36
        Me.Label28.Text = "Thermal Units Fuel/Variable O&&M Costs"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(642, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 13)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Power Units (h)"
        '
        'panel_ThermalCoefficients
        '
        Me.panel_ThermalCoefficients.BackColor = System.Drawing.SystemColors.Window
        Me.panel_ThermalCoefficients.Controls.Add(Me.TabControl3)
        Me.panel_ThermalCoefficients.Location = New System.Drawing.Point(565, 244)
        Me.panel_ThermalCoefficients.Name = "panel_ThermalCoefficients"
        Me.panel_ThermalCoefficients.Size = New System.Drawing.Size(258, 311)
        Me.panel_ThermalCoefficients.TabIndex = 31
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(0, 0)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(258, 311)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.LightGray
        Me.TabPage6.Controls.Add(Me.GroupBox1)
        Me.TabPage6.Controls.Add(Me.btn_FuelCoefficientsSave)
        Me.TabPage6.Controls.Add(Me.Label9)
        Me.TabPage6.Controls.Add(Me.Label10)
        Me.TabPage6.Controls.Add(Me.Label11)
        Me.TabPage6.Controls.Add(Me.Label12)
        Me.TabPage6.Controls.Add(Me.txt_SMGasFuelCoeficientC)
        Me.TabPage6.Controls.Add(Me.txt_SMGasFuelCoeficientB)
        Me.TabPage6.Controls.Add(Me.txt_SMGasFuelCoeficientA)
        Me.TabPage6.Controls.Add(Me.txt_SMCoalFuelCoeficientC)
        Me.TabPage6.Controls.Add(Me.txt_SMCoalFuelCoeficientB)
        Me.TabPage6.Controls.Add(Me.txt_SMCoalFuelCoeficientA)
        Me.TabPage6.Controls.Add(Me.Label14)
        Me.TabPage6.Controls.Add(Me.Label16)
        Me.TabPage6.Controls.Add(Me.Label17)
        Me.TabPage6.Controls.Add(Me.PictureBox3)
        Me.TabPage6.Controls.Add(Me.Label15)
        Me.TabPage6.Controls.Add(Me.Label13)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(250, 285)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Costs"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbtn_SMFuelOtherConsiderations)
        Me.GroupBox1.Controls.Add(Me.rbtn_SMFuelOriginalConsiderations)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(222, 62)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fuel/Emissions curves coefficients "
        '
        'rbtn_SMFuelOtherConsiderations
        '
        Me.rbtn_SMFuelOtherConsiderations.AutoSize = True
        Me.rbtn_SMFuelOtherConsiderations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtn_SMFuelOtherConsiderations.Location = New System.Drawing.Point(9, 38)
        Me.rbtn_SMFuelOtherConsiderations.Name = "rbtn_SMFuelOtherConsiderations"
        Me.rbtn_SMFuelOtherConsiderations.Size = New System.Drawing.Size(123, 17)
        Me.rbtn_SMFuelOtherConsiderations.TabIndex = 1
        Me.rbtn_SMFuelOtherConsiderations.TabStop = True
        Me.rbtn_SMFuelOtherConsiderations.Text = "Other Considerations"
        Me.rbtn_SMFuelOtherConsiderations.UseVisualStyleBackColor = True
        '
        'rbtn_SMFuelOriginalConsiderations
        '
        Me.rbtn_SMFuelOriginalConsiderations.AutoSize = True
        Me.rbtn_SMFuelOriginalConsiderations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtn_SMFuelOriginalConsiderations.Location = New System.Drawing.Point(9, 19)
        Me.rbtn_SMFuelOriginalConsiderations.Name = "rbtn_SMFuelOriginalConsiderations"
        Me.rbtn_SMFuelOriginalConsiderations.Size = New System.Drawing.Size(163, 17)
        Me.rbtn_SMFuelOriginalConsiderations.TabIndex = 0
        Me.rbtn_SMFuelOriginalConsiderations.TabStop = True
        Me.rbtn_SMFuelOriginalConsiderations.Text = "Original Model considerations"
        Me.rbtn_SMFuelOriginalConsiderations.UseVisualStyleBackColor = True
        '
        'btn_FuelCoefficientsSave
        '
        Me.btn_FuelCoefficientsSave.Location = New System.Drawing.Point(161, 259)
        Me.btn_FuelCoefficientsSave.Name = "btn_FuelCoefficientsSave"
        Me.btn_FuelCoefficientsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_FuelCoefficientsSave.TabIndex = 73
        Me.btn_FuelCoefficientsSave.Text = "Save"
        Me.btn_FuelCoefficientsSave.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(73, 186)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 13)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "Gas Power Units"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(157, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 13)
        Me.Label10.TabIndex = 70
        Me.Label10.Text = "c"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(88, 208)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 13)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "b"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(20, 208)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 13)
        Me.Label12.TabIndex = 71
        Me.Label12.Text = "a"
        '
        'txt_SMGasFuelCoeficientC
        '
        Me.txt_SMGasFuelCoeficientC.Location = New System.Drawing.Point(160, 224)
        Me.txt_SMGasFuelCoeficientC.Name = "txt_SMGasFuelCoeficientC"
        Me.txt_SMGasFuelCoeficientC.Size = New System.Drawing.Size(63, 20)
        Me.txt_SMGasFuelCoeficientC.TabIndex = 68
        '
        'txt_SMGasFuelCoeficientB
        '
        Me.txt_SMGasFuelCoeficientB.Location = New System.Drawing.Point(91, 224)
        Me.txt_SMGasFuelCoeficientB.Name = "txt_SMGasFuelCoeficientB"
        Me.txt_SMGasFuelCoeficientB.Size = New System.Drawing.Size(63, 20)
        Me.txt_SMGasFuelCoeficientB.TabIndex = 67
        '
        'txt_SMGasFuelCoeficientA
        '
        Me.txt_SMGasFuelCoeficientA.Location = New System.Drawing.Point(23, 224)
        Me.txt_SMGasFuelCoeficientA.Name = "txt_SMGasFuelCoeficientA"
        Me.txt_SMGasFuelCoeficientA.Size = New System.Drawing.Size(63, 20)
        Me.txt_SMGasFuelCoeficientA.TabIndex = 66
        '
        'txt_SMCoalFuelCoeficientC
        '
        Me.txt_SMCoalFuelCoeficientC.Location = New System.Drawing.Point(160, 153)
        Me.txt_SMCoalFuelCoeficientC.Name = "txt_SMCoalFuelCoeficientC"
        Me.txt_SMCoalFuelCoeficientC.Size = New System.Drawing.Size(63, 20)
        Me.txt_SMCoalFuelCoeficientC.TabIndex = 62
        '
        'txt_SMCoalFuelCoeficientB
        '
        Me.txt_SMCoalFuelCoeficientB.Location = New System.Drawing.Point(91, 153)
        Me.txt_SMCoalFuelCoeficientB.Name = "txt_SMCoalFuelCoeficientB"
        Me.txt_SMCoalFuelCoeficientB.Size = New System.Drawing.Size(63, 20)
        Me.txt_SMCoalFuelCoeficientB.TabIndex = 61
        '
        'txt_SMCoalFuelCoeficientA
        '
        Me.txt_SMCoalFuelCoeficientA.Location = New System.Drawing.Point(23, 153)
        Me.txt_SMCoalFuelCoeficientA.Name = "txt_SMCoalFuelCoeficientA"
        Me.txt_SMCoalFuelCoeficientA.Size = New System.Drawing.Size(63, 20)
        Me.txt_SMCoalFuelCoeficientA.TabIndex = 60
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(157, 137)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 63
        Me.Label14.Text = "c"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(88, 137)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 13)
        Me.Label16.TabIndex = 65
        Me.Label16.Text = "b"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(20, 137)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 13)
        Me.Label17.TabIndex = 64
        Me.Label17.Text = "a"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(44, 74)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(164, 34)
        Me.PictureBox3.TabIndex = 45
        Me.PictureBox3.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(258, 263)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 13)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "c"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(73, 114)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 13)
        Me.Label13.TabIndex = 35
        Me.Label13.Text = "Coal Power Units"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.LightGray
        Me.TabPage7.Controls.Add(Me.GroupBox2)
        Me.TabPage7.Controls.Add(Me.btn_EmissionsCoefficientsSave)
        Me.TabPage7.Controls.Add(Me.Label18)
        Me.TabPage7.Controls.Add(Me.Label19)
        Me.TabPage7.Controls.Add(Me.Label20)
        Me.TabPage7.Controls.Add(Me.Label21)
        Me.TabPage7.Controls.Add(Me.txt_SMGasEmissionsCoeficientC)
        Me.TabPage7.Controls.Add(Me.txt_SMGasEmissionsCoeficientB)
        Me.TabPage7.Controls.Add(Me.txt_SMGasEmissionsCoeficientA)
        Me.TabPage7.Controls.Add(Me.txt_SMCoalEmissionsCoeficientC)
        Me.TabPage7.Controls.Add(Me.txt_SMCoalEmissionsCoeficientB)
        Me.TabPage7.Controls.Add(Me.txt_SMCoalEmissionsCoeficientA)
        Me.TabPage7.Controls.Add(Me.Label22)
        Me.TabPage7.Controls.Add(Me.Label23)
        Me.TabPage7.Controls.Add(Me.Label24)
        Me.TabPage7.Controls.Add(Me.Label26)
        Me.TabPage7.Controls.Add(Me.PictureBox4)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(250, 285)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "CO2 emissions"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbtn_SMEmissionsOtherConsiderations)
        Me.GroupBox2.Controls.Add(Me.rbtn_SMEmissionsOriginalConsiderations)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(222, 62)
        Me.GroupBox2.TabIndex = 75
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fuel/Emissions curves coefficients "
        '
        'rbtn_SMEmissionsOtherConsiderations
        '
        Me.rbtn_SMEmissionsOtherConsiderations.AutoSize = True
        Me.rbtn_SMEmissionsOtherConsiderations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtn_SMEmissionsOtherConsiderations.Location = New System.Drawing.Point(9, 38)
        Me.rbtn_SMEmissionsOtherConsiderations.Name = "rbtn_SMEmissionsOtherConsiderations"
        Me.rbtn_SMEmissionsOtherConsiderations.Size = New System.Drawing.Size(123, 17)
        Me.rbtn_SMEmissionsOtherConsiderations.TabIndex = 1
        Me.rbtn_SMEmissionsOtherConsiderations.TabStop = True
        Me.rbtn_SMEmissionsOtherConsiderations.Text = "Other Considerations"
        Me.rbtn_SMEmissionsOtherConsiderations.UseVisualStyleBackColor = True
        '
        'rbtn_SMEmissionsOriginalConsiderations
        '
        Me.rbtn_SMEmissionsOriginalConsiderations.AutoSize = True
        Me.rbtn_SMEmissionsOriginalConsiderations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtn_SMEmissionsOriginalConsiderations.Location = New System.Drawing.Point(9, 19)
        Me.rbtn_SMEmissionsOriginalConsiderations.Name = "rbtn_SMEmissionsOriginalConsiderations"
        Me.rbtn_SMEmissionsOriginalConsiderations.Size = New System.Drawing.Size(163, 17)
        Me.rbtn_SMEmissionsOriginalConsiderations.TabIndex = 0
        Me.rbtn_SMEmissionsOriginalConsiderations.TabStop = True
        Me.rbtn_SMEmissionsOriginalConsiderations.Text = "Original Model considerations"
        Me.rbtn_SMEmissionsOriginalConsiderations.UseVisualStyleBackColor = True
        '
        'btn_EmissionsCoefficientsSave
        '
        Me.btn_EmissionsCoefficientsSave.Location = New System.Drawing.Point(161, 259)
        Me.btn_EmissionsCoefficientsSave.Name = "btn_EmissionsCoefficientsSave"
        Me.btn_EmissionsCoefficientsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_EmissionsCoefficientsSave.TabIndex = 74
        Me.btn_EmissionsCoefficientsSave.Text = "Save"
        Me.btn_EmissionsCoefficientsSave.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(73, 186)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(101, 13)
        Me.Label18.TabIndex = 56
        Me.Label18.Text = "Gas Power Units"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(157, 208)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 13)
        Me.Label19.TabIndex = 57
        Me.Label19.Text = "c"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(88, 208)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 13)
        Me.Label20.TabIndex = 59
        Me.Label20.Text = "b"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(20, 208)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 13)
        Me.Label21.TabIndex = 58
        Me.Label21.Text = "a"
        '
        'txt_SMGasEmissionsCoeficientC
        '
        Me.txt_SMGasEmissionsCoeficientC.Location = New System.Drawing.Point(160, 224)
        Me.txt_SMGasEmissionsCoeficientC.Name = "txt_SMGasEmissionsCoeficientC"
        Me.txt_SMGasEmissionsCoeficientC.Size = New System.Drawing.Size(63, 20)
        Me.txt_SMGasEmissionsCoeficientC.TabIndex = 55
        '
        'txt_SMGasEmissionsCoeficientB
        '
        Me.txt_SMGasEmissionsCoeficientB.Location = New System.Drawing.Point(91, 224)
        Me.txt_SMGasEmissionsCoeficientB.Name = "txt_SMGasEmissionsCoeficientB"
        Me.txt_SMGasEmissionsCoeficientB.Size = New System.Drawing.Size(63, 20)
        Me.txt_SMGasEmissionsCoeficientB.TabIndex = 54
        '
        'txt_SMGasEmissionsCoeficientA
        '
        Me.txt_SMGasEmissionsCoeficientA.Location = New System.Drawing.Point(23, 224)
        Me.txt_SMGasEmissionsCoeficientA.Name = "txt_SMGasEmissionsCoeficientA"
        Me.txt_SMGasEmissionsCoeficientA.Size = New System.Drawing.Size(63, 20)
        Me.txt_SMGasEmissionsCoeficientA.TabIndex = 53
        '
        'txt_SMCoalEmissionsCoeficientC
        '
        Me.txt_SMCoalEmissionsCoeficientC.Location = New System.Drawing.Point(160, 153)
        Me.txt_SMCoalEmissionsCoeficientC.Name = "txt_SMCoalEmissionsCoeficientC"
        Me.txt_SMCoalEmissionsCoeficientC.Size = New System.Drawing.Size(63, 20)
        Me.txt_SMCoalEmissionsCoeficientC.TabIndex = 47
        '
        'txt_SMCoalEmissionsCoeficientB
        '
        Me.txt_SMCoalEmissionsCoeficientB.Location = New System.Drawing.Point(91, 153)
        Me.txt_SMCoalEmissionsCoeficientB.Name = "txt_SMCoalEmissionsCoeficientB"
        Me.txt_SMCoalEmissionsCoeficientB.Size = New System.Drawing.Size(63, 20)
        Me.txt_SMCoalEmissionsCoeficientB.TabIndex = 46
        '
        'txt_SMCoalEmissionsCoeficientA
        '
        Me.txt_SMCoalEmissionsCoeficientA.Location = New System.Drawing.Point(23, 153)
        Me.txt_SMCoalEmissionsCoeficientA.Name = "txt_SMCoalEmissionsCoeficientA"
        Me.txt_SMCoalEmissionsCoeficientA.Size = New System.Drawing.Size(63, 20)
        Me.txt_SMCoalEmissionsCoeficientA.TabIndex = 45
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(73, 114)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 13)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "Coal Power Units"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(157, 137)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 13)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "c"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(88, 137)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 13)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "b"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(20, 137)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(14, 13)
        Me.Label26.TabIndex = 51
        Me.Label26.Text = "a"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(44, 74)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(164, 34)
        Me.PictureBox4.TabIndex = 60
        Me.PictureBox4.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(589, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(204, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Minimum Up/Down time of Thermal"
        '
        'rb_SimplifiedModel
        '
        Me.rb_SimplifiedModel.AutoSize = True
        Me.rb_SimplifiedModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_SimplifiedModel.Location = New System.Drawing.Point(21, 12)
        Me.rb_SimplifiedModel.Name = "rb_SimplifiedModel"
        Me.rb_SimplifiedModel.Size = New System.Drawing.Size(117, 17)
        Me.rb_SimplifiedModel.TabIndex = 27
        Me.rb_SimplifiedModel.Text = "Simplified Model"
        Me.rb_SimplifiedModel.UseVisualStyleBackColor = True
        '
        'rb_OriginalModel
        '
        Me.rb_OriginalModel.AutoSize = True
        Me.rb_OriginalModel.Checked = True
        Me.rb_OriginalModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_OriginalModel.Location = New System.Drawing.Point(152, 12)
        Me.rb_OriginalModel.Name = "rb_OriginalModel"
        Me.rb_OriginalModel.Size = New System.Drawing.Size(106, 17)
        Me.rb_OriginalModel.TabIndex = 26
        Me.rb_OriginalModel.TabStop = True
        Me.rb_OriginalModel.Text = "Original Model"
        Me.rb_OriginalModel.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel1.Controls.Add(Me.btn_saveColdStartup)
        Me.Panel1.Controls.Add(Me.NumericColdStartupGas)
        Me.Panel1.Controls.Add(Me.NumericColdStartupCoal)
        Me.Panel1.Controls.Add(Me.NumericMinUpTimeCoal)
        Me.Panel1.Controls.Add(Me.btn_saveMinUptime)
        Me.Panel1.Controls.Add(Me.NumericMinUpTimeGas)
        Me.Panel1.Controls.Add(Me.NumericMinDownTimeCoal)
        Me.Panel1.Controls.Add(Me.btn_SaveMinDowntime)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.NumericMinDownTimeGas)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Location = New System.Drawing.Point(572, 45)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(239, 154)
        Me.Panel1.TabIndex = 25
        '
        'btn_saveColdStartup
        '
        Me.btn_saveColdStartup.Location = New System.Drawing.Point(66, 127)
        Me.btn_saveColdStartup.Name = "btn_saveColdStartup"
        Me.btn_saveColdStartup.Size = New System.Drawing.Size(100, 23)
        Me.btn_saveColdStartup.TabIndex = 20
        Me.btn_saveColdStartup.Text = "Save"
        Me.btn_saveColdStartup.UseVisualStyleBackColor = True
        '
        'NumericColdStartupGas
        '
        Me.NumericColdStartupGas.Location = New System.Drawing.Point(15, 53)
        Me.NumericColdStartupGas.Name = "NumericColdStartupGas"
        Me.NumericColdStartupGas.Size = New System.Drawing.Size(202, 20)
        Me.NumericColdStartupGas.TabIndex = 19
        '
        'NumericColdStartupCoal
        '
        Me.NumericColdStartupCoal.Location = New System.Drawing.Point(15, 97)
        Me.NumericColdStartupCoal.Name = "NumericColdStartupCoal"
        Me.NumericColdStartupCoal.Size = New System.Drawing.Size(202, 20)
        Me.NumericColdStartupCoal.TabIndex = 18
        '
        'NumericMinUpTimeCoal
        '
        Me.NumericMinUpTimeCoal.Location = New System.Drawing.Point(15, 97)
        Me.NumericMinUpTimeCoal.Name = "NumericMinUpTimeCoal"
        Me.NumericMinUpTimeCoal.Size = New System.Drawing.Size(202, 20)
        Me.NumericMinUpTimeCoal.TabIndex = 17
        '
        'btn_saveMinUptime
        '
        Me.btn_saveMinUptime.Location = New System.Drawing.Point(66, 127)
        Me.btn_saveMinUptime.Name = "btn_saveMinUptime"
        Me.btn_saveMinUptime.Size = New System.Drawing.Size(100, 23)
        Me.btn_saveMinUptime.TabIndex = 5
        Me.btn_saveMinUptime.Text = "Save"
        Me.btn_saveMinUptime.UseVisualStyleBackColor = True
        '
        'NumericMinUpTimeGas
        '
        Me.NumericMinUpTimeGas.Location = New System.Drawing.Point(15, 53)
        Me.NumericMinUpTimeGas.Name = "NumericMinUpTimeGas"
        Me.NumericMinUpTimeGas.Size = New System.Drawing.Size(202, 20)
        Me.NumericMinUpTimeGas.TabIndex = 16
        '
        'NumericMinDownTimeCoal
        '
        Me.NumericMinDownTimeCoal.BackColor = System.Drawing.SystemColors.Window
        Me.NumericMinDownTimeCoal.Location = New System.Drawing.Point(15, 97)
        Me.NumericMinDownTimeCoal.Name = "NumericMinDownTimeCoal"
        Me.NumericMinDownTimeCoal.Size = New System.Drawing.Size(202, 20)
        Me.NumericMinDownTimeCoal.TabIndex = 4
        '
        'btn_SaveMinDowntime
        '
        Me.btn_SaveMinDowntime.Location = New System.Drawing.Point(66, 127)
        Me.btn_SaveMinDowntime.Name = "btn_SaveMinDowntime"
        Me.btn_SaveMinDowntime.Size = New System.Drawing.Size(100, 23)
        Me.btn_SaveMinDowntime.TabIndex = 16
        Me.btn_SaveMinDowntime.Text = "Save"
        Me.btn_SaveMinDowntime.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Coal Units"
        '
        'NumericMinDownTimeGas
        '
        Me.NumericMinDownTimeGas.Location = New System.Drawing.Point(15, 53)
        Me.NumericMinDownTimeGas.Name = "NumericMinDownTimeGas"
        Me.NumericMinDownTimeGas.Size = New System.Drawing.Size(202, 20)
        Me.NumericMinDownTimeGas.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Gas Units"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel_MinUpTime, Me.ToolStripSeparator1, Me.ToolStripLabel_MinDownTime, Me.ToolStripSeparator2, Me.ToolStripLabel_ColdStartupTime})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(239, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip2"
        '
        'ToolStripLabel_MinUpTime
        '
        Me.ToolStripLabel_MinUpTime.Name = "ToolStripLabel_MinUpTime"
        Me.ToolStripLabel_MinUpTime.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel_MinUpTime.Text = "Up time"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel_MinDownTime
        '
        Me.ToolStripLabel_MinDownTime.Name = "ToolStripLabel_MinDownTime"
        Me.ToolStripLabel_MinDownTime.Size = New System.Drawing.Size(68, 22)
        Me.ToolStripLabel_MinDownTime.Text = "Down Time"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel_ColdStartupTime
        '
        Me.ToolStripLabel_ColdStartupTime.Name = "ToolStripLabel_ColdStartupTime"
        Me.ToolStripLabel_ColdStartupTime.Size = New System.Drawing.Size(75, 22)
        Me.ToolStripLabel_ColdStartupTime.Text = "Cold startup "
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Transparent
        Me.TabPage5.Controls.Add(Me.Panel8)
        Me.TabPage5.Controls.Add(Me.Panel19)
        Me.TabPage5.Controls.Add(Me.Panel16)
        Me.TabPage5.Controls.Add(Me.Panel14)
        Me.TabPage5.Controls.Add(Me.SplitContainer1)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.Panel11)
        Me.TabPage5.Controls.Add(Me.Label46)
        Me.TabPage5.Controls.Add(Me.Panel10)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(843, 645)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "Renewable Units"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.dgv_SMThermalUnitsColdStartup)
        Me.Panel8.Controls.Add(Me.Label69)
        Me.Panel8.Controls.Add(Me.dgv_SMThermalUnitsHotStartup)
        Me.Panel8.Controls.Add(Me.Label68)
        Me.Panel8.Controls.Add(Me.dgv_SMThermalUnitsMinCapacity)
        Me.Panel8.Controls.Add(Me.Label67)
        Me.Panel8.Controls.Add(Me.Label64)
        Me.Panel8.Controls.Add(Me.dgv_ThermalUnitsShutdownCosts)
        Me.Panel8.Controls.Add(Me.dgv_SMAllThermalUnitsCapacity)
        Me.Panel8.Controls.Add(Me.Label56)
        Me.Panel8.Controls.Add(Me.Label29)
        Me.Panel8.Controls.Add(Me.dgv_SMUptime)
        Me.Panel8.Controls.Add(Me.Label47)
        Me.Panel8.Controls.Add(Me.dgv_SMDowntime)
        Me.Panel8.Controls.Add(Me.dgv_SMShutdownDowntime)
        Me.Panel8.Controls.Add(Me.Label55)
        Me.Panel8.Location = New System.Drawing.Point(606, 454)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(93, 89)
        Me.Panel8.TabIndex = 74
        '
        'dgv_SMThermalUnitsColdStartup
        '
        Me.dgv_SMThermalUnitsColdStartup.AllowUserToAddRows = False
        Me.dgv_SMThermalUnitsColdStartup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMThermalUnitsColdStartup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37})
        Me.dgv_SMThermalUnitsColdStartup.Location = New System.Drawing.Point(273, 456)
        Me.dgv_SMThermalUnitsColdStartup.Name = "dgv_SMThermalUnitsColdStartup"
        Me.dgv_SMThermalUnitsColdStartup.Size = New System.Drawing.Size(244, 174)
        Me.dgv_SMThermalUnitsColdStartup.TabIndex = 62
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "Costs"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(270, 431)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(155, 13)
        Me.Label69.TabIndex = 63
        Me.Label69.Text = "Thermal Units ColdStartup"
        '
        'dgv_SMThermalUnitsHotStartup
        '
        Me.dgv_SMThermalUnitsHotStartup.AllowUserToAddRows = False
        Me.dgv_SMThermalUnitsHotStartup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMThermalUnitsHotStartup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35})
        Me.dgv_SMThermalUnitsHotStartup.Location = New System.Drawing.Point(12, 456)
        Me.dgv_SMThermalUnitsHotStartup.Name = "dgv_SMThermalUnitsHotStartup"
        Me.dgv_SMThermalUnitsHotStartup.Size = New System.Drawing.Size(244, 174)
        Me.dgv_SMThermalUnitsHotStartup.TabIndex = 60
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "Costs"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(9, 431)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(150, 13)
        Me.Label68.TabIndex = 61
        Me.Label68.Text = "Thermal Units HotStartup"
        '
        'dgv_SMThermalUnitsMinCapacity
        '
        Me.dgv_SMThermalUnitsMinCapacity.AllowUserToAddRows = False
        Me.dgv_SMThermalUnitsMinCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMThermalUnitsMinCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33})
        Me.dgv_SMThermalUnitsMinCapacity.Location = New System.Drawing.Point(542, 248)
        Me.dgv_SMThermalUnitsMinCapacity.Name = "dgv_SMThermalUnitsMinCapacity"
        Me.dgv_SMThermalUnitsMinCapacity.Size = New System.Drawing.Size(244, 174)
        Me.dgv_SMThermalUnitsMinCapacity.TabIndex = 58
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "Capacity"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(539, 223)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(219, 13)
        Me.Label67.TabIndex = 59
        Me.Label67.Text = "All Thermal Power Units Min Capacity"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(539, 16)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(177, 13)
        Me.Label64.TabIndex = 57
        Me.Label64.Text = "Thermal Units shutdown costs"
        '
        'dgv_ThermalUnitsShutdownCosts
        '
        Me.dgv_ThermalUnitsShutdownCosts.AllowUserToAddRows = False
        Me.dgv_ThermalUnitsShutdownCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_ThermalUnitsShutdownCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27})
        Me.dgv_ThermalUnitsShutdownCosts.Location = New System.Drawing.Point(542, 41)
        Me.dgv_ThermalUnitsShutdownCosts.Name = "dgv_ThermalUnitsShutdownCosts"
        Me.dgv_ThermalUnitsShutdownCosts.Size = New System.Drawing.Size(244, 174)
        Me.dgv_ThermalUnitsShutdownCosts.TabIndex = 56
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Hours"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'dgv_SMAllThermalUnitsCapacity
        '
        Me.dgv_SMAllThermalUnitsCapacity.AllowUserToAddRows = False
        Me.dgv_SMAllThermalUnitsCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMAllThermalUnitsCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column9})
        Me.dgv_SMAllThermalUnitsCapacity.Location = New System.Drawing.Point(12, 41)
        Me.dgv_SMAllThermalUnitsCapacity.Name = "dgv_SMAllThermalUnitsCapacity"
        Me.dgv_SMAllThermalUnitsCapacity.Size = New System.Drawing.Size(244, 174)
        Me.dgv_SMAllThermalUnitsCapacity.TabIndex = 48
        '
        'Column8
        '
        Me.Column8.HeaderText = "Units"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "Capacity"
        Me.Column9.Name = "Column9"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(270, 223)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(117, 13)
        Me.Label56.TabIndex = 55
        Me.Label56.Text = "Minimum Uptime (h)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(9, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(142, 13)
        Me.Label29.TabIndex = 49
        Me.Label29.Text = "All Thermal Power Units"
        '
        'dgv_SMUptime
        '
        Me.dgv_SMUptime.AllowUserToAddRows = False
        Me.dgv_SMUptime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMUptime.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.dgv_SMUptime.Location = New System.Drawing.Point(273, 248)
        Me.dgv_SMUptime.Name = "dgv_SMUptime"
        Me.dgv_SMUptime.Size = New System.Drawing.Size(244, 174)
        Me.dgv_SMUptime.TabIndex = 54
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Hours"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(237, 16)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(280, 13)
        Me.Label47.TabIndex = 51
        Me.Label47.Text = "Minimum downtime after shutdown (Cold startup)"
        '
        'dgv_SMDowntime
        '
        Me.dgv_SMDowntime.AllowUserToAddRows = False
        Me.dgv_SMDowntime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMDowntime.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.dgv_SMDowntime.Location = New System.Drawing.Point(12, 248)
        Me.dgv_SMDowntime.Name = "dgv_SMDowntime"
        Me.dgv_SMDowntime.Size = New System.Drawing.Size(244, 174)
        Me.dgv_SMDowntime.TabIndex = 52
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Hours"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'dgv_SMShutdownDowntime
        '
        Me.dgv_SMShutdownDowntime.AllowUserToAddRows = False
        Me.dgv_SMShutdownDowntime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMShutdownDowntime.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.dgv_SMShutdownDowntime.Location = New System.Drawing.Point(273, 41)
        Me.dgv_SMShutdownDowntime.Name = "dgv_SMShutdownDowntime"
        Me.dgv_SMShutdownDowntime.Size = New System.Drawing.Size(244, 174)
        Me.dgv_SMShutdownDowntime.TabIndex = 50
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Hours"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(9, 223)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(131, 13)
        Me.Label55.TabIndex = 53
        Me.Label55.Text = "Minimum downtime (h)"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.LightGray
        Me.Panel19.Controls.Add(Me.btn_SaveEmissionsVariation)
        Me.Panel19.Controls.Add(Me.Label91)
        Me.Panel19.Controls.Add(Me.txt_SMEmissionsChoice)
        Me.Panel19.Controls.Add(Me.GroupBox3)
        Me.Panel19.Location = New System.Drawing.Point(591, 22)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(216, 147)
        Me.Panel19.TabIndex = 70
        '
        'btn_SaveEmissionsVariation
        '
        Me.btn_SaveEmissionsVariation.Location = New System.Drawing.Point(129, 119)
        Me.btn_SaveEmissionsVariation.Name = "btn_SaveEmissionsVariation"
        Me.btn_SaveEmissionsVariation.Size = New System.Drawing.Size(75, 23)
        Me.btn_SaveEmissionsVariation.TabIndex = 52
        Me.btn_SaveEmissionsVariation.Text = "Save"
        Me.btn_SaveEmissionsVariation.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(12, 94)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(92, 13)
        Me.Label91.TabIndex = 51
        Me.Label91.Text = "Emissions (ton)"
        '
        'txt_SMEmissionsChoice
        '
        Me.txt_SMEmissionsChoice.Location = New System.Drawing.Point(15, 115)
        Me.txt_SMEmissionsChoice.Name = "txt_SMEmissionsChoice"
        Me.txt_SMEmissionsChoice.Size = New System.Drawing.Size(89, 20)
        Me.txt_SMEmissionsChoice.TabIndex = 50
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rdb_SMEmissionsVariations)
        Me.GroupBox3.Controls.Add(Me.rdb_SMEmissionsVCancel)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(197, 77)
        Me.GroupBox3.TabIndex = 49
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Emissions Variation"
        '
        'rdb_SMEmissionsVariations
        '
        Me.rdb_SMEmissionsVariations.AutoSize = True
        Me.rdb_SMEmissionsVariations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_SMEmissionsVariations.Location = New System.Drawing.Point(8, 27)
        Me.rdb_SMEmissionsVariations.Name = "rdb_SMEmissionsVariations"
        Me.rdb_SMEmissionsVariations.Size = New System.Drawing.Size(115, 17)
        Me.rdb_SMEmissionsVariations.TabIndex = 44
        Me.rdb_SMEmissionsVariations.Text = "Emissions Variation"
        Me.rdb_SMEmissionsVariations.UseVisualStyleBackColor = True
        '
        'rdb_SMEmissionsVCancel
        '
        Me.rdb_SMEmissionsVCancel.AutoSize = True
        Me.rdb_SMEmissionsVCancel.Checked = True
        Me.rdb_SMEmissionsVCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_SMEmissionsVCancel.Location = New System.Drawing.Point(8, 52)
        Me.rdb_SMEmissionsVCancel.Name = "rdb_SMEmissionsVCancel"
        Me.rdb_SMEmissionsVCancel.Size = New System.Drawing.Size(58, 17)
        Me.rdb_SMEmissionsVCancel.TabIndex = 47
        Me.rdb_SMEmissionsVCancel.TabStop = True
        Me.rdb_SMEmissionsVCancel.Text = "Cancel"
        Me.rdb_SMEmissionsVCancel.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.LightGray
        Me.Panel16.Controls.Add(Me.btn_ClearRunOfRiverAvailability)
        Me.Panel16.Controls.Add(Me.btn_SaveRunOfRiverAvailability)
        Me.Panel16.Controls.Add(Me.dgv_SMHydroAvailability)
        Me.Panel16.Location = New System.Drawing.Point(311, 454)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(259, 185)
        Me.Panel16.TabIndex = 69
        '
        'btn_ClearRunOfRiverAvailability
        '
        Me.btn_ClearRunOfRiverAvailability.Location = New System.Drawing.Point(159, 159)
        Me.btn_ClearRunOfRiverAvailability.Name = "btn_ClearRunOfRiverAvailability"
        Me.btn_ClearRunOfRiverAvailability.Size = New System.Drawing.Size(75, 23)
        Me.btn_ClearRunOfRiverAvailability.TabIndex = 71
        Me.btn_ClearRunOfRiverAvailability.Text = "Clear"
        Me.btn_ClearRunOfRiverAvailability.UseVisualStyleBackColor = True
        '
        'btn_SaveRunOfRiverAvailability
        '
        Me.btn_SaveRunOfRiverAvailability.Location = New System.Drawing.Point(78, 159)
        Me.btn_SaveRunOfRiverAvailability.Name = "btn_SaveRunOfRiverAvailability"
        Me.btn_SaveRunOfRiverAvailability.Size = New System.Drawing.Size(75, 23)
        Me.btn_SaveRunOfRiverAvailability.TabIndex = 72
        Me.btn_SaveRunOfRiverAvailability.Text = "Save"
        Me.btn_SaveRunOfRiverAvailability.UseVisualStyleBackColor = True
        '
        'dgv_SMHydroAvailability
        '
        Me.dgv_SMHydroAvailability.AllowUserToAddRows = False
        Me.dgv_SMHydroAvailability.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMHydroAvailability.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column16, Me.Column17})
        Me.dgv_SMHydroAvailability.Location = New System.Drawing.Point(6, 3)
        Me.dgv_SMHydroAvailability.Name = "dgv_SMHydroAvailability"
        Me.dgv_SMHydroAvailability.RowHeadersVisible = False
        Me.dgv_SMHydroAvailability.Size = New System.Drawing.Size(250, 150)
        Me.dgv_SMHydroAvailability.TabIndex = 0
        '
        'Column16
        '
        Me.Column16.HeaderText = "Hours "
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 123
        '
        'Column17
        '
        Me.Column17.HeaderText = "Availability (%)"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 123
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.LightGray
        Me.Panel14.Controls.Add(Me.btn_ClearWindAvailability)
        Me.Panel14.Controls.Add(Me.btn_SaveWindAvailability)
        Me.Panel14.Controls.Add(Me.dgv_SMWindAvailability)
        Me.Panel14.Location = New System.Drawing.Point(28, 454)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(259, 185)
        Me.Panel14.TabIndex = 68
        '
        'btn_ClearWindAvailability
        '
        Me.btn_ClearWindAvailability.Location = New System.Drawing.Point(158, 159)
        Me.btn_ClearWindAvailability.Name = "btn_ClearWindAvailability"
        Me.btn_ClearWindAvailability.Size = New System.Drawing.Size(75, 23)
        Me.btn_ClearWindAvailability.TabIndex = 70
        Me.btn_ClearWindAvailability.Text = "Clear"
        Me.btn_ClearWindAvailability.UseVisualStyleBackColor = True
        '
        'btn_SaveWindAvailability
        '
        Me.btn_SaveWindAvailability.Location = New System.Drawing.Point(77, 159)
        Me.btn_SaveWindAvailability.Name = "btn_SaveWindAvailability"
        Me.btn_SaveWindAvailability.Size = New System.Drawing.Size(75, 23)
        Me.btn_SaveWindAvailability.TabIndex = 70
        Me.btn_SaveWindAvailability.Text = "Save"
        Me.btn_SaveWindAvailability.UseVisualStyleBackColor = True
        '
        'dgv_SMWindAvailability
        '
        Me.dgv_SMWindAvailability.AllowUserToAddRows = False
        Me.dgv_SMWindAvailability.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMWindAvailability.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.dgv_SMWindAvailability.Location = New System.Drawing.Point(6, 3)
        Me.dgv_SMWindAvailability.Name = "dgv_SMWindAvailability"
        Me.dgv_SMWindAvailability.RowHeadersVisible = False
        Me.dgv_SMWindAvailability.Size = New System.Drawing.Size(250, 150)
        Me.dgv_SMWindAvailability.TabIndex = 2
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Hours "
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 123
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Availability (%)"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 123
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Location = New System.Drawing.Point(28, 194)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel12)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel9)
        Me.SplitContainer1.Size = New System.Drawing.Size(779, 234)
        Me.SplitContainer1.SplitterDistance = 259
        Me.SplitContainer1.TabIndex = 67
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.LightGray
        Me.Panel12.Controls.Add(Me.btn_ClearInflows)
        Me.Panel12.Controls.Add(Me.Label35)
        Me.Panel12.Controls.Add(Me.dgv_SMInflows)
        Me.Panel12.Controls.Add(Me.btn_SaveInflows)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(259, 234)
        Me.Panel12.TabIndex = 59
        '
        'btn_ClearInflows
        '
        Me.btn_ClearInflows.Location = New System.Drawing.Point(158, 208)
        Me.btn_ClearInflows.Name = "btn_ClearInflows"
        Me.btn_ClearInflows.Size = New System.Drawing.Size(75, 23)
        Me.btn_ClearInflows.TabIndex = 66
        Me.btn_ClearInflows.Text = "Clear"
        Me.btn_ClearInflows.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(3, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(117, 13)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "Hydro inflows (MW)"
        '
        'dgv_SMInflows
        '
        Me.dgv_SMInflows.AllowUserToAddRows = False
        Me.dgv_SMInflows.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMInflows.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.dgv_SMInflows.Location = New System.Drawing.Point(4, 22)
        Me.dgv_SMInflows.Name = "dgv_SMInflows"
        Me.dgv_SMInflows.RowHeadersVisible = False
        Me.dgv_SMInflows.Size = New System.Drawing.Size(252, 180)
        Me.dgv_SMInflows.TabIndex = 4
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Hours "
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 123
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Inflows (MWh)"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 123
        '
        'btn_SaveInflows
        '
        Me.btn_SaveInflows.Location = New System.Drawing.Point(77, 208)
        Me.btn_SaveInflows.Name = "btn_SaveInflows"
        Me.btn_SaveInflows.Size = New System.Drawing.Size(75, 23)
        Me.btn_SaveInflows.TabIndex = 65
        Me.btn_SaveInflows.Text = "Save"
        Me.btn_SaveInflows.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.LightGray
        Me.Panel9.Controls.Add(Me.Button2)
        Me.Panel9.Controls.Add(Me.btn_SMReservoirsLevels)
        Me.Panel9.Controls.Add(Me.Label50)
        Me.Panel9.Controls.Add(Me.txt_Pumpingcosts)
        Me.Panel9.Controls.Add(Me.Label42)
        Me.Panel9.Controls.Add(Me.txt_PumpingInicialReservoirLevel)
        Me.Panel9.Controls.Add(Me.txt_DamsMaxReservoirLevel)
        Me.Panel9.Controls.Add(Me.Label51)
        Me.Panel9.Controls.Add(Me.Label54)
        Me.Panel9.Controls.Add(Me.txt_DamsInicialReservoirLevel)
        Me.Panel9.Controls.Add(Me.Label52)
        Me.Panel9.Controls.Add(Me.txt_PumpingMinimumReservoirLevel)
        Me.Panel9.Controls.Add(Me.txt_PumpingMaxReservoirLevel)
        Me.Panel9.Controls.Add(Me.Label53)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(516, 234)
        Me.Panel9.TabIndex = 65
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(381, 192)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 68
        Me.Button2.Text = "Clear"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btn_SMReservoirsLevels
        '
        Me.btn_SMReservoirsLevels.Location = New System.Drawing.Point(300, 192)
        Me.btn_SMReservoirsLevels.Name = "btn_SMReservoirsLevels"
        Me.btn_SMReservoirsLevels.Size = New System.Drawing.Size(75, 23)
        Me.btn_SMReservoirsLevels.TabIndex = 67
        Me.btn_SMReservoirsLevels.Text = "Save"
        Me.btn_SMReservoirsLevels.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(7, 14)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(190, 13)
        Me.Label50.TabIndex = 56
        Me.Label50.Text = "Dams Max reservoir level (MWh)"
        '
        'txt_Pumpingcosts
        '
        Me.txt_Pumpingcosts.Location = New System.Drawing.Point(235, 137)
        Me.txt_Pumpingcosts.Name = "txt_Pumpingcosts"
        Me.txt_Pumpingcosts.Size = New System.Drawing.Size(84, 20)
        Me.txt_Pumpingcosts.TabIndex = 53
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(232, 121)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(143, 13)
        Me.Label42.TabIndex = 54
        Me.Label42.Text = "Pumping costs (€/MWh)"
        '
        'txt_PumpingInicialReservoirLevel
        '
        Me.txt_PumpingInicialReservoirLevel.Location = New System.Drawing.Point(235, 83)
        Me.txt_PumpingInicialReservoirLevel.Name = "txt_PumpingInicialReservoirLevel"
        Me.txt_PumpingInicialReservoirLevel.Size = New System.Drawing.Size(84, 20)
        Me.txt_PumpingInicialReservoirLevel.TabIndex = 63
        '
        'txt_DamsMaxReservoirLevel
        '
        Me.txt_DamsMaxReservoirLevel.Location = New System.Drawing.Point(10, 30)
        Me.txt_DamsMaxReservoirLevel.Name = "txt_DamsMaxReservoirLevel"
        Me.txt_DamsMaxReservoirLevel.Size = New System.Drawing.Size(84, 20)
        Me.txt_DamsMaxReservoirLevel.TabIndex = 55
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(7, 67)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(200, 13)
        Me.Label51.TabIndex = 58
        Me.Label51.Text = "Dams inicial reservoir level (MWh)"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(232, 67)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(217, 13)
        Me.Label54.TabIndex = 64
        Me.Label54.Text = "Pumping inicial reservoir level (MWh)"
        '
        'txt_DamsInicialReservoirLevel
        '
        Me.txt_DamsInicialReservoirLevel.Location = New System.Drawing.Point(10, 83)
        Me.txt_DamsInicialReservoirLevel.Name = "txt_DamsInicialReservoirLevel"
        Me.txt_DamsInicialReservoirLevel.Size = New System.Drawing.Size(84, 20)
        Me.txt_DamsInicialReservoirLevel.TabIndex = 57
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(7, 121)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(207, 13)
        Me.Label52.TabIndex = 60
        Me.Label52.Text = "Pumping Max reservoir level (MWh)"
        '
        'txt_PumpingMinimumReservoirLevel
        '
        Me.txt_PumpingMinimumReservoirLevel.Location = New System.Drawing.Point(235, 30)
        Me.txt_PumpingMinimumReservoirLevel.Name = "txt_PumpingMinimumReservoirLevel"
        Me.txt_PumpingMinimumReservoirLevel.Size = New System.Drawing.Size(84, 20)
        Me.txt_PumpingMinimumReservoirLevel.TabIndex = 61
        '
        'txt_PumpingMaxReservoirLevel
        '
        Me.txt_PumpingMaxReservoirLevel.Location = New System.Drawing.Point(10, 137)
        Me.txt_PumpingMaxReservoirLevel.Name = "txt_PumpingMaxReservoirLevel"
        Me.txt_PumpingMaxReservoirLevel.Size = New System.Drawing.Size(84, 20)
        Me.txt_PumpingMaxReservoirLevel.TabIndex = 59
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(232, 14)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(231, 13)
        Me.Label53.TabIndex = 62
        Me.Label53.Text = "Pumping minimum reservoir level (MWh)"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(25, 178)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(196, 13)
        Me.Label49.TabIndex = 60
        Me.Label49.Text = "Large Hydropower plants settings"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(25, 18)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(164, 13)
        Me.Label48.TabIndex = 58
        Me.Label48.Text = "Variable O&M costs (€/MWh)"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.LightGray
        Me.Panel11.Controls.Add(Me.btn_ClearVariableCosts)
        Me.Panel11.Controls.Add(Me.btn_SaveVariableCosts)
        Me.Panel11.Controls.Add(Me.txt_WindVariableOMcosts)
        Me.Panel11.Controls.Add(Me.Label38)
        Me.Panel11.Controls.Add(Me.txt_DamsVariableOMcosts)
        Me.Panel11.Controls.Add(Me.Label39)
        Me.Panel11.Controls.Add(Me.txt_RunofriverVariableOMcosts)
        Me.Panel11.Controls.Add(Me.Label40)
        Me.Panel11.Controls.Add(Me.Label41)
        Me.Panel11.Controls.Add(Me.txt_PumpingVariableOMcosts)
        Me.Panel11.Location = New System.Drawing.Point(28, 34)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(256, 135)
        Me.Panel11.TabIndex = 57
        '
        'btn_ClearVariableCosts
        '
        Me.btn_ClearVariableCosts.Location = New System.Drawing.Point(158, 107)
        Me.btn_ClearVariableCosts.Name = "btn_ClearVariableCosts"
        Me.btn_ClearVariableCosts.Size = New System.Drawing.Size(75, 23)
        Me.btn_ClearVariableCosts.TabIndex = 57
        Me.btn_ClearVariableCosts.Text = "Clear"
        Me.btn_ClearVariableCosts.UseVisualStyleBackColor = True
        '
        'btn_SaveVariableCosts
        '
        Me.btn_SaveVariableCosts.Location = New System.Drawing.Point(77, 107)
        Me.btn_SaveVariableCosts.Name = "btn_SaveVariableCosts"
        Me.btn_SaveVariableCosts.Size = New System.Drawing.Size(75, 23)
        Me.btn_SaveVariableCosts.TabIndex = 56
        Me.btn_SaveVariableCosts.Text = "Save"
        Me.btn_SaveVariableCosts.UseVisualStyleBackColor = True
        '
        'txt_WindVariableOMcosts
        '
        Me.txt_WindVariableOMcosts.Location = New System.Drawing.Point(18, 23)
        Me.txt_WindVariableOMcosts.Name = "txt_WindVariableOMcosts"
        Me.txt_WindVariableOMcosts.Size = New System.Drawing.Size(84, 20)
        Me.txt_WindVariableOMcosts.TabIndex = 45
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(15, 7)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 13)
        Me.Label38.TabIndex = 46
        Me.Label38.Text = "Wind "
        '
        'txt_DamsVariableOMcosts
        '
        Me.txt_DamsVariableOMcosts.Location = New System.Drawing.Point(133, 23)
        Me.txt_DamsVariableOMcosts.Name = "txt_DamsVariableOMcosts"
        Me.txt_DamsVariableOMcosts.Size = New System.Drawing.Size(84, 20)
        Me.txt_DamsVariableOMcosts.TabIndex = 47
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(130, 7)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(42, 13)
        Me.Label39.TabIndex = 48
        Me.Label39.Text = "Dams "
        '
        'txt_RunofriverVariableOMcosts
        '
        Me.txt_RunofriverVariableOMcosts.Location = New System.Drawing.Point(133, 77)
        Me.txt_RunofriverVariableOMcosts.Name = "txt_RunofriverVariableOMcosts"
        Me.txt_RunofriverVariableOMcosts.Size = New System.Drawing.Size(84, 20)
        Me.txt_RunofriverVariableOMcosts.TabIndex = 49
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(130, 61)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(78, 13)
        Me.Label40.TabIndex = 50
        Me.Label40.Text = "Run-of-river "
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(15, 61)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(55, 13)
        Me.Label41.TabIndex = 52
        Me.Label41.Text = "Pumping"
        '
        'txt_PumpingVariableOMcosts
        '
        Me.txt_PumpingVariableOMcosts.Location = New System.Drawing.Point(18, 77)
        Me.txt_PumpingVariableOMcosts.Name = "txt_PumpingVariableOMcosts"
        Me.txt_PumpingVariableOMcosts.Size = New System.Drawing.Size(84, 20)
        Me.txt_PumpingVariableOMcosts.TabIndex = 51
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(308, 18)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(237, 13)
        Me.Label46.TabIndex = 56
        Me.Label46.Text = "Renewable Technologies Capacity (MW)"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.LightGray
        Me.Panel10.Controls.Add(Me.btn_ClearRenewableCapacity)
        Me.Panel10.Controls.Add(Me.btn_SaveRenewableCapacity)
        Me.Panel10.Controls.Add(Me.Label45)
        Me.Panel10.Controls.Add(Me.txt_PumpingCapacity)
        Me.Panel10.Controls.Add(Me.Label44)
        Me.Panel10.Controls.Add(Me.txt_DamsCapacity)
        Me.Panel10.Controls.Add(Me.Label43)
        Me.Panel10.Controls.Add(Me.txt_RunofriverCapacity)
        Me.Panel10.Controls.Add(Me.Label37)
        Me.Panel10.Controls.Add(Me.txt_WindCapacity)
        Me.Panel10.Location = New System.Drawing.Point(311, 34)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(252, 135)
        Me.Panel10.TabIndex = 55
        '
        'btn_ClearRenewableCapacity
        '
        Me.btn_ClearRenewableCapacity.Location = New System.Drawing.Point(159, 107)
        Me.btn_ClearRenewableCapacity.Name = "btn_ClearRenewableCapacity"
        Me.btn_ClearRenewableCapacity.Size = New System.Drawing.Size(75, 23)
        Me.btn_ClearRenewableCapacity.TabIndex = 58
        Me.btn_ClearRenewableCapacity.Text = "Clear"
        Me.btn_ClearRenewableCapacity.UseVisualStyleBackColor = True
        '
        'btn_SaveRenewableCapacity
        '
        Me.btn_SaveRenewableCapacity.Location = New System.Drawing.Point(78, 107)
        Me.btn_SaveRenewableCapacity.Name = "btn_SaveRenewableCapacity"
        Me.btn_SaveRenewableCapacity.Size = New System.Drawing.Size(75, 23)
        Me.btn_SaveRenewableCapacity.TabIndex = 55
        Me.btn_SaveRenewableCapacity.Text = "Save"
        Me.btn_SaveRenewableCapacity.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(132, 65)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(55, 13)
        Me.Label45.TabIndex = 54
        Me.Label45.Text = "Pumping"
        '
        'txt_PumpingCapacity
        '
        Me.txt_PumpingCapacity.Location = New System.Drawing.Point(135, 81)
        Me.txt_PumpingCapacity.Name = "txt_PumpingCapacity"
        Me.txt_PumpingCapacity.Size = New System.Drawing.Size(84, 20)
        Me.txt_PumpingCapacity.TabIndex = 53
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(132, 12)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(38, 13)
        Me.Label44.TabIndex = 52
        Me.Label44.Text = "Dams"
        '
        'txt_DamsCapacity
        '
        Me.txt_DamsCapacity.Location = New System.Drawing.Point(135, 28)
        Me.txt_DamsCapacity.Name = "txt_DamsCapacity"
        Me.txt_DamsCapacity.Size = New System.Drawing.Size(84, 20)
        Me.txt_DamsCapacity.TabIndex = 51
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(15, 65)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(80, 13)
        Me.Label43.TabIndex = 50
        Me.Label43.Text = "Run-of.rivers"
        '
        'txt_RunofriverCapacity
        '
        Me.txt_RunofriverCapacity.Location = New System.Drawing.Point(18, 81)
        Me.txt_RunofriverCapacity.Name = "txt_RunofriverCapacity"
        Me.txt_RunofriverCapacity.Size = New System.Drawing.Size(84, 20)
        Me.txt_RunofriverCapacity.TabIndex = 49
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(15, 12)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(36, 13)
        Me.Label37.TabIndex = 48
        Me.Label37.Text = "Wind"
        '
        'txt_WindCapacity
        '
        Me.txt_WindCapacity.Location = New System.Drawing.Point(18, 28)
        Me.txt_WindCapacity.Name = "txt_WindCapacity"
        Me.txt_WindCapacity.Size = New System.Drawing.Size(84, 20)
        Me.txt_WindCapacity.TabIndex = 47
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(25, 438)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(122, 13)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Wind Availability (%)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(308, 438)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(233, 13)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Hydro Run-of-River units Availability (%)"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.btn_SMGamsRun)
        Me.TabPage3.Controls.Add(Me.PictureBox2)
        Me.TabPage3.Controls.Add(Me.Panel18)
        Me.TabPage3.Controls.Add(Me.Panel17)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(857, 677)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Electricity Demand & SRP"
        '
        'btn_SMGamsRun
        '
        Me.btn_SMGamsRun.Location = New System.Drawing.Point(753, 636)
        Me.btn_SMGamsRun.Name = "btn_SMGamsRun"
        Me.btn_SMGamsRun.Size = New System.Drawing.Size(83, 23)
        Me.btn_SMGamsRun.TabIndex = 45
        Me.btn_SMGamsRun.Text = "Run Gams"
        Me.btn_SMGamsRun.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(105, 38)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(617, 207)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.btn_ClearSRP)
        Me.Panel18.Controls.Add(Me.btn_SaveSRP)
        Me.Panel18.Controls.Add(Me.dgv_SMSRP)
        Me.Panel18.Controls.Add(Me.Label32)
        Me.Panel18.Location = New System.Drawing.Point(427, 270)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(267, 376)
        Me.Panel18.TabIndex = 9
        '
        'btn_ClearSRP
        '
        Me.btn_ClearSRP.Location = New System.Drawing.Point(180, 336)
        Me.btn_ClearSRP.Name = "btn_ClearSRP"
        Me.btn_ClearSRP.Size = New System.Drawing.Size(75, 23)
        Me.btn_ClearSRP.TabIndex = 14
        Me.btn_ClearSRP.Text = "Clear"
        Me.btn_ClearSRP.UseVisualStyleBackColor = True
        '
        'btn_SaveSRP
        '
        Me.btn_SaveSRP.Location = New System.Drawing.Point(99, 336)
        Me.btn_SaveSRP.Name = "btn_SaveSRP"
        Me.btn_SaveSRP.Size = New System.Drawing.Size(75, 23)
        Me.btn_SaveSRP.TabIndex = 13
        Me.btn_SaveSRP.Text = "Save"
        Me.btn_SaveSRP.UseVisualStyleBackColor = True
        '
        'dgv_SMSRP
        '
        Me.dgv_SMSRP.AllowUserToAddRows = False
        Me.dgv_SMSRP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMSRP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.dgv_SMSRP.Location = New System.Drawing.Point(11, 43)
        Me.dgv_SMSRP.Name = "dgv_SMSRP"
        Me.dgv_SMSRP.RowHeadersVisible = False
        Me.dgv_SMSRP.Size = New System.Drawing.Size(244, 287)
        Me.dgv_SMSRP.TabIndex = 5
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Hours"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 120
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "SRP (MWh)"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 120
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(11, 10)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(193, 13)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "Special Regime production (MW)"
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.btn_ClearDemand)
        Me.Panel17.Controls.Add(Me.btn_SaveDemand)
        Me.Panel17.Controls.Add(Me.dgv_SMDemand)
        Me.Panel17.Controls.Add(Me.Label7)
        Me.Panel17.Location = New System.Drawing.Point(135, 270)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(267, 376)
        Me.Panel17.TabIndex = 8
        '
        'btn_ClearDemand
        '
        Me.btn_ClearDemand.Location = New System.Drawing.Point(180, 336)
        Me.btn_ClearDemand.Name = "btn_ClearDemand"
        Me.btn_ClearDemand.Size = New System.Drawing.Size(75, 23)
        Me.btn_ClearDemand.TabIndex = 12
        Me.btn_ClearDemand.Text = "Clear"
        Me.btn_ClearDemand.UseVisualStyleBackColor = True
        '
        'btn_SaveDemand
        '
        Me.btn_SaveDemand.Location = New System.Drawing.Point(99, 336)
        Me.btn_SaveDemand.Name = "btn_SaveDemand"
        Me.btn_SaveDemand.Size = New System.Drawing.Size(75, 23)
        Me.btn_SaveDemand.TabIndex = 11
        Me.btn_SaveDemand.Text = "Save"
        Me.btn_SaveDemand.UseVisualStyleBackColor = True
        '
        'dgv_SMDemand
        '
        Me.dgv_SMDemand.AllowUserToAddRows = False
        Me.dgv_SMDemand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMDemand.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column14, Me.Column15})
        Me.dgv_SMDemand.Location = New System.Drawing.Point(11, 43)
        Me.dgv_SMDemand.Name = "dgv_SMDemand"
        Me.dgv_SMDemand.RowHeadersVisible = False
        Me.dgv_SMDemand.Size = New System.Drawing.Size(244, 287)
        Me.dgv_SMDemand.TabIndex = 4
        '
        'Column14
        '
        Me.Column14.HeaderText = "Hours "
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 120
        '
        'Column15
        '
        Me.Column15.HeaderText = "Demand (MWh)"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 120
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(147, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Electricity Demand (MW)"
        '
        'Form_ShortM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(865, 703)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form_ShortM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Short Term Planning Model"
        CType(Me.dgv_TotalThermalUnits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.dgv_GasUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CoalUnits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Tab_ThermalPowerUnits.ResumeLayout(False)
        Me.txt_ThermalOMcosts.ResumeLayout(False)
        Me.txt_ThermalOMcosts.PerformLayout()
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        CType(Me.dgv_SMGasUnitsCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_SMCoalUnitsCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.dgv_SMGasUnitsMinCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_SMCoalUnitsMinCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.tab_ThermalFuelAndVariableCosts.ResumeLayout(False)
        Me.tab_Fuel.ResumeLayout(False)
        CType(Me.dgv_SMFuelCosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_VariableOM.ResumeLayout(False)
        CType(Me.dgv_SMThermalVariableCosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        CType(Me.dgv_SMCO2Emissions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel_SMThermalUnitsStartups.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TB_Coal.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        CType(Me.dgv_SMCoalHotStartup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        CType(Me.dgv_SMCoalColdStartup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.dgv_SMCoalShutdown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TB_Gas.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        CType(Me.dgv_SMGasHotStartup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        CType(Me.dgv_SMGasColdStartup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        CType(Me.dgv_SMGasShutdown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel_ThermalCoefficients.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericColdStartupGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericColdStartupCoal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericMinUpTimeCoal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericMinUpTimeGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericMinDownTimeCoal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericMinDownTimeGas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.dgv_SMThermalUnitsColdStartup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_SMThermalUnitsHotStartup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_SMThermalUnitsMinCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_ThermalUnitsShutdownCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_SMAllThermalUnitsCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_SMUptime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_SMDowntime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_SMShutdownDowntime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        CType(Me.dgv_SMHydroAvailability, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        CType(Me.dgv_SMWindAvailability, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.dgv_SMInflows, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.dgv_SMSRP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.dgv_SMDemand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
