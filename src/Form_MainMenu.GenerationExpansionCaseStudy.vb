Partial Public Class Form_MainMenu
    Inherits System.Windows.Forms.Form


    Private Sub GenerationExpansionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerationExpansionToolStripMenuItem.Click

        'Long term model
        'List all the thermal units that can be chosen to be built and the ones that are assumed to exist
        Form_LongM.dgv_LMNewThermalUnits.Rows.Clear()
        Form_LongM.dgv_LMNewThermalUnits.Rows.Add()
        Form_LongM.dgv_LMNewThermalUnits.Rows.Add()
        Form_LongM.dgv_LMNewThermalUnits.Rows.Add()
        Form_LongM.dgv_LMNewThermalUnits.Rows.Add()
        Form_LongM.dgv_LMNewThermalUnits.Rows.Add()
        ' In these two thermal grids the unit name goes in column 1, unlike the other lists, which
        ' put it in column 0.
        Form_LongM.dgv_LMNewThermalUnits.Rows(0).Cells(1).Value = "coal_a"
        Form_LongM.dgv_LMNewThermalUnits.Rows(1).Cells(1).Value = "coal_b"
        Form_LongM.dgv_LMNewThermalUnits.Rows(2).Cells(1).Value = "coal_c"
        Form_LongM.dgv_LMNewThermalUnits.Rows(3).Cells(1).Value = "ccgt_a"
        Form_LongM.dgv_LMNewThermalUnits.Rows(4).Cells(1).Value = "ccgt_b"

        Form_LongM.dgv_LMExistentThermalUnits.Rows.Clear()
        Form_LongM.dgv_LMExistentThermalUnits.Rows.Add()
        Form_LongM.dgv_LMExistentThermalUnits.Rows.Add()
        Form_LongM.dgv_LMExistentThermalUnits.Rows(0).Cells(1).Value = "coal"
        Form_LongM.dgv_LMExistentThermalUnits.Rows(1).Cells(1).Value = "ccgt"


        'List all power units (new and already existing)
        Form_LongM.dgv_LMAllUnits.Rows.Clear()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()
        Form_LongM.dgv_LMAllUnits.Rows.Add()


        ' Order is new thermal, existing thermal, wind, then hydro, sixteen units in all. The fuel
        ' cost columns built at the end are taken from this list.
        Form_LongM.dgv_LMAllUnits.Rows(0).Cells(0).Value = "coal_a"
        Form_LongM.dgv_LMAllUnits.Rows(1).Cells(0).Value = "coal_b"
        Form_LongM.dgv_LMAllUnits.Rows(2).Cells(0).Value = "coal_c"
        Form_LongM.dgv_LMAllUnits.Rows(3).Cells(0).Value = "ccgt_a"
        Form_LongM.dgv_LMAllUnits.Rows(4).Cells(0).Value = "ccgt_b"
        Form_LongM.dgv_LMAllUnits.Rows(5).Cells(0).Value = "coal"
        Form_LongM.dgv_LMAllUnits.Rows(6).Cells(0).Value = "ccgt"
        Form_LongM.dgv_LMAllUnits.Rows(7).Cells(0).Value = "Onshore"
        Form_LongM.dgv_LMAllUnits.Rows(8).Cells(0).Value = "Offshore"
        Form_LongM.dgv_LMAllUnits.Rows(9).Cells(0).Value = "Wind"
        Form_LongM.dgv_LMAllUnits.Rows(10).Cells(0).Value = "nlhydro"
        Form_LongM.dgv_LMAllUnits.Rows(11).Cells(0).Value = "elhydro"
        Form_LongM.dgv_LMAllUnits.Rows(12).Cells(0).Value = "nlhydro_fa"
        Form_LongM.dgv_LMAllUnits.Rows(13).Cells(0).Value = "elhydro_fa"
        Form_LongM.dgv_LMAllUnits.Rows(14).Cells(0).Value = "nlhydro_pumping"
        Form_LongM.dgv_LMAllUnits.Rows(15).Cells(0).Value = "elhydro_pumping"


        'List all existing power units to be considered in the model as constraints
        Form_LongM.dgv_LMExistentUnits.Rows.Clear()
        Form_LongM.dgv_LMExistentUnits.Rows.Add()
        Form_LongM.dgv_LMExistentUnits.Rows.Add()
        Form_LongM.dgv_LMExistentUnits.Rows.Add()
        Form_LongM.dgv_LMExistentUnits.Rows.Add()
        Form_LongM.dgv_LMExistentUnits.Rows.Add()
        Form_LongM.dgv_LMExistentUnits.Rows.Add()


        Form_LongM.dgv_LMExistentUnits.Rows(0).Cells(0).Value = "coal"
        Form_LongM.dgv_LMExistentUnits.Rows(1).Cells(0).Value = "ccgt"
        Form_LongM.dgv_LMExistentUnits.Rows(2).Cells(0).Value = "elhydro"
        Form_LongM.dgv_LMExistentUnits.Rows(3).Cells(0).Value = "elhydro_fa"
        Form_LongM.dgv_LMExistentUnits.Rows(4).Cells(0).Value = "elhydro_pumping"
        Form_LongM.dgv_LMExistentUnits.Rows(5).Cells(0).Value = "wind"


        'List all Hydro Power plants to be constructed
        Form_LongM.dgv_LMAllNewHydroUnits.Rows.Clear()
        Form_LongM.dgv_LMAllNewHydroUnits.Rows.Add()
        Form_LongM.dgv_LMAllNewHydroUnits.Rows.Add()
        Form_LongM.dgv_LMAllNewHydroUnits.Rows.Add()


        Form_LongM.dgv_LMAllNewHydroUnits.Rows(0).Cells(0).Value = "nlhydro"
        Form_LongM.dgv_LMAllNewHydroUnits.Rows(1).Cells(0).Value = "nlhydro_fa"
        Form_LongM.dgv_LMAllNewHydroUnits.Rows(2).Cells(0).Value = "nlhydro_pumping"

        'List all existent hydro power plants to be considered in the model as a particular case
        Form_LongM.dgv_LMAllExistentHydroUnits.Rows.Clear()
        Form_LongM.dgv_LMAllExistentHydroUnits.Rows.Add()
        Form_LongM.dgv_LMAllExistentHydroUnits.Rows.Add()
        Form_LongM.dgv_LMAllExistentHydroUnits.Rows.Add()


        Form_LongM.dgv_LMAllExistentHydroUnits.Rows(0).Cells(0).Value = "elhydro"
        Form_LongM.dgv_LMAllExistentHydroUnits.Rows(1).Cells(0).Value = "elhydro_fa"
        Form_LongM.dgv_LMAllExistentHydroUnits.Rows(2).Cells(0).Value = "elhydro_pumping"

        'List all power units that can pump water
        Form_LongM.dgv_LMExpumpingUnits.Rows.Clear()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()
        Form_LongM.dgv_LMExpumpingUnits.Rows.Add()


        ' The same units as dgv_LMAllUnits in the same order, without the two pumping entries,
        ' fourteen rows.
        Form_LongM.dgv_LMExpumpingUnits.Rows(0).Cells(0).Value = "coal_a"
        Form_LongM.dgv_LMExpumpingUnits.Rows(1).Cells(0).Value = "coal_b"
        Form_LongM.dgv_LMExpumpingUnits.Rows(2).Cells(0).Value = "coal_c"
        Form_LongM.dgv_LMExpumpingUnits.Rows(3).Cells(0).Value = "ccgt_a"
        Form_LongM.dgv_LMExpumpingUnits.Rows(4).Cells(0).Value = "ccgt_b"
        Form_LongM.dgv_LMExpumpingUnits.Rows(5).Cells(0).Value = "coal"
        Form_LongM.dgv_LMExpumpingUnits.Rows(6).Cells(0).Value = "ccgt"
        Form_LongM.dgv_LMExpumpingUnits.Rows(7).Cells(0).Value = "Onshore"
        Form_LongM.dgv_LMExpumpingUnits.Rows(8).Cells(0).Value = "Offshore"
        Form_LongM.dgv_LMExpumpingUnits.Rows(9).Cells(0).Value = "Wind"
        Form_LongM.dgv_LMExpumpingUnits.Rows(10).Cells(0).Value = "nlhydro"
        Form_LongM.dgv_LMExpumpingUnits.Rows(11).Cells(0).Value = "elhydro"
        Form_LongM.dgv_LMExpumpingUnits.Rows(12).Cells(0).Value = "nlhydro_fa"
        Form_LongM.dgv_LMExpumpingUnits.Rows(13).Cells(0).Value = "elhydro_fa"

        Form_LongM.dgv_LMNewUnits.Rows.Clear()
        Form_LongM.dgv_LMNewUnits.Rows.Add()
        Form_LongM.dgv_LMNewUnits.Rows.Add()
        Form_LongM.dgv_LMNewUnits.Rows.Add()
        Form_LongM.dgv_LMNewUnits.Rows.Add()
        Form_LongM.dgv_LMNewUnits.Rows.Add()
        Form_LongM.dgv_LMNewUnits.Rows.Add()
        Form_LongM.dgv_LMNewUnits.Rows.Add()
        Form_LongM.dgv_LMNewUnits.Rows.Add()
        Form_LongM.dgv_LMNewUnits.Rows.Add()
        Form_LongM.dgv_LMNewUnits.Rows.Add()

        ' The ten units that can be built. Lifetime, investment and FOeM tables below list exactly
        ' these ten names.
        Form_LongM.dgv_LMNewUnits.Rows(0).Cells(0).Value = "coal_a"
        Form_LongM.dgv_LMNewUnits.Rows(1).Cells(0).Value = "coal_b"
        Form_LongM.dgv_LMNewUnits.Rows(2).Cells(0).Value = "coal_c"
        Form_LongM.dgv_LMNewUnits.Rows(3).Cells(0).Value = "ccgt_a"
        Form_LongM.dgv_LMNewUnits.Rows(4).Cells(0).Value = "ccgt_b"
        Form_LongM.dgv_LMNewUnits.Rows(5).Cells(0).Value = "Onshore"
        Form_LongM.dgv_LMNewUnits.Rows(6).Cells(0).Value = "Offshore"
        Form_LongM.dgv_LMNewUnits.Rows(7).Cells(0).Value = "nlhydro"
        Form_LongM.dgv_LMNewUnits.Rows(8).Cells(0).Value = "nlhydro_fa"
        Form_LongM.dgv_LMNewUnits.Rows(9).Cells(0).Value = "nlhydro_pumping"


        'Activar o botao 
        Form_LongM.btn_LMAllUnitsSave.Enabled = True

        'Enter the lifetime in years of all the power units considered in the long term model
        Form_LongM.dgv_LMlifetimeYears.Rows.Clear()
        Form_LongM.dgv_LMlifetimeYears.Rows.Add(New String() {"coal_a", "40"})
        Form_LongM.dgv_LMlifetimeYears.Rows.Add(New String() {"coal_b", "40"})
        Form_LongM.dgv_LMlifetimeYears.Rows.Add(New String() {"coal_c", "40"})
        Form_LongM.dgv_LMlifetimeYears.Rows.Add(New String() {"ccgt_a", "30"})
        Form_LongM.dgv_LMlifetimeYears.Rows.Add(New String() {"ccgt_b", "30"})
        Form_LongM.dgv_LMlifetimeYears.Rows.Add(New String() {"Onshore", "25"})
        Form_LongM.dgv_LMlifetimeYears.Rows.Add(New String() {"Offshore", "25"})
        Form_LongM.dgv_LMlifetimeYears.Rows.Add(New String() {"nlhydro", "50"})
        ' nlhydro_pumping and nlhydro_fa appear here in the reverse order of dgv_LMNewUnits, and
        ' the same holds for the cost tables below.
        Form_LongM.dgv_LMlifetimeYears.Rows.Add(New String() {"nlhydro_pumping", "50"})
        Form_LongM.dgv_LMlifetimeYears.Rows.Add(New String() {"nlhydro_fa", "50"})


        'Inserting Investment Costs
        Form_LongM.dgv_LMInvestmentCosts.Rows.Clear()
        Form_LongM.dgv_LMInvestmentCosts.Rows.Add(New String() {"coal_a", "1576975.29"})
        Form_LongM.dgv_LMInvestmentCosts.Rows.Add(New String() {"coal_b", "1576975.29"})
        Form_LongM.dgv_LMInvestmentCosts.Rows.Add(New String() {"coal_c", "1576975.29"})
        Form_LongM.dgv_LMInvestmentCosts.Rows.Add(New String() {"ccgt_a", "790132.308"})
        Form_LongM.dgv_LMInvestmentCosts.Rows.Add(New String() {"ccgt_b", "790132.308"})
        Form_LongM.dgv_LMInvestmentCosts.Rows.Add(New String() {"Onshore", "1736004.14"})
        Form_LongM.dgv_LMInvestmentCosts.Rows.Add(New String() {"Offshore", "2994678.1"})
        Form_LongM.dgv_LMInvestmentCosts.Rows.Add(New String() {"nlhydro", "1376094"})
        ' The pumping plant is entered at exactly twice the nlhydro cost: 2 * 1376094 = 2752188.
        Form_LongM.dgv_LMInvestmentCosts.Rows.Add(New String() {"nlhydro_pumping", "2752188"})
        Form_LongM.dgv_LMInvestmentCosts.Rows.Add(New String() {"nlhydro_fa", "1527096.5"})


        'Inserting of FOeM Costs
        Form_LongM.dgv_LMFOeMCosts.Rows.Clear()
        Form_LongM.dgv_LMFOeMCosts.Rows.Add(New String() {"coal_a", "42600"})
        Form_LongM.dgv_LMFOeMCosts.Rows.Add(New String() {"coal_b", "42600"})
        Form_LongM.dgv_LMFOeMCosts.Rows.Add(New String() {"coal_c", "42600"})
        Form_LongM.dgv_LMFOeMCosts.Rows.Add(New String() {"ccgt_a", "19000"})
        Form_LongM.dgv_LMFOeMCosts.Rows.Add(New String() {"ccgt_b", "19000"})
        Form_LongM.dgv_LMFOeMCosts.Rows.Add(New String() {"Onshore", "25000"})
        Form_LongM.dgv_LMFOeMCosts.Rows.Add(New String() {"Offshore", "76000"})
        Form_LongM.dgv_LMFOeMCosts.Rows.Add(New String() {"nlhydro", "10790"})
        Form_LongM.dgv_LMFOeMCosts.Rows.Add(New String() {"nlhydro_pumping", "10790"})
        Form_LongM.dgv_LMFOeMCosts.Rows.Add(New String() {"nlhydro_fa", "10790"})


        'Inserting VOeM Costs
        Form_LongM.dgv_LMVOeMCosts.Rows.Clear()
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"coal_a", "2"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"coal_b", "2"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"coal_c", "2"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"ccgt_a", "1.2"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"ccgt_b", "1.2"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"Onshore", "2"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"Offshore", "2"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"nlhydro", "2.71"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"nlhydro_pumping", "2.71"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"nlhydro_fa", "2.71"})
        ' Variable costs also cover the six existing units, so this table has sixteen rows while
        ' the investment and FOeM tables have ten.
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"coal", "2.2"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"ccgt", "1.32"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"Wind", "2"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"elhydro", "2.71"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"elhydro_pumping", "2.71"})
        Form_LongM.dgv_LMVOeMCosts.Rows.Add(New String() {"elhydro_fa", "2.71"})


        'Inserting CO2 Costs
        Form_LongM.dgv_LMCO2Costs.Rows.Clear()
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"coal_a", "0.677"})
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"coal_b", "0.677"})
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"coal_c", "0.677"})
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"ccgt_a", "0.323"})
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"ccgt_b", "0.323"})
        ' Wind and hydro get an explicit zero rather than being left out, so every unit in the
        ' list has a CO2 entry.
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"Onshore", "0"})
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"Offshore", "0"})
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"nlhydro", "0"})
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"nlhydro_pumping", "0"})
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"nlhydro_fa", "0"})
        ' Like the variable costs, CO2 values are given for existing units too. Existing coal and
        ' ccgt carry higher values than their new counterparts (0.8441 vs 0.677, 0.6266 vs 0.323).
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"coal", "0.8441"})
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"ccgt", "0.6266"})
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"Wind", "0"})
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"elhydro", "0"})
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"elhydro_pumping", "0"})
        Form_LongM.dgv_LMCO2Costs.Rows.Add(New String() {"elhydro_fa", "0"})


        'Other data
        'Input of the discount rate
        Form_LongM.txt_LMDiscountRate.Text = "5"
        'Input the price of carbon emission allowances
        Form_LongM.txt_LMEmissionsCost.Text = "22.253542"
        Form_LongM.TextBox12.Text = "39"
        'Input the manually selected CO2 emission goal:
        Form_LongM.txt_LMEmissionsChoice.Text = "110000000"

        'Input minimum and maximum values for power units already existent in Portuguese power system
        'Max onshore wind capacity in Portugal
        Form_LongM.TextBox21.Text = "4429"
        'min. onshore wind 
        Form_LongM.TextBox22.Text = "1100"
        'Max Offshore wind capacity in Portugal
        Form_LongM.TextBox20.Text = "4646"
        'Min Offshore wind capacity in Portugal
        Form_LongM.TextBox13.Text = "45"

        'Minimum and Maximum capacity for new CCGT power plants
        'Min CCGT capacity
        Form_LongM.TextBox2.Text = "1.5"
        'Max New CCGT capacity
        Form_LongM.TextBox16.Text = "3500000"


        'New Coal Power Plants
        'Minimum new coal capacity
        Form_LongM.TextBox3.Text = "2445000"
        'Max new coal capacity
        Form_LongM.TextBox18.Text = "1000000"

        'Restrictions concerning new Onshore wind processes
        'Onshore wind capacity
        Form_LongM.TextBox19.Text = "240000"

        'New Hydro power plants
        'Min new hydro power plant capacity
        Form_LongM.TextBox4.Text = "489000"
        ' The form is shown before the remaining setup, so the buttons, column headers and import
        ' buttons below are changed on a visible form.
        Form_LongM.Show()
        '********************************************
        FExists.GamsFileExists()
        ' MsgBox is modal, so the button and horizon changes below only take effect after the user
        ' closes this message, while the form is already visible.
        MsgBox("No special characters are authorized. Errors may occur. Example for a power units name: Replace carriço by carrico.", MsgBoxStyle.Information)
        'Disabling the All Units Table Checking Button
        Form_LongM.btn_LMAllUnitsValidate.Enabled = False
        Form_LongM.btn_LMAllUnitsSave.Enabled = True
        'If it is not blocked, then there are conflicts between Form1.btn_Allunits_Check.Click event and 
        'Form1.dgvcellEndEdit event

        'Disabling Study Years' Initial and Final Year indication
        Form_LongM.NumericLMHorizonStart.Enabled = False
        Form_LongM.NumericLMHorizonEnd.Enabled = False

        'Showing Long Term Excel documents importing buttons
        'Demand Import Buttons
        Form_LongM.btn_LMDemandImport.Visible = True
        'SRP Installed Capacity
        Form_LongM.btn_LMSRPImport.Visible = True
        'Installed Capacity by 2030
        Form_LongM.btn_LMInstalledCapacityImport.Visible = True
        'Fuel Costs
        Form_LongM.btn_LMFuelCostsImport.Visible = True
        'Monthly Availability
        Form_LongM.btn_LMMonthlyAvailabilityImport.Visible = True
        '*****************************************************

        'Inserting a table showing the modular capacity of each unit, considering that all the units can be extended
        'Thus, the "ModularCapacity" table has to be get in Excel
        'MODULAR CAPACITY - the module in each unit
        Form_LongM.dgv_LMModularCapacity.Rows.Clear()
        ' Modular sizes are given only for the five new thermal units. Each variant of the same
        ' fuel has its own module size.
        Form_LongM.dgv_LMModularCapacity.Rows.Add(New String() {"coal_a", "300"})
        Form_LongM.dgv_LMModularCapacity.Rows.Add(New String() {"coal_b", "400"})
        Form_LongM.dgv_LMModularCapacity.Rows.Add(New String() {"coal_c", "750"})
        Form_LongM.dgv_LMModularCapacity.Rows.Add(New String() {"ccgt_a", "505"})
        Form_LongM.dgv_LMModularCapacity.Rows.Add(New String() {"ccgt_b", "848"})

        'SRP SYSTEM INSTALLED POWER - the installed power of SRP system in the considered years of the optimization
        'The "Installed Power" table has to be get in Excel
        Form_LongM.dgv_LMSRPInstalledPower.Rows(0).Cells(1).Value = "2475"
        Form_LongM.dgv_LMSRPInstalledPower.Rows(1).Cells(1).Value = "2502"
        Form_LongM.dgv_LMSRPInstalledPower.Rows(2).Cells(1).Value = "2530"
        Form_LongM.dgv_LMSRPInstalledPower.Rows(3).Cells(1).Value = "2558"
        Form_LongM.dgv_LMSRPInstalledPower.Rows(4).Cells(1).Value = "2586"
        Form_LongM.dgv_LMSRPInstalledPower.Rows(5).Cells(1).Value = "2614"
        Form_LongM.dgv_LMSRPInstalledPower.Rows(6).Cells(1).Value = "2643"
        Form_LongM.dgv_LMSRPInstalledPower.Rows(7).Cells(1).Value = "2672"
        Form_LongM.dgv_LMSRPInstalledPower.Rows(8).Cells(1).Value = "2701"
        Form_LongM.dgv_LMSRPInstalledPower.Rows(9).Cells(1).Value = "2731"

        'DEMAND. The Peak Load to be met. Load in MW.
        Form_LongM.dgv_LMPeakLoad.Rows(0).Cells(1).Value = "8400"
        Form_LongM.dgv_LMPeakLoad.Rows(1).Cells(1).Value = "8492.4"
        Form_LongM.dgv_LMPeakLoad.Rows(2).Cells(1).Value = "8577.3"
        Form_LongM.dgv_LMPeakLoad.Rows(3).Cells(1).Value = "8663.1"
        Form_LongM.dgv_LMPeakLoad.Rows(4).Cells(1).Value = "8749.7"
        Form_LongM.dgv_LMPeakLoad.Rows(5).Cells(1).Value = "8837.2"
        Form_LongM.dgv_LMPeakLoad.Rows(6).Cells(1).Value = "8925.6"
        Form_LongM.dgv_LMPeakLoad.Rows(7).Cells(1).Value = "9014.9"
        Form_LongM.dgv_LMPeakLoad.Rows(8).Cells(1).Value = "9105"
        Form_LongM.dgv_LMPeakLoad.Rows(9).Cells(1).Value = "9196.1"



        'FUEL COSTS - The prices of fuels considered in the model (€/GJ)
        'They can be obtained manually in the Data Tab ir get from Excel. "Fuel_prices" Spreadsheet is used.

        'Naming the columns of the DataGrid containing Fuel Costs depending on the power units names
        Try
            'Adding the DataGridView columns
            With Form_LongM.dgv_LMFuelCosts

                ' The fuel cost columns follow the row order of dgv_LMAllUnits, so reordering that
                ' list also reorders these columns.
                For i As Integer = 0 To Form_LongM.dgv_LMAllUnits.Rows.Count - 1

                    ' Starting at i = 1 lets the header lookup use i-1 without going below row 0.
                    If i > 0 Then
                        ' Each column takes its header text from row i-1, so rows 0 to Count-2
                        ' each give one fuel column, in dgv_LMAllUnits order, and the grid's last
                        ' row never becomes a column. The column Name is built from the text of
                        ' the last row followed by RowCount-1.
                        Form_LongM.dgv_LMFuelCosts.Columns.Add(Form_LongM.dgv_LMAllUnits.Rows(Form_LongM.dgv_LMAllUnits.RowCount - 1).Cells(0).Value & CStr(Form_LongM.dgv_LMAllUnits.RowCount - 1), Form_LongM.dgv_LMAllUnits.Rows(i - 1).Cells(0).Value)

                    End If

                Next

            End With

        Catch ex As Exception
            'Errors cannot be signaled
        End Try

        ' This comes after the Try block, so the inflows import button is shown even when adding
        ' the fuel columns fails.
        Form_LongM.btn_LMInflowsImport.Visible = True

    End Sub

End Class
