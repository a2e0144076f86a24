Partial Class Form_LongM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_LongM))
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.btn_LMGamsRun = New System.Windows.Forms.Button()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.btn_LMAnnualDemandSave = New System.Windows.Forms.Button()
        Me.dgv_LMAnnualDemand = New System.Windows.Forms.DataGridView()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.btn_LMDemandImport = New System.Windows.Forms.Button()
        Me.btn_LMMonthlyDemandClear = New System.Windows.Forms.Button()
        Me.btn_LMMonthlyDemandSave = New System.Windows.Forms.Button()
        Me.dgv_LMDemand = New System.Windows.Forms.DataGridView()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.btn_LMSRPImport = New System.Windows.Forms.Button()
        Me.btn_LMMonthlySRPClear = New System.Windows.Forms.Button()
        Me.btn_LMMonthlySRPSave = New System.Windows.Forms.Button()
        Me.dgv_LMSRP = New System.Windows.Forms.DataGridView()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.dgv_LMPumpUnits = New System.Windows.Forms.DataGridView()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_LMCorrYears = New System.Windows.Forms.DataGridView()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lbl_LMPumpUnits = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.dgv_LMPumpingCosts = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt_LMSubt = New System.Windows.Forms.TextBox()
        Me.dgv_LMAllNewHydroUnits = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_LMNewUnits = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dgv_LMNewUnits = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dgv_LMNewHydroUnitsReservoir = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_LMExistentHydroUnitsReservoir = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_LMAllExistentHydroUnits = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dgv_LMExistentUnits = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_LMExpumpingUnits = New System.Windows.Forms.Label()
        Me.lbl_LMExistentUnits = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dgv_LMExpumpingUnits = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_LMAllHydroUnitsReservoir = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btn_LMModularCapacityClear = New System.Windows.Forms.Button()
        Me.btn_LMModularCapacitySave = New System.Windows.Forms.Button()
        Me.dgv_LMModularCapacity = New System.Windows.Forms.DataGridView()
        Me.Column51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.btn_LMRenewablePotentialSave = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rb_LMWindVariationCancel = New System.Windows.Forms.RadioButton()
        Me.rb_LMOnshoreOffshore = New System.Windows.Forms.RadioButton()
        Me.rb_LMOffshore = New System.Windows.Forms.RadioButton()
        Me.rb_LMOnshore = New System.Windows.Forms.RadioButton()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btn_LMInflowsImport = New System.Windows.Forms.Button()
        Me.btn_LMInflowsClear = New System.Windows.Forms.Button()
        Me.btn_LMInflowsSave = New System.Windows.Forms.Button()
        Me.dgv_LMInflows = New System.Windows.Forms.DataGridView()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.btn_LMReservoirLevelSave = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.btn_LMOtherConsiderationsSave = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.btn_LMMonthlyAvailabilityImport = New System.Windows.Forms.Button()
        Me.dgv_LMMonthAvailability = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btn_LMMonthAvailabilitySave = New System.Windows.Forms.Button()
        Me.btn_LMMonthAvailabilityClear = New System.Windows.Forms.Button()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.dgv_LMlifetimeYears = New System.Windows.Forms.DataGridView()
        Me.Column58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_LMSRPInstalledPowerSave = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btn_LMSRPInstalledPowerClear = New System.Windows.Forms.Button()
        Me.dgv_LMSRPInstalledPower = New System.Windows.Forms.DataGridView()
        Me.btn_LMlifetimeYearsSave = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btn_LMlifetimeYearsClear = New System.Windows.Forms.Button()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.btn_LMPeackLoadMHoursSave = New System.Windows.Forms.Button()
        Me.btn_LMPeackLoadMHoursClear = New System.Windows.Forms.Button()
        Me.dgv_LMMonthHours = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_LMPeakLoad = New System.Windows.Forms.DataGridView()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btn_LMReferenceMargin = New System.Windows.Forms.Button()
        Me.txt_LMReferenceMargin = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn_LMGeneralSave = New System.Windows.Forms.Button()
        Me.rdb_LMEmissionsVCancel = New System.Windows.Forms.RadioButton()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txt_LMEmissionsChoice = New System.Windows.Forms.TextBox()
        Me.rdb_LMEmissionsVariations = New System.Windows.Forms.RadioButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txt_LMEmissionsCost = New System.Windows.Forms.TextBox()
        Me.txt_LMDiscountRate = New System.Windows.Forms.TextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.btn_LMInstalledCapacityImport = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btn_LMAllInstalledCapacityClear = New System.Windows.Forms.Button()
        Me.btn_LMAllInstalledCapacitySave = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.dgv_LMAllInstalledCapacity = New System.Windows.Forms.DataGridView()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.btn_LMFuelCostsImport = New System.Windows.Forms.Button()
        Me.btn_LMAllUnitsVariableCostsClear = New System.Windows.Forms.Button()
        Me.btn_LMAllUnitsVariableCostsSave = New System.Windows.Forms.Button()
        Me.btn_LMAllUnitsCo2CostsClear = New System.Windows.Forms.Button()
        Me.btn_LMAllUnitsCo2CostsSave = New System.Windows.Forms.Button()
        Me.btn_LMAllUnitsFuelCostsClear = New System.Windows.Forms.Button()
        Me.btn_LMAllUnitsFuelCostsSave = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dgv_LMCO2Costs = New System.Windows.Forms.DataGridView()
        Me.Column59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_LMVOeMCosts = New System.Windows.Forms.DataGridView()
        Me.Column57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.dgv_LMFuelCosts = New System.Windows.Forms.DataGridView()
        Me.Column60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.btn_LMNewUnitsInvestmentCostsClear = New System.Windows.Forms.Button()
        Me.btn_LMNewUnitsInvestmentCostsSave = New System.Windows.Forms.Button()
        Me.btn_LMNewUnitsFixedCostsClear = New System.Windows.Forms.Button()
        Me.btn_LMNewUnitsFixedCostsSave = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.dgv_LMFOeMCosts = New System.Windows.Forms.DataGridView()
        Me.Column54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_LMInvestmentCosts = New System.Windows.Forms.DataGridView()
        Me.Column53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btn_LMtab2back = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.btn_LMAllUnitsSave = New System.Windows.Forms.Button()
        Me.btn_LMAllUnitsValidate = New System.Windows.Forms.Button()
        Me.dgv_LMAllUnits = New System.Windows.Forms.DataGridView()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_LMAllUnits = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.dgv_LMNewPumpUnits = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_LMNewunitsRemoveRow = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.btn_LMNewUnitsSave = New System.Windows.Forms.Button()
        Me.dgv_LMNewWindUnits = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_LMNewHydroUnits = New System.Windows.Forms.DataGridView()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_LMNewThermalUnits = New System.Windows.Forms.DataGridView()
        Me.Column61 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_LMNewthermlUnits = New System.Windows.Forms.Label()
        Me.lbl_LMNewHydroUnits = New System.Windows.Forms.Label()
        Me.lbl_LMNewWindUnits = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.dgv_LMExistentPumpUnits = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_LMExistentunitsRemoveRow = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.btn_LMExistentUnitsSave = New System.Windows.Forms.Button()
        Me.dgv_LMExistentThermalUnits = New System.Windows.Forms.DataGridView()
        Me.Column64 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_LMExistentHydroUnits = New System.Windows.Forms.DataGridView()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_LMExistentthermlUnits = New System.Windows.Forms.Label()
        Me.lbl_LMExistentHydroUnits = New System.Windows.Forms.Label()
        Me.dgv_LMExistentWindUnits = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btn_LMtab1back = New System.Windows.Forms.Button()
        Me.Panel_LMdate = New System.Windows.Forms.Panel()
        Me.btn_LMHorizontimeSave = New System.Windows.Forms.Button()
        Me.NumericLMHorizonEnd = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumericLMHorizonStart = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl_LMenddate = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_LMstartdate = New System.Windows.Forms.Label()
        Me.lbl_LMdate = New System.Windows.Forms.Label()
        Me.Tab_LongModel = New System.Windows.Forms.TabControl()
        Me.TabPage3.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.dgv_LMAnnualDemand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.dgv_LMDemand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.dgv_LMSRP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.dgv_LMPumpUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMCorrYears, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMPumpingCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMAllNewHydroUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMNewUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMNewHydroUnitsReservoir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMExistentHydroUnitsReservoir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMAllExistentHydroUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMExistentUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMExpumpingUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMAllHydroUnitsReservoir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.dgv_LMModularCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgv_LMInflows, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.dgv_LMMonthAvailability, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        CType(Me.dgv_LMlifetimeYears, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMSRPInstalledPower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.dgv_LMMonthHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMPeakLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.dgv_LMAllInstalledCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.dgv_LMCO2Costs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMVOeMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMFuelCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.dgv_LMFOeMCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMInvestmentCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.dgv_LMAllUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.dgv_LMNewPumpUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMNewWindUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMNewHydroUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMNewThermalUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.dgv_LMExistentPumpUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMExistentThermalUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMExistentHydroUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_LMExistentWindUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_LMdate.SuspendLayout()
        CType(Me.NumericLMHorizonEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericLMHorizonStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_LongModel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.btn_LMGamsRun)
        Me.TabPage3.Controls.Add(Me.Panel15)
        Me.TabPage3.Controls.Add(Me.Panel12)
        Me.TabPage3.Controls.Add(Me.Panel11)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1010, 665)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Electricity Demand & SRP "
        '
        'btn_LMGamsRun
        '
        Me.btn_LMGamsRun.Location = New System.Drawing.Point(932, 631)
        Me.btn_LMGamsRun.Name = "btn_LMGamsRun"
        Me.btn_LMGamsRun.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMGamsRun.TabIndex = 43
        Me.btn_LMGamsRun.Text = "Run Gams"
        Me.btn_LMGamsRun.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.LightGray
        Me.Panel15.Controls.Add(Me.btn_LMAnnualDemandSave)
        Me.Panel15.Controls.Add(Me.dgv_LMAnnualDemand)
        Me.Panel15.Controls.Add(Me.Label29)
        Me.Panel15.Location = New System.Drawing.Point(658, 342)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(258, 295)
        Me.Panel15.TabIndex = 42
        '
        'btn_LMAnnualDemandSave
        '
        Me.btn_LMAnnualDemandSave.Location = New System.Drawing.Point(166, 264)
        Me.btn_LMAnnualDemandSave.Name = "btn_LMAnnualDemandSave"
        Me.btn_LMAnnualDemandSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMAnnualDemandSave.TabIndex = 42
        Me.btn_LMAnnualDemandSave.Text = "Save"
        Me.btn_LMAnnualDemandSave.UseVisualStyleBackColor = True
        '
        'dgv_LMAnnualDemand
        '
        Me.dgv_LMAnnualDemand.AllowUserToAddRows = False
        Me.dgv_LMAnnualDemand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMAnnualDemand.Location = New System.Drawing.Point(18, 25)
        Me.dgv_LMAnnualDemand.Name = "dgv_LMAnnualDemand"
        Me.dgv_LMAnnualDemand.RowHeadersVisible = False
        Me.dgv_LMAnnualDemand.Size = New System.Drawing.Size(223, 233)
        Me.dgv_LMAnnualDemand.TabIndex = 40
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(15, 9)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(197, 13)
        Me.Label29.TabIndex = 41
        Me.Label29.Text = "Electricity Annual Demand (MWh)"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.LightGray
        Me.Panel12.Controls.Add(Me.btn_LMDemandImport)
        Me.Panel12.Controls.Add(Me.btn_LMMonthlyDemandClear)
        Me.Panel12.Controls.Add(Me.btn_LMMonthlyDemandSave)
        Me.Panel12.Controls.Add(Me.dgv_LMDemand)
        Me.Panel12.Controls.Add(Me.Label24)
        Me.Panel12.Location = New System.Drawing.Point(45, 6)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(871, 327)
        Me.Panel12.TabIndex = 27
        '
        'btn_LMDemandImport
        '
        Me.btn_LMDemandImport.Location = New System.Drawing.Point(10, 288)
        Me.btn_LMDemandImport.Name = "btn_LMDemandImport"
        Me.btn_LMDemandImport.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMDemandImport.TabIndex = 28
        Me.btn_LMDemandImport.Text = "Import"
        Me.btn_LMDemandImport.UseVisualStyleBackColor = True
        '
        'btn_LMMonthlyDemandClear
        '
        Me.btn_LMMonthlyDemandClear.Location = New System.Drawing.Point(779, 288)
        Me.btn_LMMonthlyDemandClear.Name = "btn_LMMonthlyDemandClear"
        Me.btn_LMMonthlyDemandClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMMonthlyDemandClear.TabIndex = 27
        Me.btn_LMMonthlyDemandClear.Text = "Clear"
        Me.btn_LMMonthlyDemandClear.UseVisualStyleBackColor = True
        '
        'btn_LMMonthlyDemandSave
        '
        Me.btn_LMMonthlyDemandSave.Location = New System.Drawing.Point(697, 289)
        Me.btn_LMMonthlyDemandSave.Name = "btn_LMMonthlyDemandSave"
        Me.btn_LMMonthlyDemandSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMMonthlyDemandSave.TabIndex = 26
        Me.btn_LMMonthlyDemandSave.Text = "Save"
        Me.btn_LMMonthlyDemandSave.UseVisualStyleBackColor = True
        '
        'dgv_LMDemand
        '
        Me.dgv_LMDemand.AllowUserToAddRows = False
        Me.dgv_LMDemand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMDemand.Location = New System.Drawing.Point(10, 26)
        Me.dgv_LMDemand.Name = "dgv_LMDemand"
        Me.dgv_LMDemand.RowHeadersVisible = False
        Me.dgv_LMDemand.Size = New System.Drawing.Size(844, 256)
        Me.dgv_LMDemand.TabIndex = 23
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(7, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(154, 13)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "Electricity Demand (MWh)"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.LightGray
        Me.Panel11.Controls.Add(Me.btn_LMSRPImport)
        Me.Panel11.Controls.Add(Me.btn_LMMonthlySRPClear)
        Me.Panel11.Controls.Add(Me.btn_LMMonthlySRPSave)
        Me.Panel11.Controls.Add(Me.dgv_LMSRP)
        Me.Panel11.Controls.Add(Me.Label25)
        Me.Panel11.Location = New System.Drawing.Point(45, 342)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(563, 317)
        Me.Panel11.TabIndex = 26
        '
        'btn_LMSRPImport
        '
        Me.btn_LMSRPImport.Location = New System.Drawing.Point(10, 289)
        Me.btn_LMSRPImport.Name = "btn_LMSRPImport"
        Me.btn_LMSRPImport.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMSRPImport.TabIndex = 30
        Me.btn_LMSRPImport.Text = "Import"
        Me.btn_LMSRPImport.UseVisualStyleBackColor = True
        '
        'btn_LMMonthlySRPClear
        '
        Me.btn_LMMonthlySRPClear.Location = New System.Drawing.Point(479, 289)
        Me.btn_LMMonthlySRPClear.Name = "btn_LMMonthlySRPClear"
        Me.btn_LMMonthlySRPClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMMonthlySRPClear.TabIndex = 29
        Me.btn_LMMonthlySRPClear.Text = "Clear"
        Me.btn_LMMonthlySRPClear.UseVisualStyleBackColor = True
        '
        'btn_LMMonthlySRPSave
        '
        Me.btn_LMMonthlySRPSave.Location = New System.Drawing.Point(398, 289)
        Me.btn_LMMonthlySRPSave.Name = "btn_LMMonthlySRPSave"
        Me.btn_LMMonthlySRPSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMMonthlySRPSave.TabIndex = 28
        Me.btn_LMMonthlySRPSave.Text = "Save"
        Me.btn_LMMonthlySRPSave.UseVisualStyleBackColor = True
        '
        'dgv_LMSRP
        '
        Me.dgv_LMSRP.AllowUserToAddRows = False
        Me.dgv_LMSRP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMSRP.Location = New System.Drawing.Point(10, 25)
        Me.dgv_LMSRP.Name = "dgv_LMSRP"
        Me.dgv_LMSRP.RowHeadersVisible = False
        Me.dgv_LMSRP.Size = New System.Drawing.Size(545, 257)
        Me.dgv_LMSRP.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(7, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(73, 13)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "SRP (MWh)"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.TabControl1)
        Me.TabPage2.Controls.Add(Me.btn_LMtab2back)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1010, 665)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Costs & Units Capacity"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1004, 659)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Transparent
        Me.TabPage5.Controls.Add(Me.Panel22)
        Me.TabPage5.Controls.Add(Me.Panel4)
        Me.TabPage5.Controls.Add(Me.Panel20)
        Me.TabPage5.Controls.Add(Me.Panel2)
        Me.TabPage5.Controls.Add(Me.Panel6)
        Me.TabPage5.Controls.Add(Me.Panel3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(996, 633)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "Power Units"
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.dgv_LMPumpUnits)
        Me.Panel22.Controls.Add(Me.dgv_LMCorrYears)
        Me.Panel22.Controls.Add(Me.Label18)
        Me.Panel22.Controls.Add(Me.Label37)
        Me.Panel22.Controls.Add(Me.lbl_LMPumpUnits)
        Me.Panel22.Controls.Add(Me.Label19)
        Me.Panel22.Controls.Add(Me.dgv_LMPumpingCosts)
        Me.Panel22.Controls.Add(Me.txt_LMSubt)
        Me.Panel22.Controls.Add(Me.dgv_LMAllNewHydroUnits)
        Me.Panel22.Controls.Add(Me.lbl_LMNewUnits)
        Me.Panel22.Controls.Add(Me.Label5)
        Me.Panel22.Controls.Add(Me.dgv_LMNewUnits)
        Me.Panel22.Controls.Add(Me.Label8)
        Me.Panel22.Controls.Add(Me.dgv_LMNewHydroUnitsReservoir)
        Me.Panel22.Controls.Add(Me.dgv_LMExistentHydroUnitsReservoir)
        Me.Panel22.Controls.Add(Me.dgv_LMAllExistentHydroUnits)
        Me.Panel22.Controls.Add(Me.Label9)
        Me.Panel22.Controls.Add(Me.Label6)
        Me.Panel22.Controls.Add(Me.dgv_LMExistentUnits)
        Me.Panel22.Controls.Add(Me.lbl_LMExpumpingUnits)
        Me.Panel22.Controls.Add(Me.lbl_LMExistentUnits)
        Me.Panel22.Controls.Add(Me.Label7)
        Me.Panel22.Controls.Add(Me.dgv_LMExpumpingUnits)
        Me.Panel22.Controls.Add(Me.dgv_LMAllHydroUnitsReservoir)
        Me.Panel22.Location = New System.Drawing.Point(822, 510)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(94, 78)
        Me.Panel22.TabIndex = 70
        '
        'dgv_LMPumpUnits
        '
        Me.dgv_LMPumpUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMPumpUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9})
        Me.dgv_LMPumpUnits.Location = New System.Drawing.Point(19, 32)
        Me.dgv_LMPumpUnits.Name = "dgv_LMPumpUnits"
        Me.dgv_LMPumpUnits.Size = New System.Drawing.Size(144, 166)
        Me.dgv_LMPumpUnits.TabIndex = 38
        '
        'Column9
        '
        Me.Column9.HeaderText = "Name"
        Me.Column9.Name = "Column9"
        '
        'dgv_LMCorrYears
        '
        Me.dgv_LMCorrYears.AllowUserToAddRows = False
        Me.dgv_LMCorrYears.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMCorrYears.Location = New System.Drawing.Point(711, 484)
        Me.dgv_LMCorrYears.Name = "dgv_LMCorrYears"
        Me.dgv_LMCorrYears.Size = New System.Drawing.Size(244, 126)
        Me.dgv_LMCorrYears.TabIndex = 58
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(708, 468)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(81, 13)
        Me.Label18.TabIndex = 59
        Me.Label18.Text = "Horizon time "
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label37.Location = New System.Drawing.Point(399, 425)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(90, 13)
        Me.Label37.TabIndex = 62
        Me.Label37.Text = "Pumping Costs"
        '
        'lbl_LMPumpUnits
        '
        Me.lbl_LMPumpUnits.AutoSize = True
        Me.lbl_LMPumpUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lbl_LMPumpUnits.Location = New System.Drawing.Point(16, 10)
        Me.lbl_LMPumpUnits.Name = "lbl_LMPumpUnits"
        Me.lbl_LMPumpUnits.Size = New System.Drawing.Size(110, 13)
        Me.lbl_LMPumpUnits.TabIndex = 39
        Me.lbl_LMPumpUnits.Text = "Pump Power Units"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label19.Location = New System.Drawing.Point(664, 210)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 13)
        Me.Label19.TabIndex = 57
        Me.Label19.Text = "Sub(t)"
        '
        'dgv_LMPumpingCosts
        '
        Me.dgv_LMPumpingCosts.AllowUserToAddRows = False
        Me.dgv_LMPumpingCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMPumpingCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.Column14})
        Me.dgv_LMPumpingCosts.Location = New System.Drawing.Point(402, 444)
        Me.dgv_LMPumpingCosts.Name = "dgv_LMPumpingCosts"
        Me.dgv_LMPumpingCosts.Size = New System.Drawing.Size(247, 166)
        Me.dgv_LMPumpingCosts.TabIndex = 61
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'Column14
        '
        Me.Column14.HeaderText = "Pumping costs"
        Me.Column14.Name = "Column14"
        '
        'txt_LMSubt
        '
        Me.txt_LMSubt.Location = New System.Drawing.Point(667, 229)
        Me.txt_LMSubt.Name = "txt_LMSubt"
        Me.txt_LMSubt.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMSubt.TabIndex = 56
        '
        'dgv_LMAllNewHydroUnits
        '
        Me.dgv_LMAllNewHydroUnits.AllowUserToAddRows = False
        Me.dgv_LMAllNewHydroUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMAllNewHydroUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6})
        Me.dgv_LMAllNewHydroUnits.Location = New System.Drawing.Point(176, 32)
        Me.dgv_LMAllNewHydroUnits.Name = "dgv_LMAllNewHydroUnits"
        Me.dgv_LMAllNewHydroUnits.Size = New System.Drawing.Size(144, 166)
        Me.dgv_LMAllNewHydroUnits.TabIndex = 40
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'lbl_LMNewUnits
        '
        Me.lbl_LMNewUnits.AutoSize = True
        Me.lbl_LMNewUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lbl_LMNewUnits.Location = New System.Drawing.Point(514, 213)
        Me.lbl_LMNewUnits.Name = "lbl_LMNewUnits"
        Me.lbl_LMNewUnits.Size = New System.Drawing.Size(104, 13)
        Me.lbl_LMNewUnits.TabIndex = 51
        Me.lbl_LMNewUnits.Text = "New Power Units"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.Location = New System.Drawing.Point(620, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(221, 13)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "New Hydro Power Units with reservoir"
        '
        'dgv_LMNewUnits
        '
        Me.dgv_LMNewUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMNewUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2})
        Me.dgv_LMNewUnits.Location = New System.Drawing.Point(517, 229)
        Me.dgv_LMNewUnits.Name = "dgv_LMNewUnits"
        Me.dgv_LMNewUnits.Size = New System.Drawing.Size(144, 187)
        Me.dgv_LMNewUnits.TabIndex = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "Name"
        Me.Column2.Name = "Column2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label8.Location = New System.Drawing.Point(173, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(159, 13)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "All New Hydro Power Units"
        '
        'dgv_LMNewHydroUnitsReservoir
        '
        Me.dgv_LMNewHydroUnitsReservoir.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMNewHydroUnitsReservoir.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.dgv_LMNewHydroUnitsReservoir.Location = New System.Drawing.Point(623, 32)
        Me.dgv_LMNewHydroUnitsReservoir.Name = "dgv_LMNewHydroUnitsReservoir"
        Me.dgv_LMNewHydroUnitsReservoir.Size = New System.Drawing.Size(144, 166)
        Me.dgv_LMNewHydroUnitsReservoir.TabIndex = 54
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'dgv_LMExistentHydroUnitsReservoir
        '
        Me.dgv_LMExistentHydroUnitsReservoir.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMExistentHydroUnitsReservoir.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4})
        Me.dgv_LMExistentHydroUnitsReservoir.Location = New System.Drawing.Point(209, 229)
        Me.dgv_LMExistentHydroUnitsReservoir.Name = "dgv_LMExistentHydroUnitsReservoir"
        Me.dgv_LMExistentHydroUnitsReservoir.Size = New System.Drawing.Size(144, 187)
        Me.dgv_LMExistentHydroUnitsReservoir.TabIndex = 44
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'dgv_LMAllExistentHydroUnits
        '
        Me.dgv_LMAllExistentHydroUnits.AllowUserToAddRows = False
        Me.dgv_LMAllExistentHydroUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMAllExistentHydroUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7})
        Me.dgv_LMAllExistentHydroUnits.Location = New System.Drawing.Point(20, 229)
        Me.dgv_LMAllExistentHydroUnits.Name = "dgv_LMAllExistentHydroUnits"
        Me.dgv_LMAllExistentHydroUnits.Size = New System.Drawing.Size(144, 187)
        Me.dgv_LMAllExistentHydroUnits.TabIndex = 41
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label9.Location = New System.Drawing.Point(17, 213)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(179, 13)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "All Existent Hydro Power Units"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label6.Location = New System.Drawing.Point(206, 213)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(241, 13)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "Existent Hydro Power Units with reservoir"
        '
        'dgv_LMExistentUnits
        '
        Me.dgv_LMExistentUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMExistentUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.dgv_LMExistentUnits.Location = New System.Drawing.Point(175, 444)
        Me.dgv_LMExistentUnits.Name = "dgv_LMExistentUnits"
        Me.dgv_LMExistentUnits.Size = New System.Drawing.Size(144, 174)
        Me.dgv_LMExistentUnits.TabIndex = 48
        '
        'Column1
        '
        Me.Column1.HeaderText = "Name"
        Me.Column1.Name = "Column1"
        '
        'lbl_LMExpumpingUnits
        '
        Me.lbl_LMExpumpingUnits.AutoSize = True
        Me.lbl_LMExpumpingUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lbl_LMExpumpingUnits.Location = New System.Drawing.Point(17, 425)
        Me.lbl_LMExpumpingUnits.Name = "lbl_LMExpumpingUnits"
        Me.lbl_LMExpumpingUnits.Size = New System.Drawing.Size(152, 13)
        Me.lbl_LMExpumpingUnits.TabIndex = 53
        Me.lbl_LMExpumpingUnits.Text = "All Units except Pumping "
        '
        'lbl_LMExistentUnits
        '
        Me.lbl_LMExistentUnits.AutoSize = True
        Me.lbl_LMExistentUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lbl_LMExistentUnits.Location = New System.Drawing.Point(172, 425)
        Me.lbl_LMExistentUnits.Name = "lbl_LMExistentUnits"
        Me.lbl_LMExistentUnits.Size = New System.Drawing.Size(124, 13)
        Me.lbl_LMExistentUnits.TabIndex = 49
        Me.lbl_LMExistentUnits.Text = "Existent Power Units"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label7.Location = New System.Drawing.Point(354, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(228, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Large Hydro Power Units with reservoir"
        '
        'dgv_LMExpumpingUnits
        '
        Me.dgv_LMExpumpingUnits.AllowUserToAddRows = False
        Me.dgv_LMExpumpingUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMExpumpingUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3})
        Me.dgv_LMExpumpingUnits.Location = New System.Drawing.Point(20, 444)
        Me.dgv_LMExpumpingUnits.Name = "dgv_LMExpumpingUnits"
        Me.dgv_LMExpumpingUnits.Size = New System.Drawing.Size(143, 174)
        Me.dgv_LMExpumpingUnits.TabIndex = 52
        '
        'Column3
        '
        Me.Column3.HeaderText = "Name"
        Me.Column3.Name = "Column3"
        '
        'dgv_LMAllHydroUnitsReservoir
        '
        Me.dgv_LMAllHydroUnitsReservoir.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMAllHydroUnitsReservoir.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        Me.dgv_LMAllHydroUnitsReservoir.Location = New System.Drawing.Point(357, 32)
        Me.dgv_LMAllHydroUnitsReservoir.Name = "dgv_LMAllHydroUnitsReservoir"
        Me.dgv_LMAllHydroUnitsReservoir.Size = New System.Drawing.Size(144, 166)
        Me.dgv_LMAllHydroUnitsReservoir.TabIndex = 46
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightGray
        Me.Panel4.Controls.Add(Me.btn_LMModularCapacityClear)
        Me.Panel4.Controls.Add(Me.btn_LMModularCapacitySave)
        Me.Panel4.Controls.Add(Me.dgv_LMModularCapacity)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Location = New System.Drawing.Point(653, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(278, 212)
        Me.Panel4.TabIndex = 61
        '
        'btn_LMModularCapacityClear
        '
        Me.btn_LMModularCapacityClear.Location = New System.Drawing.Point(188, 180)
        Me.btn_LMModularCapacityClear.Name = "btn_LMModularCapacityClear"
        Me.btn_LMModularCapacityClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMModularCapacityClear.TabIndex = 63
        Me.btn_LMModularCapacityClear.Text = "Clear"
        Me.btn_LMModularCapacityClear.UseVisualStyleBackColor = True
        '
        'btn_LMModularCapacitySave
        '
        Me.btn_LMModularCapacitySave.Location = New System.Drawing.Point(107, 180)
        Me.btn_LMModularCapacitySave.Name = "btn_LMModularCapacitySave"
        Me.btn_LMModularCapacitySave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMModularCapacitySave.TabIndex = 62
        Me.btn_LMModularCapacitySave.Text = "Save"
        Me.btn_LMModularCapacitySave.UseVisualStyleBackColor = True
        '
        'dgv_LMModularCapacity
        '
        Me.dgv_LMModularCapacity.AllowUserToAddRows = False
        Me.dgv_LMModularCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMModularCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column51, Me.Column52})
        Me.dgv_LMModularCapacity.Location = New System.Drawing.Point(16, 24)
        Me.dgv_LMModularCapacity.Name = "dgv_LMModularCapacity"
        Me.dgv_LMModularCapacity.RowHeadersVisible = False
        Me.dgv_LMModularCapacity.Size = New System.Drawing.Size(247, 150)
        Me.dgv_LMModularCapacity.TabIndex = 0
        '
        'Column51
        '
        Me.Column51.HeaderText = "Units"
        Me.Column51.Name = "Column51"
        Me.Column51.Width = 122
        '
        'Column52
        '
        Me.Column52.HeaderText = "Capacity"
        Me.Column52.Name = "Column52"
        Me.Column52.Width = 122
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(13, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(246, 13)
        Me.Label30.TabIndex = 24
        Me.Label30.Text = "New thermal Units Modular Capacity (MW)"
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.LightGray
        Me.Panel20.Controls.Add(Me.btn_LMRenewablePotentialSave)
        Me.Panel20.Controls.Add(Me.Label40)
        Me.Panel20.Controls.Add(Me.GroupBox1)
        Me.Panel20.Controls.Add(Me.Label61)
        Me.Panel20.Controls.Add(Me.TextBox20)
        Me.Panel20.Controls.Add(Me.Label59)
        Me.Panel20.Controls.Add(Me.TextBox22)
        Me.Panel20.Controls.Add(Me.TextBox21)
        Me.Panel20.Controls.Add(Me.Label60)
        Me.Panel20.Location = New System.Drawing.Point(43, 3)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(300, 212)
        Me.Panel20.TabIndex = 60
        '
        'btn_LMRenewablePotentialSave
        '
        Me.btn_LMRenewablePotentialSave.Location = New System.Drawing.Point(222, 183)
        Me.btn_LMRenewablePotentialSave.Name = "btn_LMRenewablePotentialSave"
        Me.btn_LMRenewablePotentialSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMRenewablePotentialSave.TabIndex = 51
        Me.btn_LMRenewablePotentialSave.Text = "Save"
        Me.btn_LMRenewablePotentialSave.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(12, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(226, 13)
        Me.Label40.TabIndex = 50
        Me.Label40.Text = "Renewable power units potential (MW)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rb_LMWindVariationCancel)
        Me.GroupBox1.Controls.Add(Me.rb_LMOnshoreOffshore)
        Me.GroupBox1.Controls.Add(Me.rb_LMOffshore)
        Me.GroupBox1.Controls.Add(Me.rb_LMOnshore)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 121)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 83)
        Me.GroupBox1.TabIndex = 57
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Wind Variation"
        '
        'rb_LMWindVariationCancel
        '
        Me.rb_LMWindVariationCancel.AutoSize = True
        Me.rb_LMWindVariationCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_LMWindVariationCancel.Location = New System.Drawing.Point(119, 26)
        Me.rb_LMWindVariationCancel.Name = "rb_LMWindVariationCancel"
        Me.rb_LMWindVariationCancel.Size = New System.Drawing.Size(58, 17)
        Me.rb_LMWindVariationCancel.TabIndex = 3
        Me.rb_LMWindVariationCancel.TabStop = True
        Me.rb_LMWindVariationCancel.Text = "Cancel"
        Me.rb_LMWindVariationCancel.UseVisualStyleBackColor = True
        '
        'rb_LMOnshoreOffshore
        '
        Me.rb_LMOnshoreOffshore.AutoSize = True
        Me.rb_LMOnshoreOffshore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_LMOnshoreOffshore.Location = New System.Drawing.Point(13, 60)
        Me.rb_LMOnshoreOffshore.Name = "rb_LMOnshoreOffshore"
        Me.rb_LMOnshoreOffshore.Size = New System.Drawing.Size(129, 17)
        Me.rb_LMOnshoreOffshore.TabIndex = 2
        Me.rb_LMOnshoreOffshore.TabStop = True
        Me.rb_LMOnshoreOffshore.Text = "Onshore and Offshore"
        Me.rb_LMOnshoreOffshore.UseVisualStyleBackColor = True
        '
        'rb_LMOffshore
        '
        Me.rb_LMOffshore.AutoSize = True
        Me.rb_LMOffshore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_LMOffshore.Location = New System.Drawing.Point(13, 39)
        Me.rb_LMOffshore.Name = "rb_LMOffshore"
        Me.rb_LMOffshore.Size = New System.Drawing.Size(65, 17)
        Me.rb_LMOffshore.TabIndex = 1
        Me.rb_LMOffshore.TabStop = True
        Me.rb_LMOffshore.Text = "Offshore"
        Me.rb_LMOffshore.UseVisualStyleBackColor = True
        '
        'rb_LMOnshore
        '
        Me.rb_LMOnshore.AutoSize = True
        Me.rb_LMOnshore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_LMOnshore.Location = New System.Drawing.Point(13, 19)
        Me.rb_LMOnshore.Name = "rb_LMOnshore"
        Me.rb_LMOnshore.Size = New System.Drawing.Size(65, 17)
        Me.rb_LMOnshore.TabIndex = 0
        Me.rb_LMOnshore.TabStop = True
        Me.rb_LMOnshore.Text = "Onshore"
        Me.rb_LMOnshore.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(12, 75)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(143, 13)
        Me.Label61.TabIndex = 36
        Me.Label61.Text = "Offshore Potential (MW)"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(169, 52)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 20)
        Me.TextBox20.TabIndex = 31
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(167, 36)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(128, 13)
        Me.Label59.TabIndex = 32
        Me.Label59.Text = "Hydro Potential (MW)"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(15, 91)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(100, 20)
        Me.TextBox22.TabIndex = 35
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(15, 52)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(100, 20)
        Me.TextBox21.TabIndex = 33
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(13, 36)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(142, 13)
        Me.Label60.TabIndex = 34
        Me.Label60.Text = "Onshore Potential (MW)"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.Controls.Add(Me.btn_LMInflowsImport)
        Me.Panel2.Controls.Add(Me.btn_LMInflowsClear)
        Me.Panel2.Controls.Add(Me.btn_LMInflowsSave)
        Me.Panel2.Controls.Add(Me.dgv_LMInflows)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Location = New System.Drawing.Point(28, 221)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(918, 283)
        Me.Panel2.TabIndex = 59
        '
        'btn_LMInflowsImport
        '
        Me.btn_LMInflowsImport.Location = New System.Drawing.Point(15, 256)
        Me.btn_LMInflowsImport.Name = "btn_LMInflowsImport"
        Me.btn_LMInflowsImport.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMInflowsImport.TabIndex = 61
        Me.btn_LMInflowsImport.Text = "Import"
        Me.btn_LMInflowsImport.UseVisualStyleBackColor = True
        '
        'btn_LMInflowsClear
        '
        Me.btn_LMInflowsClear.Location = New System.Drawing.Point(828, 256)
        Me.btn_LMInflowsClear.Name = "btn_LMInflowsClear"
        Me.btn_LMInflowsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMInflowsClear.TabIndex = 60
        Me.btn_LMInflowsClear.Text = "Clear"
        Me.btn_LMInflowsClear.UseVisualStyleBackColor = True
        '
        'btn_LMInflowsSave
        '
        Me.btn_LMInflowsSave.Location = New System.Drawing.Point(747, 256)
        Me.btn_LMInflowsSave.Name = "btn_LMInflowsSave"
        Me.btn_LMInflowsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMInflowsSave.TabIndex = 59
        Me.btn_LMInflowsSave.Text = "Save"
        Me.btn_LMInflowsSave.UseVisualStyleBackColor = True
        '
        'dgv_LMInflows
        '
        Me.dgv_LMInflows.AllowUserToAddRows = False
        Me.dgv_LMInflows.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMInflows.Location = New System.Drawing.Point(15, 24)
        Me.dgv_LMInflows.Name = "dgv_LMInflows"
        Me.dgv_LMInflows.RowHeadersVisible = False
        Me.dgv_LMInflows.Size = New System.Drawing.Size(888, 226)
        Me.dgv_LMInflows.TabIndex = 57
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(12, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(173, 13)
        Me.Label28.TabIndex = 58
        Me.Label28.Text = "Monthly Hydro Inflows (MWh)"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightGray
        Me.Panel6.Controls.Add(Me.Panel21)
        Me.Panel6.Controls.Add(Me.Panel5)
        Me.Panel6.Controls.Add(Me.btn_LMReservoirLevelSave)
        Me.Panel6.Controls.Add(Me.Label52)
        Me.Panel6.Location = New System.Drawing.Point(50, 510)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(759, 120)
        Me.Panel6.TabIndex = 55
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.White
        Me.Panel21.Controls.Add(Me.TextBox18)
        Me.Panel21.Controls.Add(Me.Label39)
        Me.Panel21.Controls.Add(Me.Label54)
        Me.Panel21.Controls.Add(Me.TextBox4)
        Me.Panel21.Controls.Add(Me.TextBox19)
        Me.Panel21.Controls.Add(Me.Label58)
        Me.Panel21.Controls.Add(Me.Label57)
        Me.Panel21.Location = New System.Drawing.Point(322, 22)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(346, 92)
        Me.Panel21.TabIndex = 67
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(12, 35)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 54
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(190, 7)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(149, 13)
        Me.Label39.TabIndex = 65
        Me.Label39.Text = "Initial Reserve (Pumping)"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(3, 7)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(154, 13)
        Me.Label54.TabIndex = 50
        Me.Label54.Text = "Lower reservoir (Pumping)"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(193, 35)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 64
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(12, 61)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19.TabIndex = 53
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(119, 64)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(27, 13)
        Me.Label58.TabIndex = 56
        Me.Label58.Text = "Min"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(119, 38)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(30, 13)
        Me.Label57.TabIndex = 57
        Me.Label57.Text = "Máx"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.TextBox16)
        Me.Panel5.Controls.Add(Me.Label53)
        Me.Panel5.Controls.Add(Me.TextBox17)
        Me.Panel5.Controls.Add(Me.Label38)
        Me.Panel5.Controls.Add(Me.Label55)
        Me.Panel5.Controls.Add(Me.TextBox3)
        Me.Panel5.Controls.Add(Me.Label56)
        Me.Panel5.Location = New System.Drawing.Point(11, 22)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(296, 92)
        Me.Panel5.TabIndex = 66
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(14, 35)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 51
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(1, 7)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(163, 13)
        Me.Label53.TabIndex = 49
        Me.Label53.Text = "Large Hydropower reservoir"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(14, 61)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TabIndex = 52
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(179, 7)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(89, 13)
        Me.Label38.TabIndex = 63
        Me.Label38.Text = "Initial Reserve"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(120, 64)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(27, 13)
        Me.Label55.TabIndex = 49
        Me.Label55.Text = "Min"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(182, 35)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 62
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(120, 38)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(30, 13)
        Me.Label56.TabIndex = 55
        Me.Label56.Text = "Máx"
        '
        'btn_LMReservoirLevelSave
        '
        Me.btn_LMReservoirLevelSave.Location = New System.Drawing.Point(679, 91)
        Me.btn_LMReservoirLevelSave.Name = "btn_LMReservoirLevelSave"
        Me.btn_LMReservoirLevelSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMReservoirLevelSave.TabIndex = 61
        Me.btn_LMReservoirLevelSave.Text = "Save"
        Me.btn_LMReservoirLevelSave.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(8, 6)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(143, 13)
        Me.Label52.TabIndex = 56
        Me.Label52.Text = "Reservoir Levels (MWh)"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightGray
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.Controls.Add(Me.btn_LMOtherConsiderationsSave)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.Label31)
        Me.Panel3.Controls.Add(Me.Label49)
        Me.Panel3.Controls.Add(Me.TextBox13)
        Me.Panel3.Controls.Add(Me.TextBox12)
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(363, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(274, 188)
        Me.Panel3.TabIndex = 49
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(14, 41)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(243, 13)
        Me.Label41.TabIndex = 53
        Me.Label41.Text = "Minimum Run-of-River Installed Power (%)"
        '
        'btn_LMOtherConsiderationsSave
        '
        Me.btn_LMOtherConsiderationsSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LMOtherConsiderationsSave.Location = New System.Drawing.Point(193, 159)
        Me.btn_LMOtherConsiderationsSave.Name = "btn_LMOtherConsiderationsSave"
        Me.btn_LMOtherConsiderationsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMOtherConsiderationsSave.TabIndex = 52
        Me.btn_LMOtherConsiderationsSave.Text = "Save"
        Me.btn_LMOtherConsiderationsSave.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(11, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(124, 13)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "Other considerations"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(14, 135)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 25
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(14, 119)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(138, 13)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "Pumping Cost (€/MWh)"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(14, 80)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(207, 13)
        Me.Label49.TabIndex = 36
        Me.Label49.Text = "Minimum Renewable production (%)"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(14, 96)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 35
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(14, 57)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 33
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Transparent
        Me.TabPage8.Controls.Add(Me.Panel19)
        Me.TabPage8.Controls.Add(Me.Panel18)
        Me.TabPage8.Controls.Add(Me.Panel17)
        Me.TabPage8.Controls.Add(Me.Label62)
        Me.TabPage8.Controls.Add(Me.Panel7)
        Me.TabPage8.Controls.Add(Me.Panel1)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(996, 633)
        Me.TabPage8.TabIndex = 5
        Me.TabPage8.Text = "General Settings"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.LightGray
        Me.Panel19.Controls.Add(Me.btn_LMMonthlyAvailabilityImport)
        Me.Panel19.Controls.Add(Me.dgv_LMMonthAvailability)
        Me.Panel19.Controls.Add(Me.Label27)
        Me.Panel19.Controls.Add(Me.btn_LMMonthAvailabilitySave)
        Me.Panel19.Controls.Add(Me.btn_LMMonthAvailabilityClear)
        Me.Panel19.Location = New System.Drawing.Point(6, 328)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(442, 294)
        Me.Panel19.TabIndex = 61
        '
        'btn_LMMonthlyAvailabilityImport
        '
        Me.btn_LMMonthlyAvailabilityImport.Location = New System.Drawing.Point(11, 268)
        Me.btn_LMMonthlyAvailabilityImport.Name = "btn_LMMonthlyAvailabilityImport"
        Me.btn_LMMonthlyAvailabilityImport.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMMonthlyAvailabilityImport.TabIndex = 56
        Me.btn_LMMonthlyAvailabilityImport.Text = "Import"
        Me.btn_LMMonthlyAvailabilityImport.UseVisualStyleBackColor = True
        '
        'dgv_LMMonthAvailability
        '
        Me.dgv_LMMonthAvailability.AllowUserToAddRows = False
        Me.dgv_LMMonthAvailability.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMMonthAvailability.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19})
        Me.dgv_LMMonthAvailability.Location = New System.Drawing.Point(11, 23)
        Me.dgv_LMMonthAvailability.Name = "dgv_LMMonthAvailability"
        Me.dgv_LMMonthAvailability.RowHeadersVisible = False
        Me.dgv_LMMonthAvailability.Size = New System.Drawing.Size(423, 238)
        Me.dgv_LMMonthAvailability.TabIndex = 30
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Month"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 7)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(137, 13)
        Me.Label27.TabIndex = 31
        Me.Label27.Text = "Monthly Availability (%)"
        '
        'btn_LMMonthAvailabilitySave
        '
        Me.btn_LMMonthAvailabilitySave.Location = New System.Drawing.Point(278, 267)
        Me.btn_LMMonthAvailabilitySave.Name = "btn_LMMonthAvailabilitySave"
        Me.btn_LMMonthAvailabilitySave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMMonthAvailabilitySave.TabIndex = 55
        Me.btn_LMMonthAvailabilitySave.Text = "Save"
        Me.btn_LMMonthAvailabilitySave.UseVisualStyleBackColor = True
        '
        'btn_LMMonthAvailabilityClear
        '
        Me.btn_LMMonthAvailabilityClear.Location = New System.Drawing.Point(359, 267)
        Me.btn_LMMonthAvailabilityClear.Name = "btn_LMMonthAvailabilityClear"
        Me.btn_LMMonthAvailabilityClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMMonthAvailabilityClear.TabIndex = 54
        Me.btn_LMMonthAvailabilityClear.Text = "Clear"
        Me.btn_LMMonthAvailabilityClear.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.LightGray
        Me.Panel18.Controls.Add(Me.dgv_LMlifetimeYears)
        Me.Panel18.Controls.Add(Me.btn_LMSRPInstalledPowerSave)
        Me.Panel18.Controls.Add(Me.Label17)
        Me.Panel18.Controls.Add(Me.btn_LMSRPInstalledPowerClear)
        Me.Panel18.Controls.Add(Me.dgv_LMSRPInstalledPower)
        Me.Panel18.Controls.Add(Me.btn_LMlifetimeYearsSave)
        Me.Panel18.Controls.Add(Me.Label20)
        Me.Panel18.Controls.Add(Me.btn_LMlifetimeYearsClear)
        Me.Panel18.Location = New System.Drawing.Point(454, 328)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(514, 294)
        Me.Panel18.TabIndex = 60
        '
        'dgv_LMlifetimeYears
        '
        Me.dgv_LMlifetimeYears.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMlifetimeYears.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column58, Me.DataGridViewTextBoxColumn11})
        Me.dgv_LMlifetimeYears.Location = New System.Drawing.Point(13, 23)
        Me.dgv_LMlifetimeYears.Name = "dgv_LMlifetimeYears"
        Me.dgv_LMlifetimeYears.RowHeadersVisible = False
        Me.dgv_LMlifetimeYears.Size = New System.Drawing.Size(245, 238)
        Me.dgv_LMlifetimeYears.TabIndex = 22
        '
        'Column58
        '
        Me.Column58.HeaderText = "Units"
        Me.Column58.Name = "Column58"
        Me.Column58.Width = 120
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Nº Years"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 120
        '
        'btn_LMSRPInstalledPowerSave
        '
        Me.btn_LMSRPInstalledPowerSave.Location = New System.Drawing.Point(348, 267)
        Me.btn_LMSRPInstalledPowerSave.Name = "btn_LMSRPInstalledPowerSave"
        Me.btn_LMSRPInstalledPowerSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMSRPInstalledPowerSave.TabIndex = 59
        Me.btn_LMSRPInstalledPowerSave.Text = "Save"
        Me.btn_LMSRPInstalledPowerSave.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(109, 13)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "New Units lifetime"
        '
        'btn_LMSRPInstalledPowerClear
        '
        Me.btn_LMSRPInstalledPowerClear.Location = New System.Drawing.Point(432, 268)
        Me.btn_LMSRPInstalledPowerClear.Name = "btn_LMSRPInstalledPowerClear"
        Me.btn_LMSRPInstalledPowerClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMSRPInstalledPowerClear.TabIndex = 58
        Me.btn_LMSRPInstalledPowerClear.Text = "Clear"
        Me.btn_LMSRPInstalledPowerClear.UseVisualStyleBackColor = True
        '
        'dgv_LMSRPInstalledPower
        '
        Me.dgv_LMSRPInstalledPower.AllowUserToAddRows = False
        Me.dgv_LMSRPInstalledPower.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMSRPInstalledPower.Location = New System.Drawing.Point(264, 23)
        Me.dgv_LMSRPInstalledPower.Name = "dgv_LMSRPInstalledPower"
        Me.dgv_LMSRPInstalledPower.RowHeadersVisible = False
        Me.dgv_LMSRPInstalledPower.Size = New System.Drawing.Size(243, 238)
        Me.dgv_LMSRPInstalledPower.TabIndex = 24
        '
        'btn_LMlifetimeYearsSave
        '
        Me.btn_LMlifetimeYearsSave.Location = New System.Drawing.Point(102, 267)
        Me.btn_LMlifetimeYearsSave.Name = "btn_LMlifetimeYearsSave"
        Me.btn_LMlifetimeYearsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMlifetimeYearsSave.TabIndex = 57
        Me.btn_LMlifetimeYearsSave.Text = "Save"
        Me.btn_LMlifetimeYearsSave.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(261, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(157, 13)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "SRP Installed Power (MW)"
        '
        'btn_LMlifetimeYearsClear
        '
        Me.btn_LMlifetimeYearsClear.Location = New System.Drawing.Point(183, 267)
        Me.btn_LMlifetimeYearsClear.Name = "btn_LMlifetimeYearsClear"
        Me.btn_LMlifetimeYearsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMlifetimeYearsClear.TabIndex = 56
        Me.btn_LMlifetimeYearsClear.Text = "Clear"
        Me.btn_LMlifetimeYearsClear.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.LightGray
        Me.Panel17.Controls.Add(Me.btn_LMPeackLoadMHoursSave)
        Me.Panel17.Controls.Add(Me.btn_LMPeackLoadMHoursClear)
        Me.Panel17.Controls.Add(Me.dgv_LMMonthHours)
        Me.Panel17.Controls.Add(Me.dgv_LMPeakLoad)
        Me.Panel17.Controls.Add(Me.Label21)
        Me.Panel17.Controls.Add(Me.Label22)
        Me.Panel17.Location = New System.Drawing.Point(254, 6)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(541, 298)
        Me.Panel17.TabIndex = 53
        '
        'btn_LMPeackLoadMHoursSave
        '
        Me.btn_LMPeackLoadMHoursSave.Location = New System.Drawing.Point(101, 272)
        Me.btn_LMPeackLoadMHoursSave.Name = "btn_LMPeackLoadMHoursSave"
        Me.btn_LMPeackLoadMHoursSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMPeackLoadMHoursSave.TabIndex = 42
        Me.btn_LMPeackLoadMHoursSave.Text = "Save"
        Me.btn_LMPeackLoadMHoursSave.UseVisualStyleBackColor = True
        '
        'btn_LMPeackLoadMHoursClear
        '
        Me.btn_LMPeackLoadMHoursClear.Location = New System.Drawing.Point(185, 272)
        Me.btn_LMPeackLoadMHoursClear.Name = "btn_LMPeackLoadMHoursClear"
        Me.btn_LMPeackLoadMHoursClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMPeackLoadMHoursClear.TabIndex = 41
        Me.btn_LMPeackLoadMHoursClear.Text = "Clear"
        Me.btn_LMPeackLoadMHoursClear.UseVisualStyleBackColor = True
        '
        'dgv_LMMonthHours
        '
        Me.dgv_LMMonthHours.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMMonthHours.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.Column11})
        Me.dgv_LMMonthHours.Location = New System.Drawing.Point(283, 28)
        Me.dgv_LMMonthHours.Name = "dgv_LMMonthHours"
        Me.dgv_LMMonthHours.RowHeadersVisible = False
        Me.dgv_LMMonthHours.Size = New System.Drawing.Size(244, 238)
        Me.dgv_LMMonthHours.TabIndex = 28
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Month"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 111
        '
        'Column11
        '
        Me.Column11.HeaderText = "Hours"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 111
        '
        'dgv_LMPeakLoad
        '
        Me.dgv_LMPeakLoad.AllowUserToAddRows = False
        Me.dgv_LMPeakLoad.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMPeakLoad.Location = New System.Drawing.Point(16, 28)
        Me.dgv_LMPeakLoad.Name = "dgv_LMPeakLoad"
        Me.dgv_LMPeakLoad.RowHeadersVisible = False
        Me.dgv_LMPeakLoad.Size = New System.Drawing.Size(244, 238)
        Me.dgv_LMPeakLoad.TabIndex = 26
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(13, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(102, 13)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "Peak Load (MW)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(280, 4)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(107, 13)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "Monthly Hours (h)"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(799, 10)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(175, 13)
        Me.Label62.TabIndex = 51
        Me.Label62.Text = "Reference Margin Calculation"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Silver
        Me.Panel7.Controls.Add(Me.btn_LMReferenceMargin)
        Me.Panel7.Controls.Add(Me.txt_LMReferenceMargin)
        Me.Panel7.Location = New System.Drawing.Point(802, 34)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(149, 67)
        Me.Panel7.TabIndex = 52
        '
        'btn_LMReferenceMargin
        '
        Me.btn_LMReferenceMargin.Location = New System.Drawing.Point(31, 35)
        Me.btn_LMReferenceMargin.Name = "btn_LMReferenceMargin"
        Me.btn_LMReferenceMargin.Size = New System.Drawing.Size(87, 23)
        Me.btn_LMReferenceMargin.TabIndex = 49
        Me.btn_LMReferenceMargin.Text = "Calculation"
        Me.btn_LMReferenceMargin.UseVisualStyleBackColor = True
        '
        'txt_LMReferenceMargin
        '
        Me.txt_LMReferenceMargin.Location = New System.Drawing.Point(31, 11)
        Me.txt_LMReferenceMargin.Name = "txt_LMReferenceMargin"
        Me.txt_LMReferenceMargin.Size = New System.Drawing.Size(87, 20)
        Me.txt_LMReferenceMargin.TabIndex = 50
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.btn_LMGeneralSave)
        Me.Panel1.Controls.Add(Me.rdb_LMEmissionsVCancel)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.txt_LMEmissionsChoice)
        Me.Panel1.Controls.Add(Me.rdb_LMEmissionsVariations)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.txt_LMEmissionsCost)
        Me.Panel1.Controls.Add(Me.txt_LMDiscountRate)
        Me.Panel1.Location = New System.Drawing.Point(17, 34)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(213, 243)
        Me.Panel1.TabIndex = 32
        '
        'btn_LMGeneralSave
        '
        Me.btn_LMGeneralSave.Location = New System.Drawing.Point(133, 213)
        Me.btn_LMGeneralSave.Name = "btn_LMGeneralSave"
        Me.btn_LMGeneralSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMGeneralSave.TabIndex = 40
        Me.btn_LMGeneralSave.Text = "Save"
        Me.btn_LMGeneralSave.UseVisualStyleBackColor = True
        '
        'rdb_LMEmissionsVCancel
        '
        Me.rdb_LMEmissionsVCancel.AutoSize = True
        Me.rdb_LMEmissionsVCancel.Checked = True
        Me.rdb_LMEmissionsVCancel.Location = New System.Drawing.Point(133, 129)
        Me.rdb_LMEmissionsVCancel.Name = "rdb_LMEmissionsVCancel"
        Me.rdb_LMEmissionsVCancel.Size = New System.Drawing.Size(58, 17)
        Me.rdb_LMEmissionsVCancel.TabIndex = 39
        Me.rdb_LMEmissionsVCancel.TabStop = True
        Me.rdb_LMEmissionsVCancel.Text = "Cancel"
        Me.rdb_LMEmissionsVCancel.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(9, 156)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(92, 13)
        Me.Label35.TabIndex = 38
        Me.Label35.Text = "Emissions (ton)"
        '
        'txt_LMEmissionsChoice
        '
        Me.txt_LMEmissionsChoice.Location = New System.Drawing.Point(12, 177)
        Me.txt_LMEmissionsChoice.Name = "txt_LMEmissionsChoice"
        Me.txt_LMEmissionsChoice.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMEmissionsChoice.TabIndex = 37
        '
        'rdb_LMEmissionsVariations
        '
        Me.rdb_LMEmissionsVariations.AutoSize = True
        Me.rdb_LMEmissionsVariations.Location = New System.Drawing.Point(11, 129)
        Me.rdb_LMEmissionsVariations.Name = "rdb_LMEmissionsVariations"
        Me.rdb_LMEmissionsVariations.Size = New System.Drawing.Size(115, 17)
        Me.rdb_LMEmissionsVariations.TabIndex = 35
        Me.rdb_LMEmissionsVariations.Text = "Emissions Variation"
        Me.rdb_LMEmissionsVariations.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 67)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(194, 13)
        Me.Label34.TabIndex = 34
        Me.Label34.Text = "Emissions allowance cost (€/ton)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 10)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(109, 13)
        Me.Label33.TabIndex = 33
        Me.Label33.Text = "Discount Rate (%)"
        '
        'txt_LMEmissionsCost
        '
        Me.txt_LMEmissionsCost.Location = New System.Drawing.Point(11, 93)
        Me.txt_LMEmissionsCost.Name = "txt_LMEmissionsCost"
        Me.txt_LMEmissionsCost.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMEmissionsCost.TabIndex = 1
        '
        'txt_LMDiscountRate
        '
        Me.txt_LMDiscountRate.Location = New System.Drawing.Point(12, 34)
        Me.txt_LMDiscountRate.Name = "txt_LMDiscountRate"
        Me.txt_LMDiscountRate.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMDiscountRate.TabIndex = 0
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Transparent
        Me.TabPage9.Controls.Add(Me.Panel16)
        Me.TabPage9.Controls.Add(Me.Panel14)
        Me.TabPage9.Controls.Add(Me.Panel13)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(996, 633)
        Me.TabPage9.TabIndex = 6
        Me.TabPage9.Text = "Overall View"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.LightGray
        Me.Panel16.Controls.Add(Me.btn_LMInstalledCapacityImport)
        Me.Panel16.Controls.Add(Me.Label16)
        Me.Panel16.Controls.Add(Me.btn_LMAllInstalledCapacityClear)
        Me.Panel16.Controls.Add(Me.btn_LMAllInstalledCapacitySave)
        Me.Panel16.Controls.Add(Me.Label26)
        Me.Panel16.Controls.Add(Me.dgv_LMAllInstalledCapacity)
        Me.Panel16.Location = New System.Drawing.Point(552, 6)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(422, 315)
        Me.Panel16.TabIndex = 42
        '
        'btn_LMInstalledCapacityImport
        '
        Me.btn_LMInstalledCapacityImport.Location = New System.Drawing.Point(12, 285)
        Me.btn_LMInstalledCapacityImport.Name = "btn_LMInstalledCapacityImport"
        Me.btn_LMInstalledCapacityImport.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMInstalledCapacityImport.TabIndex = 41
        Me.btn_LMInstalledCapacityImport.Text = "Import"
        Me.btn_LMInstalledCapacityImport.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(9, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 13)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Existent units "
        '
        'btn_LMAllInstalledCapacityClear
        '
        Me.btn_LMAllInstalledCapacityClear.Location = New System.Drawing.Point(344, 285)
        Me.btn_LMAllInstalledCapacityClear.Name = "btn_LMAllInstalledCapacityClear"
        Me.btn_LMAllInstalledCapacityClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMAllInstalledCapacityClear.TabIndex = 39
        Me.btn_LMAllInstalledCapacityClear.Text = "Clear"
        Me.btn_LMAllInstalledCapacityClear.UseVisualStyleBackColor = True
        '
        'btn_LMAllInstalledCapacitySave
        '
        Me.btn_LMAllInstalledCapacitySave.Location = New System.Drawing.Point(262, 285)
        Me.btn_LMAllInstalledCapacitySave.Name = "btn_LMAllInstalledCapacitySave"
        Me.btn_LMAllInstalledCapacitySave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMAllInstalledCapacitySave.TabIndex = 38
        Me.btn_LMAllInstalledCapacitySave.Text = "Save"
        Me.btn_LMAllInstalledCapacitySave.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(9, 25)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(214, 13)
        Me.Label26.TabIndex = 37
        Me.Label26.Text = "Power Units Installed Capacity (MW)"
        '
        'dgv_LMAllInstalledCapacity
        '
        Me.dgv_LMAllInstalledCapacity.AllowUserToAddRows = False
        Me.dgv_LMAllInstalledCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMAllInstalledCapacity.Location = New System.Drawing.Point(12, 41)
        Me.dgv_LMAllInstalledCapacity.Name = "dgv_LMAllInstalledCapacity"
        Me.dgv_LMAllInstalledCapacity.RowHeadersVisible = False
        Me.dgv_LMAllInstalledCapacity.Size = New System.Drawing.Size(407, 238)
        Me.dgv_LMAllInstalledCapacity.TabIndex = 36
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.LightGray
        Me.Panel14.Controls.Add(Me.btn_LMFuelCostsImport)
        Me.Panel14.Controls.Add(Me.btn_LMAllUnitsVariableCostsClear)
        Me.Panel14.Controls.Add(Me.btn_LMAllUnitsVariableCostsSave)
        Me.Panel14.Controls.Add(Me.btn_LMAllUnitsCo2CostsClear)
        Me.Panel14.Controls.Add(Me.btn_LMAllUnitsCo2CostsSave)
        Me.Panel14.Controls.Add(Me.btn_LMAllUnitsFuelCostsClear)
        Me.Panel14.Controls.Add(Me.btn_LMAllUnitsFuelCostsSave)
        Me.Panel14.Controls.Add(Me.Label11)
        Me.Panel14.Controls.Add(Me.dgv_LMCO2Costs)
        Me.Panel14.Controls.Add(Me.dgv_LMVOeMCosts)
        Me.Panel14.Controls.Add(Me.Label14)
        Me.Panel14.Controls.Add(Me.Label15)
        Me.Panel14.Controls.Add(Me.Label23)
        Me.Panel14.Controls.Add(Me.dgv_LMFuelCosts)
        Me.Panel14.Location = New System.Drawing.Point(23, 327)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(951, 303)
        Me.Panel14.TabIndex = 41
        '
        'btn_LMFuelCostsImport
        '
        Me.btn_LMFuelCostsImport.Location = New System.Drawing.Point(541, 276)
        Me.btn_LMFuelCostsImport.Name = "btn_LMFuelCostsImport"
        Me.btn_LMFuelCostsImport.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMFuelCostsImport.TabIndex = 42
        Me.btn_LMFuelCostsImport.Text = "Import"
        Me.btn_LMFuelCostsImport.UseVisualStyleBackColor = True
        '
        'btn_LMAllUnitsVariableCostsClear
        '
        Me.btn_LMAllUnitsVariableCostsClear.Location = New System.Drawing.Point(180, 276)
        Me.btn_LMAllUnitsVariableCostsClear.Name = "btn_LMAllUnitsVariableCostsClear"
        Me.btn_LMAllUnitsVariableCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMAllUnitsVariableCostsClear.TabIndex = 41
        Me.btn_LMAllUnitsVariableCostsClear.Text = "Clear"
        Me.btn_LMAllUnitsVariableCostsClear.UseVisualStyleBackColor = True
        '
        'btn_LMAllUnitsVariableCostsSave
        '
        Me.btn_LMAllUnitsVariableCostsSave.Location = New System.Drawing.Point(98, 276)
        Me.btn_LMAllUnitsVariableCostsSave.Name = "btn_LMAllUnitsVariableCostsSave"
        Me.btn_LMAllUnitsVariableCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMAllUnitsVariableCostsSave.TabIndex = 40
        Me.btn_LMAllUnitsVariableCostsSave.Text = "Save"
        Me.btn_LMAllUnitsVariableCostsSave.UseVisualStyleBackColor = True
        '
        'btn_LMAllUnitsCo2CostsClear
        '
        Me.btn_LMAllUnitsCo2CostsClear.Location = New System.Drawing.Point(438, 276)
        Me.btn_LMAllUnitsCo2CostsClear.Name = "btn_LMAllUnitsCo2CostsClear"
        Me.btn_LMAllUnitsCo2CostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMAllUnitsCo2CostsClear.TabIndex = 39
        Me.btn_LMAllUnitsCo2CostsClear.Text = "Clear"
        Me.btn_LMAllUnitsCo2CostsClear.UseVisualStyleBackColor = True
        '
        'btn_LMAllUnitsCo2CostsSave
        '
        Me.btn_LMAllUnitsCo2CostsSave.Location = New System.Drawing.Point(356, 276)
        Me.btn_LMAllUnitsCo2CostsSave.Name = "btn_LMAllUnitsCo2CostsSave"
        Me.btn_LMAllUnitsCo2CostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMAllUnitsCo2CostsSave.TabIndex = 38
        Me.btn_LMAllUnitsCo2CostsSave.Text = "Save"
        Me.btn_LMAllUnitsCo2CostsSave.UseVisualStyleBackColor = True
        '
        'btn_LMAllUnitsFuelCostsClear
        '
        Me.btn_LMAllUnitsFuelCostsClear.Location = New System.Drawing.Point(873, 276)
        Me.btn_LMAllUnitsFuelCostsClear.Name = "btn_LMAllUnitsFuelCostsClear"
        Me.btn_LMAllUnitsFuelCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMAllUnitsFuelCostsClear.TabIndex = 37
        Me.btn_LMAllUnitsFuelCostsClear.Text = "Clear"
        Me.btn_LMAllUnitsFuelCostsClear.UseVisualStyleBackColor = True
        '
        'btn_LMAllUnitsFuelCostsSave
        '
        Me.btn_LMAllUnitsFuelCostsSave.Location = New System.Drawing.Point(791, 276)
        Me.btn_LMAllUnitsFuelCostsSave.Name = "btn_LMAllUnitsFuelCostsSave"
        Me.btn_LMAllUnitsFuelCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMAllUnitsFuelCostsSave.TabIndex = 36
        Me.btn_LMAllUnitsFuelCostsSave.Text = "Save"
        Me.btn_LMAllUnitsFuelCostsSave.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "All Units"
        '
        'dgv_LMCO2Costs
        '
        Me.dgv_LMCO2Costs.AllowUserToAddRows = False
        Me.dgv_LMCO2Costs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMCO2Costs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column59, Me.DataGridViewTextBoxColumn10})
        Me.dgv_LMCO2Costs.Location = New System.Drawing.Point(269, 39)
        Me.dgv_LMCO2Costs.Name = "dgv_LMCO2Costs"
        Me.dgv_LMCO2Costs.RowHeadersVisible = False
        Me.dgv_LMCO2Costs.Size = New System.Drawing.Size(244, 231)
        Me.dgv_LMCO2Costs.TabIndex = 28
        '
        'Column59
        '
        Me.Column59.HeaderText = "Units"
        Me.Column59.Name = "Column59"
        Me.Column59.Width = 120
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 120
        '
        'dgv_LMVOeMCosts
        '
        Me.dgv_LMVOeMCosts.AllowUserToAddRows = False
        Me.dgv_LMVOeMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMVOeMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column57, Me.DataGridViewTextBoxColumn9})
        Me.dgv_LMVOeMCosts.Location = New System.Drawing.Point(11, 39)
        Me.dgv_LMVOeMCosts.Name = "dgv_LMVOeMCosts"
        Me.dgv_LMVOeMCosts.RowHeadersVisible = False
        Me.dgv_LMVOeMCosts.Size = New System.Drawing.Size(244, 231)
        Me.dgv_LMVOeMCosts.TabIndex = 23
        '
        'Column57
        '
        Me.Column57.HeaderText = "Units"
        Me.Column57.Name = "Column57"
        Me.Column57.Width = 120
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 120
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(165, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Variable O&M Costs (€/MWh)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(266, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(178, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "CO2 emissions costs (t/MWh) "
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(538, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 13)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "Fuel Costs (€/MWh)"
        '
        'dgv_LMFuelCosts
        '
        Me.dgv_LMFuelCosts.AllowUserToAddRows = False
        Me.dgv_LMFuelCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMFuelCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column60})
        Me.dgv_LMFuelCosts.Location = New System.Drawing.Point(541, 39)
        Me.dgv_LMFuelCosts.Name = "dgv_LMFuelCosts"
        Me.dgv_LMFuelCosts.RowHeadersVisible = False
        Me.dgv_LMFuelCosts.Size = New System.Drawing.Size(407, 231)
        Me.dgv_LMFuelCosts.TabIndex = 34
        '
        'Column60
        '
        Me.Column60.HeaderText = "Year"
        Me.Column60.Name = "Column60"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.LightGray
        Me.Panel13.Controls.Add(Me.btn_LMNewUnitsInvestmentCostsClear)
        Me.Panel13.Controls.Add(Me.btn_LMNewUnitsInvestmentCostsSave)
        Me.Panel13.Controls.Add(Me.btn_LMNewUnitsFixedCostsClear)
        Me.Panel13.Controls.Add(Me.btn_LMNewUnitsFixedCostsSave)
        Me.Panel13.Controls.Add(Me.Label51)
        Me.Panel13.Controls.Add(Me.dgv_LMFOeMCosts)
        Me.Panel13.Controls.Add(Me.dgv_LMInvestmentCosts)
        Me.Panel13.Controls.Add(Me.Label10)
        Me.Panel13.Controls.Add(Me.Label13)
        Me.Panel13.Location = New System.Drawing.Point(23, 6)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(523, 315)
        Me.Panel13.TabIndex = 40
        '
        'btn_LMNewUnitsInvestmentCostsClear
        '
        Me.btn_LMNewUnitsInvestmentCostsClear.Location = New System.Drawing.Point(180, 285)
        Me.btn_LMNewUnitsInvestmentCostsClear.Name = "btn_LMNewUnitsInvestmentCostsClear"
        Me.btn_LMNewUnitsInvestmentCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMNewUnitsInvestmentCostsClear.TabIndex = 31
        Me.btn_LMNewUnitsInvestmentCostsClear.Text = "Clear"
        Me.btn_LMNewUnitsInvestmentCostsClear.UseVisualStyleBackColor = True
        '
        'btn_LMNewUnitsInvestmentCostsSave
        '
        Me.btn_LMNewUnitsInvestmentCostsSave.Location = New System.Drawing.Point(98, 285)
        Me.btn_LMNewUnitsInvestmentCostsSave.Name = "btn_LMNewUnitsInvestmentCostsSave"
        Me.btn_LMNewUnitsInvestmentCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMNewUnitsInvestmentCostsSave.TabIndex = 30
        Me.btn_LMNewUnitsInvestmentCostsSave.Text = "Save"
        Me.btn_LMNewUnitsInvestmentCostsSave.UseVisualStyleBackColor = True
        '
        'btn_LMNewUnitsFixedCostsClear
        '
        Me.btn_LMNewUnitsFixedCostsClear.Location = New System.Drawing.Point(439, 285)
        Me.btn_LMNewUnitsFixedCostsClear.Name = "btn_LMNewUnitsFixedCostsClear"
        Me.btn_LMNewUnitsFixedCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMNewUnitsFixedCostsClear.TabIndex = 29
        Me.btn_LMNewUnitsFixedCostsClear.Text = "Clear"
        Me.btn_LMNewUnitsFixedCostsClear.UseVisualStyleBackColor = True
        '
        'btn_LMNewUnitsFixedCostsSave
        '
        Me.btn_LMNewUnitsFixedCostsSave.Location = New System.Drawing.Point(359, 285)
        Me.btn_LMNewUnitsFixedCostsSave.Name = "btn_LMNewUnitsFixedCostsSave"
        Me.btn_LMNewUnitsFixedCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMNewUnitsFixedCostsSave.TabIndex = 28
        Me.btn_LMNewUnitsFixedCostsSave.Text = "Save"
        Me.btn_LMNewUnitsFixedCostsSave.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(8, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(67, 13)
        Me.Label51.TabIndex = 27
        Me.Label51.Text = "New units "
        '
        'dgv_LMFOeMCosts
        '
        Me.dgv_LMFOeMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMFOeMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column54, Me.DataGridViewTextBoxColumn8})
        Me.dgv_LMFOeMCosts.Location = New System.Drawing.Point(269, 41)
        Me.dgv_LMFOeMCosts.Name = "dgv_LMFOeMCosts"
        Me.dgv_LMFOeMCosts.RowHeadersVisible = False
        Me.dgv_LMFOeMCosts.Size = New System.Drawing.Size(245, 238)
        Me.dgv_LMFOeMCosts.TabIndex = 22
        '
        'Column54
        '
        Me.Column54.HeaderText = "Name"
        Me.Column54.Name = "Column54"
        Me.Column54.Width = 120
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 120
        '
        'dgv_LMInvestmentCosts
        '
        Me.dgv_LMInvestmentCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMInvestmentCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column53, Me.Column10})
        Me.dgv_LMInvestmentCosts.Location = New System.Drawing.Point(11, 41)
        Me.dgv_LMInvestmentCosts.Name = "dgv_LMInvestmentCosts"
        Me.dgv_LMInvestmentCosts.RowHeadersVisible = False
        Me.dgv_LMInvestmentCosts.Size = New System.Drawing.Size(244, 238)
        Me.dgv_LMInvestmentCosts.TabIndex = 20
        '
        'Column53
        '
        Me.Column53.HeaderText = "Name"
        Me.Column53.Name = "Column53"
        Me.Column53.Width = 120
        '
        'Column10
        '
        Me.Column10.HeaderText = "Cost"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 120
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(151, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Investment Costs (€/MW)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(266, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(142, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Fixed O&M Costs (€/MW)"
        '
        'btn_LMtab2back
        '
        Me.btn_LMtab2back.Location = New System.Drawing.Point(911, 665)
        Me.btn_LMtab2back.Name = "btn_LMtab2back"
        Me.btn_LMtab2back.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMtab2back.TabIndex = 2
        Me.btn_LMtab2back.Text = "Back"
        Me.btn_LMtab2back.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Panel10)
        Me.TabPage1.Controls.Add(Me.Panel9)
        Me.TabPage1.Controls.Add(Me.Panel8)
        Me.TabPage1.Controls.Add(Me.btn_LMtab1back)
        Me.TabPage1.Controls.Add(Me.Panel_LMdate)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1010, 665)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Model Elements Id"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.cs_strategic_41
        Me.PictureBox1.Location = New System.Drawing.Point(309, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(603, 159)
        Me.PictureBox1.TabIndex = 41
        Me.PictureBox1.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.LightGray
        Me.Panel10.Controls.Add(Me.btn_LMAllUnitsSave)
        Me.Panel10.Controls.Add(Me.btn_LMAllUnitsValidate)
        Me.Panel10.Controls.Add(Me.dgv_LMAllUnits)
        Me.Panel10.Controls.Add(Me.lbl_LMAllUnits)
        Me.Panel10.Location = New System.Drawing.Point(62, 207)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(179, 434)
        Me.Panel10.TabIndex = 40
        '
        'btn_LMAllUnitsSave
        '
        Me.btn_LMAllUnitsSave.Location = New System.Drawing.Point(17, 379)
        Me.btn_LMAllUnitsSave.Name = "btn_LMAllUnitsSave"
        Me.btn_LMAllUnitsSave.Size = New System.Drawing.Size(144, 23)
        Me.btn_LMAllUnitsSave.TabIndex = 30
        Me.btn_LMAllUnitsSave.Text = "Save"
        Me.btn_LMAllUnitsSave.UseVisualStyleBackColor = True
        '
        'btn_LMAllUnitsValidate
        '
        Me.btn_LMAllUnitsValidate.Location = New System.Drawing.Point(17, 404)
        Me.btn_LMAllUnitsValidate.Name = "btn_LMAllUnitsValidate"
        Me.btn_LMAllUnitsValidate.Size = New System.Drawing.Size(144, 23)
        Me.btn_LMAllUnitsValidate.TabIndex = 29
        Me.btn_LMAllUnitsValidate.Text = "Units Validations"
        Me.btn_LMAllUnitsValidate.UseVisualStyleBackColor = True
        '
        'dgv_LMAllUnits
        '
        Me.dgv_LMAllUnits.AllowUserToAddRows = False
        Me.dgv_LMAllUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMAllUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4})
        Me.dgv_LMAllUnits.Location = New System.Drawing.Point(17, 22)
        Me.dgv_LMAllUnits.Name = "dgv_LMAllUnits"
        Me.dgv_LMAllUnits.RowHeadersVisible = False
        Me.dgv_LMAllUnits.Size = New System.Drawing.Size(144, 351)
        Me.dgv_LMAllUnits.TabIndex = 9
        '
        'Column4
        '
        Me.Column4.HeaderText = "Name"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 140
        '
        'lbl_LMAllUnits
        '
        Me.lbl_LMAllUnits.AutoSize = True
        Me.lbl_LMAllUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lbl_LMAllUnits.Location = New System.Drawing.Point(14, 0)
        Me.lbl_LMAllUnits.Name = "lbl_LMAllUnits"
        Me.lbl_LMAllUnits.Size = New System.Drawing.Size(58, 13)
        Me.lbl_LMAllUnits.TabIndex = 11
        Me.lbl_LMAllUnits.Text = "All Units "
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.LightGray
        Me.Panel9.Controls.Add(Me.Label36)
        Me.Panel9.Controls.Add(Me.dgv_LMNewPumpUnits)
        Me.Panel9.Controls.Add(Me.btn_LMNewunitsRemoveRow)
        Me.Panel9.Controls.Add(Me.Label47)
        Me.Panel9.Controls.Add(Me.btn_LMNewUnitsSave)
        Me.Panel9.Controls.Add(Me.dgv_LMNewWindUnits)
        Me.Panel9.Controls.Add(Me.dgv_LMNewHydroUnits)
        Me.Panel9.Controls.Add(Me.dgv_LMNewThermalUnits)
        Me.Panel9.Controls.Add(Me.lbl_LMNewthermlUnits)
        Me.Panel9.Controls.Add(Me.lbl_LMNewHydroUnits)
        Me.Panel9.Controls.Add(Me.lbl_LMNewWindUnits)
        Me.Panel9.Location = New System.Drawing.Point(275, 191)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(637, 227)
        Me.Panel9.TabIndex = 39
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label36.Location = New System.Drawing.Point(483, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(127, 13)
        Me.Label36.TabIndex = 30
        Me.Label36.Text = "Pumping Power Units"
        '
        'dgv_LMNewPumpUnits
        '
        Me.dgv_LMNewPumpUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMNewPumpUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12})
        Me.dgv_LMNewPumpUnits.Location = New System.Drawing.Point(486, 40)
        Me.dgv_LMNewPumpUnits.Name = "dgv_LMNewPumpUnits"
        Me.dgv_LMNewPumpUnits.RowHeadersVisible = False
        Me.dgv_LMNewPumpUnits.Size = New System.Drawing.Size(144, 150)
        Me.dgv_LMNewPumpUnits.TabIndex = 29
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 140
        '
        'btn_LMNewunitsRemoveRow
        '
        Me.btn_LMNewunitsRemoveRow.Location = New System.Drawing.Point(81, 195)
        Me.btn_LMNewunitsRemoveRow.Name = "btn_LMNewunitsRemoveRow"
        Me.btn_LMNewunitsRemoveRow.Size = New System.Drawing.Size(101, 23)
        Me.btn_LMNewunitsRemoveRow.TabIndex = 28
        Me.btn_LMNewunitsRemoveRow.Text = "Remove Row"
        Me.btn_LMNewunitsRemoveRow.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label47.Location = New System.Drawing.Point(25, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(104, 13)
        Me.Label47.TabIndex = 27
        Me.Label47.Text = "New Power Units"
        '
        'btn_LMNewUnitsSave
        '
        Me.btn_LMNewUnitsSave.Location = New System.Drawing.Point(555, 195)
        Me.btn_LMNewUnitsSave.Name = "btn_LMNewUnitsSave"
        Me.btn_LMNewUnitsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMNewUnitsSave.TabIndex = 25
        Me.btn_LMNewUnitsSave.Text = "Save"
        Me.btn_LMNewUnitsSave.UseVisualStyleBackColor = True
        '
        'dgv_LMNewWindUnits
        '
        Me.dgv_LMNewWindUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMNewWindUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.dgv_LMNewWindUnits.Location = New System.Drawing.Point(337, 39)
        Me.dgv_LMNewWindUnits.Name = "dgv_LMNewWindUnits"
        Me.dgv_LMNewWindUnits.RowHeadersVisible = False
        Me.dgv_LMNewWindUnits.Size = New System.Drawing.Size(143, 150)
        Me.dgv_LMNewWindUnits.TabIndex = 23
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 140
        '
        'dgv_LMNewHydroUnits
        '
        Me.dgv_LMNewHydroUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMNewHydroUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7})
        Me.dgv_LMNewHydroUnits.Location = New System.Drawing.Point(188, 39)
        Me.dgv_LMNewHydroUnits.Name = "dgv_LMNewHydroUnits"
        Me.dgv_LMNewHydroUnits.RowHeadersVisible = False
        Me.dgv_LMNewHydroUnits.Size = New System.Drawing.Size(143, 150)
        Me.dgv_LMNewHydroUnits.TabIndex = 13
        '
        'Column7
        '
        Me.Column7.HeaderText = "Name"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 140
        '
        'dgv_LMNewThermalUnits
        '
        Me.dgv_LMNewThermalUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMNewThermalUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column61, Me.Column5})
        Me.dgv_LMNewThermalUnits.Location = New System.Drawing.Point(6, 40)
        Me.dgv_LMNewThermalUnits.Name = "dgv_LMNewThermalUnits"
        Me.dgv_LMNewThermalUnits.RowHeadersVisible = False
        Me.dgv_LMNewThermalUnits.Size = New System.Drawing.Size(176, 150)
        Me.dgv_LMNewThermalUnits.TabIndex = 16
        '
        'Column61
        '
        Me.Column61.HeaderText = ""
        Me.Column61.Name = "Column61"
        Me.Column61.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column61.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column61.Width = 30
        '
        'Column5
        '
        Me.Column5.HeaderText = "Name"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 143
        '
        'lbl_LMNewthermlUnits
        '
        Me.lbl_LMNewthermlUnits.AutoSize = True
        Me.lbl_LMNewthermlUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lbl_LMNewthermlUnits.Location = New System.Drawing.Point(3, 24)
        Me.lbl_LMNewthermlUnits.Name = "lbl_LMNewthermlUnits"
        Me.lbl_LMNewthermlUnits.Size = New System.Drawing.Size(124, 13)
        Me.lbl_LMNewthermlUnits.TabIndex = 17
        Me.lbl_LMNewthermlUnits.Text = "Thermal Power Units"
        '
        'lbl_LMNewHydroUnits
        '
        Me.lbl_LMNewHydroUnits.AutoSize = True
        Me.lbl_LMNewHydroUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lbl_LMNewHydroUnits.Location = New System.Drawing.Point(185, 24)
        Me.lbl_LMNewHydroUnits.Name = "lbl_LMNewHydroUnits"
        Me.lbl_LMNewHydroUnits.Size = New System.Drawing.Size(112, 13)
        Me.lbl_LMNewHydroUnits.TabIndex = 19
        Me.lbl_LMNewHydroUnits.Text = "Hydro Power Units"
        '
        'lbl_LMNewWindUnits
        '
        Me.lbl_LMNewWindUnits.AutoSize = True
        Me.lbl_LMNewWindUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lbl_LMNewWindUnits.Location = New System.Drawing.Point(334, 24)
        Me.lbl_LMNewWindUnits.Name = "lbl_LMNewWindUnits"
        Me.lbl_LMNewWindUnits.Size = New System.Drawing.Size(108, 13)
        Me.lbl_LMNewWindUnits.TabIndex = 24
        Me.lbl_LMNewWindUnits.Text = "Wind Power Units"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.LightGray
        Me.Panel8.Controls.Add(Me.Label32)
        Me.Panel8.Controls.Add(Me.dgv_LMExistentPumpUnits)
        Me.Panel8.Controls.Add(Me.btn_LMExistentunitsRemoveRow)
        Me.Panel8.Controls.Add(Me.Label50)
        Me.Panel8.Controls.Add(Me.btn_LMExistentUnitsSave)
        Me.Panel8.Controls.Add(Me.dgv_LMExistentThermalUnits)
        Me.Panel8.Controls.Add(Me.dgv_LMExistentHydroUnits)
        Me.Panel8.Controls.Add(Me.lbl_LMExistentthermlUnits)
        Me.Panel8.Controls.Add(Me.lbl_LMExistentHydroUnits)
        Me.Panel8.Controls.Add(Me.dgv_LMExistentWindUnits)
        Me.Panel8.Controls.Add(Me.Label4)
        Me.Panel8.Location = New System.Drawing.Point(275, 424)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(637, 228)
        Me.Panel8.TabIndex = 38
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label32.Location = New System.Drawing.Point(483, 22)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(127, 13)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "Pumping Power Units"
        '
        'dgv_LMExistentPumpUnits
        '
        Me.dgv_LMExistentPumpUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMExistentPumpUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13})
        Me.dgv_LMExistentPumpUnits.Location = New System.Drawing.Point(486, 38)
        Me.dgv_LMExistentPumpUnits.Name = "dgv_LMExistentPumpUnits"
        Me.dgv_LMExistentPumpUnits.RowHeadersVisible = False
        Me.dgv_LMExistentPumpUnits.Size = New System.Drawing.Size(144, 150)
        Me.dgv_LMExistentPumpUnits.TabIndex = 42
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 140
        '
        'btn_LMExistentunitsRemoveRow
        '
        Me.btn_LMExistentunitsRemoveRow.Location = New System.Drawing.Point(81, 194)
        Me.btn_LMExistentunitsRemoveRow.Name = "btn_LMExistentunitsRemoveRow"
        Me.btn_LMExistentunitsRemoveRow.Size = New System.Drawing.Size(101, 23)
        Me.btn_LMExistentunitsRemoveRow.TabIndex = 41
        Me.btn_LMExistentunitsRemoveRow.Text = "Remove Row"
        Me.btn_LMExistentunitsRemoveRow.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label50.Location = New System.Drawing.Point(25, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(124, 13)
        Me.Label50.TabIndex = 40
        Me.Label50.Text = "Existent Power Units"
        '
        'btn_LMExistentUnitsSave
        '
        Me.btn_LMExistentUnitsSave.Location = New System.Drawing.Point(555, 194)
        Me.btn_LMExistentUnitsSave.Name = "btn_LMExistentUnitsSave"
        Me.btn_LMExistentUnitsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMExistentUnitsSave.TabIndex = 27
        Me.btn_LMExistentUnitsSave.Text = "Save"
        Me.btn_LMExistentUnitsSave.UseVisualStyleBackColor = True
        '
        'dgv_LMExistentThermalUnits
        '
        Me.dgv_LMExistentThermalUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMExistentThermalUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column64, Me.Column6})
        Me.dgv_LMExistentThermalUnits.Location = New System.Drawing.Point(6, 38)
        Me.dgv_LMExistentThermalUnits.Name = "dgv_LMExistentThermalUnits"
        Me.dgv_LMExistentThermalUnits.RowHeadersVisible = False
        Me.dgv_LMExistentThermalUnits.Size = New System.Drawing.Size(176, 150)
        Me.dgv_LMExistentThermalUnits.TabIndex = 15
        '
        'Column64
        '
        Me.Column64.HeaderText = ""
        Me.Column64.Name = "Column64"
        Me.Column64.Width = 30
        '
        'Column6
        '
        Me.Column6.HeaderText = "Name"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 143
        '
        'dgv_LMExistentHydroUnits
        '
        Me.dgv_LMExistentHydroUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMExistentHydroUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8})
        Me.dgv_LMExistentHydroUnits.Location = New System.Drawing.Point(188, 38)
        Me.dgv_LMExistentHydroUnits.Name = "dgv_LMExistentHydroUnits"
        Me.dgv_LMExistentHydroUnits.RowHeadersVisible = False
        Me.dgv_LMExistentHydroUnits.Size = New System.Drawing.Size(143, 150)
        Me.dgv_LMExistentHydroUnits.TabIndex = 12
        '
        'Column8
        '
        Me.Column8.HeaderText = "Name"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 140
        '
        'lbl_LMExistentthermlUnits
        '
        Me.lbl_LMExistentthermlUnits.AutoSize = True
        Me.lbl_LMExistentthermlUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lbl_LMExistentthermlUnits.Location = New System.Drawing.Point(3, 22)
        Me.lbl_LMExistentthermlUnits.Name = "lbl_LMExistentthermlUnits"
        Me.lbl_LMExistentthermlUnits.Size = New System.Drawing.Size(124, 13)
        Me.lbl_LMExistentthermlUnits.TabIndex = 18
        Me.lbl_LMExistentthermlUnits.Text = "Thermal Power Units"
        '
        'lbl_LMExistentHydroUnits
        '
        Me.lbl_LMExistentHydroUnits.AutoSize = True
        Me.lbl_LMExistentHydroUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lbl_LMExistentHydroUnits.Location = New System.Drawing.Point(185, 22)
        Me.lbl_LMExistentHydroUnits.Name = "lbl_LMExistentHydroUnits"
        Me.lbl_LMExistentHydroUnits.Size = New System.Drawing.Size(112, 13)
        Me.lbl_LMExistentHydroUnits.TabIndex = 20
        Me.lbl_LMExistentHydroUnits.Text = "Hydro Power Units"
        '
        'dgv_LMExistentWindUnits
        '
        Me.dgv_LMExistentWindUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_LMExistentWindUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.dgv_LMExistentWindUnits.Location = New System.Drawing.Point(337, 38)
        Me.dgv_LMExistentWindUnits.Name = "dgv_LMExistentWindUnits"
        Me.dgv_LMExistentWindUnits.RowHeadersVisible = False
        Me.dgv_LMExistentWindUnits.Size = New System.Drawing.Size(143, 150)
        Me.dgv_LMExistentWindUnits.TabIndex = 22
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 140
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.Location = New System.Drawing.Point(334, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 13)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Wind Power Units"
        '
        'btn_LMtab1back
        '
        Me.btn_LMtab1back.Location = New System.Drawing.Point(932, 629)
        Me.btn_LMtab1back.Name = "btn_LMtab1back"
        Me.btn_LMtab1back.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMtab1back.TabIndex = 7
        Me.btn_LMtab1back.Text = "Back"
        Me.btn_LMtab1back.UseVisualStyleBackColor = True
        '
        'Panel_LMdate
        '
        Me.Panel_LMdate.BackColor = System.Drawing.Color.LightGray
        Me.Panel_LMdate.Controls.Add(Me.btn_LMHorizontimeSave)
        Me.Panel_LMdate.Controls.Add(Me.NumericLMHorizonEnd)
        Me.Panel_LMdate.Controls.Add(Me.Label3)
        Me.Panel_LMdate.Controls.Add(Me.NumericLMHorizonStart)
        Me.Panel_LMdate.Controls.Add(Me.Label1)
        Me.Panel_LMdate.Controls.Add(Me.TextBox1)
        Me.Panel_LMdate.Controls.Add(Me.lbl_LMenddate)
        Me.Panel_LMdate.Controls.Add(Me.Label2)
        Me.Panel_LMdate.Controls.Add(Me.lbl_LMstartdate)
        Me.Panel_LMdate.Controls.Add(Me.lbl_LMdate)
        Me.Panel_LMdate.Location = New System.Drawing.Point(32, 13)
        Me.Panel_LMdate.Name = "Panel_LMdate"
        Me.Panel_LMdate.Size = New System.Drawing.Size(265, 172)
        Me.Panel_LMdate.TabIndex = 0
        '
        'btn_LMHorizontimeSave
        '
        Me.btn_LMHorizontimeSave.Location = New System.Drawing.Point(182, 140)
        Me.btn_LMHorizontimeSave.Name = "btn_LMHorizontimeSave"
        Me.btn_LMHorizontimeSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMHorizontimeSave.TabIndex = 40
        Me.btn_LMHorizontimeSave.Text = "Save"
        Me.btn_LMHorizontimeSave.UseVisualStyleBackColor = True
        '
        'NumericLMHorizonEnd
        '
        Me.NumericLMHorizonEnd.Location = New System.Drawing.Point(137, 58)
        Me.NumericLMHorizonEnd.Maximum = New Decimal(New Integer() {2083, 0, 0, 0})
        Me.NumericLMHorizonEnd.Minimum = New Decimal(New Integer() {2023, 0, 0, 0})
        Me.NumericLMHorizonEnd.Name = "NumericLMHorizonEnd"
        Me.NumericLMHorizonEnd.Size = New System.Drawing.Size(120, 20)
        Me.NumericLMHorizonEnd.TabIndex = 39
        Me.NumericLMHorizonEnd.Value = New Decimal(New Integer() {2023, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "(Starting date included)"
        '
        'NumericLMHorizonStart
        '
        Me.NumericLMHorizonStart.Location = New System.Drawing.Point(6, 58)
        Me.NumericLMHorizonStart.Maximum = New Decimal(New Integer() {2074, 0, 0, 0})
        Me.NumericLMHorizonStart.Minimum = New Decimal(New Integer() {2014, 0, 0, 0})
        Me.NumericLMHorizonStart.Name = "NumericLMHorizonStart"
        Me.NumericLMHorizonStart.Size = New System.Drawing.Size(120, 20)
        Me.NumericLMHorizonStart.TabIndex = 38
        Me.NumericLMHorizonStart.Value = New Decimal(New Integer() {2014, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Time Horizon "
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(161, 98)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(67, 20)
        Me.TextBox1.TabIndex = 6
        '
        'lbl_LMenddate
        '
        Me.lbl_LMenddate.AutoSize = True
        Me.lbl_LMenddate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMenddate.Location = New System.Drawing.Point(134, 36)
        Me.lbl_LMenddate.Name = "lbl_LMenddate"
        Me.lbl_LMenddate.Size = New System.Drawing.Size(77, 13)
        Me.lbl_LMenddate.TabIndex = 5
        Me.lbl_LMenddate.Text = "Ending Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 119)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 4
        '
        'lbl_LMstartdate
        '
        Me.lbl_LMstartdate.AutoSize = True
        Me.lbl_LMstartdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMstartdate.Location = New System.Drawing.Point(3, 36)
        Me.lbl_LMstartdate.Name = "lbl_LMstartdate"
        Me.lbl_LMstartdate.Size = New System.Drawing.Size(82, 13)
        Me.lbl_LMstartdate.TabIndex = 3
        Me.lbl_LMstartdate.Text = "Starting Date"
        '
        'lbl_LMdate
        '
        Me.lbl_LMdate.AutoSize = True
        Me.lbl_LMdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMdate.Location = New System.Drawing.Point(15, 0)
        Me.lbl_LMdate.Name = "lbl_LMdate"
        Me.lbl_LMdate.Size = New System.Drawing.Size(170, 13)
        Me.lbl_LMdate.TabIndex = 2
        Me.lbl_LMdate.Text = "Horizon time for the planning"
        '
        'Tab_LongModel
        '
        Me.Tab_LongModel.Controls.Add(Me.TabPage1)
        Me.Tab_LongModel.Controls.Add(Me.TabPage2)
        Me.Tab_LongModel.Controls.Add(Me.TabPage3)
        Me.Tab_LongModel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab_LongModel.Location = New System.Drawing.Point(0, 0)
        Me.Tab_LongModel.Name = "Tab_LongModel"
        Me.Tab_LongModel.SelectedIndex = 0
        Me.Tab_LongModel.Size = New System.Drawing.Size(1018, 691)
        Me.Tab_LongModel.TabIndex = 0
        '
        'Form_LongM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 691)
        Me.Controls.Add(Me.Tab_LongModel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form_LongM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Strategic Electricity Power Planning"
        Me.TabPage3.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.dgv_LMAnnualDemand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.dgv_LMDemand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.dgv_LMSRP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.dgv_LMPumpUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMCorrYears, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMPumpingCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMAllNewHydroUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMNewUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMNewHydroUnitsReservoir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMExistentHydroUnitsReservoir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMAllExistentHydroUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMExistentUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMExpumpingUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMAllHydroUnitsReservoir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.dgv_LMModularCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgv_LMInflows, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.dgv_LMMonthAvailability, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.dgv_LMlifetimeYears, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMSRPInstalledPower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.dgv_LMMonthHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMPeakLoad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.dgv_LMAllInstalledCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.dgv_LMCO2Costs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMVOeMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMFuelCosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.dgv_LMFOeMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMInvestmentCosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.dgv_LMAllUnits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.dgv_LMNewPumpUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMNewWindUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMNewHydroUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMNewThermalUnits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.dgv_LMExistentPumpUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMExistentThermalUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMExistentHydroUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_LMExistentWindUnits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_LMdate.ResumeLayout(False)
        Me.Panel_LMdate.PerformLayout()
        CType(Me.NumericLMHorizonEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericLMHorizonStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_LongModel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
