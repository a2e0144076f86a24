' Loads one fixed case of 23 thermal units (eight coal, fifteen gas), plus hourly series and
' hydro, wind and pumping settings, into Form_ShortM and Form_Ramps through their default
' instances. The handler first writes unit names into dgv_CoalUnits and dgv_GasUnits. It then
' builds the fuel-cost, variable-cost, CO2 and up/down-time grids by looping over those two grids,
' so the unit grids must be filled before those loops run. Later hard-coded cell writes address
' rows by index and assume coal rows 0 to 7 and gas rows 8 to 22. Most grids are cleared before
' they are filled. The hourly grids are only overwritten by index and must already hold 24 rows.
Partial Public Class Form_MainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every click with no check of the form's current state. A second click loads the
    ''' whole case again over whatever the user has typed since. It discards edits in every grid it
    ''' clears and overwrites the indexed cells in the rest.
    ''' </summary>
    Private Sub SimplifiedVersionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SimplifiedVersionToolStripMenuItem.Click

        ' Disabled before anything else is loaded. Nothing in this handler turns this radio button
        ' back on, so after the click the user cannot pick it from this form.
        Form_ShortM.rb_OriginalModel.Enabled = False

        ' Eight rows are added for the eight names written below, up to Rows(7). The grid keeps its
        ' new-row entry after them while AllowUserToAddRows is True.
        Form_ShortM.dgv_CoalUnits.Rows.Clear()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        ' Names go into column 0 only. The loops further down read exactly this column, so the
        ' spelling written here is what reaches the fuel, variable-cost, CO2, shutdown, down-time
        ' and up-time grids.
        Form_ShortM.dgv_CoalUnits.Rows(0).Cells(0).Value = "Sines1"
        Form_ShortM.dgv_CoalUnits.Rows(1).Cells(0).Value = "Sines2"
        Form_ShortM.dgv_CoalUnits.Rows(2).Cells(0).Value = "Sines3"
        Form_ShortM.dgv_CoalUnits.Rows(3).Cells(0).Value = "Sines4"
        Form_ShortM.dgv_CoalUnits.Rows(4).Cells(0).Value = "Pego1"
        Form_ShortM.dgv_CoalUnits.Rows(5).Cells(0).Value = "Pego2"
        Form_ShortM.dgv_CoalUnits.Rows(6).Cells(0).Value = "Pego3"
        Form_ShortM.dgv_CoalUnits.Rows(7).Cells(0).Value = "Pego4"

        ' Fifteen rows are added for the fifteen names written, up to Rows(14).
        Form_ShortM.dgv_GasUnits.Rows.Clear()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        Form_ShortM.dgv_GasUnits.Rows.Add()
        ' The order of these gas names sets the order of the gas rows in every combined grid built
        ' below. In those grids the gas rows sit after the eight coal rows, as rows 8 to 22.
        Form_ShortM.dgv_GasUnits.Rows(0).Cells(0).Value = "Carrico"
        Form_ShortM.dgv_GasUnits.Rows(1).Cells(0).Value = "FigueiraFoz"
        Form_ShortM.dgv_GasUnits.Rows(2).Cells(0).Value = "Ribatejo1"
        Form_ShortM.dgv_GasUnits.Rows(3).Cells(0).Value = "Ribatejo2"
        Form_ShortM.dgv_GasUnits.Rows(4).Cells(0).Value = "Ribatejo3"
        Form_ShortM.dgv_GasUnits.Rows(5).Cells(0).Value = "Energin"
        Form_ShortM.dgv_GasUnits.Rows(6).Cells(0).Value = "Lares1"
        Form_ShortM.dgv_GasUnits.Rows(7).Cells(0).Value = "Lares2"
        Form_ShortM.dgv_GasUnits.Rows(8).Cells(0).Value = "Soporgen1"
        Form_ShortM.dgv_GasUnits.Rows(9).Cells(0).Value = "Soporgen2"
        Form_ShortM.dgv_GasUnits.Rows(10).Cells(0).Value = "Tapada1"
        Form_ShortM.dgv_GasUnits.Rows(11).Cells(0).Value = "Tapada2"
        Form_ShortM.dgv_GasUnits.Rows(12).Cells(0).Value = "Tapada3"
        Form_ShortM.dgv_GasUnits.Rows(13).Cells(0).Value = "PegoCC1"
        Form_ShortM.dgv_GasUnits.Rows(14).Cells(0).Value = "PegoCC2"

        ' Text boxes receive plain strings here. Nothing in this handler parses or range-checks
        ' them, so each value stays text until whatever reads the box converts it.
        Form_ShortM.txt_ECcosts.Text = "22.253542"

        Form_ShortM.txt_SMSpinReserve.Text = "10"

        ' These name/value grids are typed out in full rather than copied from the unit grids. A
        ' renamed or added unit must be changed in each list separately. Each is cleared first, so
        ' running this handler again replaces its rows instead of appending a second set.
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Clear()
        ' Each Rows.Add call with two values puts the name in column 0 and the capacity, as text,
        ' in column 1. The rows follow the same coal order as dgv_CoalUnits.
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Sines1", "298")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Sines2", "298")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Sines3", "298")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Sines4", "298")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Pego1", "157")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Pego2", "157")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Pego3", "157")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Pego4", "157")

        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Clear()
        ' The gas capacities follow the same fifteen-name order as dgv_GasUnits, so row i here
        ' refers to the same unit as row i of that grid.
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("Carrico", "30")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("FigueiraFoz", "34.31")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("Ribatejo1", "392")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("Ribatejo2", "392")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("Ribatejo3", "392")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("Energin", "43.7")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("Lares1", "431")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("Lares2", "431")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("Soporgen1", "33.7")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("Soporgen2", "33.7")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("Tapada1", "330")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("Tapada2", "330")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("Tapada3", "330")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("PegoCC1", "415")
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Add("PegoCC2", "415")

        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Clear()
        ' Every coal minimum here is exactly half the matching capacity above: 298 gives 149 and
        ' 157 gives 78.5. Nothing derives one from the other, so a changed capacity needs its
        ' minimum edited by hand.
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Sines1", "149")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Sines2", "149")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Sines3", "149")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Sines4", "149")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Pego1", "78.5")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Pego2", "78.5")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Pego3", "78.5")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Pego4", "78.5")

        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Clear()
        ' The gas minimums keep the same half-of-capacity pattern, checked row by row: 30 gives
        ' 15, 34.31 gives 17.155, 43.7 gives 21.85 and 415 gives 207.5.
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("Carrico", "15")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("FigueiraFoz", "17.155")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("Ribatejo1", "196")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("Ribatejo2", "196")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("Ribatejo3", "196")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("Energin", "21.85")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("Lares1", "215.5")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("Lares2", "215.5")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("Soporgen1", "16.85")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("Soporgen2", "16.85")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("Tapada1", "165")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("Tapada2", "165")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("Tapada3", "165")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("PegoCC1", "207.5")
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Add("PegoCC2", "207.5")

        ' Show is non-modal and returns at once. The form appears with only the unit, capacity and
        ' minimum-capacity grids filled, and every line after this writes into a form that is
        ' already visible.
        Form_ShortM.Show()


        ' Called after the form is shown and before the message box. Any value it returns is not
        ' used here.
        FExists.GamsFileExists()


        ' MsgBox is modal. The rest of the loading waits until the user closes the box, so in the
        ' meantime Form_ShortM shows grids that are only partly filled.
        MsgBox("No special characters are authorized. Errors may occur. Example for a power units name: Replace carriço by carrico.", MsgBoxStyle.Information)

        ' These controls are disabled while the fixed case is loaded. The horizon combo still gets
        ' its text further down, because Text can be set in code on a disabled control.
        Form_ShortM.btn_SMUnitsValidation.Enabled = False
        Form_ShortM.rdb_SMEmissionsVariations.Enabled = False
        Form_ShortM.Combo_Horizontime.Enabled = False


        ' Twenty-three rows are added, one for each name written below: eight coal names then
        ' fifteen gas names, at indices 0 to 22. This list is typed again rather than built from
        ' the two unit grids, so it must be kept in step with them by hand.
        Form_ShortM.dgv_TotalThermalUnits.Rows.Clear()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()
        Form_ShortM.dgv_TotalThermalUnits.Rows.Add()

        Form_ShortM.dgv_TotalThermalUnits.Rows(0).Cells(0).Value = "Sines1"
        Form_ShortM.dgv_TotalThermalUnits.Rows(1).Cells(0).Value = "Sines2"
        Form_ShortM.dgv_TotalThermalUnits.Rows(2).Cells(0).Value = "Sines3"
        Form_ShortM.dgv_TotalThermalUnits.Rows(3).Cells(0).Value = "Sines4"
        Form_ShortM.dgv_TotalThermalUnits.Rows(4).Cells(0).Value = "Pego1"
        Form_ShortM.dgv_TotalThermalUnits.Rows(5).Cells(0).Value = "Pego2"
        Form_ShortM.dgv_TotalThermalUnits.Rows(6).Cells(0).Value = "Pego3"
        Form_ShortM.dgv_TotalThermalUnits.Rows(7).Cells(0).Value = "Pego4"
        Form_ShortM.dgv_TotalThermalUnits.Rows(8).Cells(0).Value = "Carrico"
        Form_ShortM.dgv_TotalThermalUnits.Rows(9).Cells(0).Value = "FigueiraFoz"
        Form_ShortM.dgv_TotalThermalUnits.Rows(10).Cells(0).Value = "Ribatejo1"
        Form_ShortM.dgv_TotalThermalUnits.Rows(11).Cells(0).Value = "Ribatejo2"
        Form_ShortM.dgv_TotalThermalUnits.Rows(12).Cells(0).Value = "Ribatejo3"
        Form_ShortM.dgv_TotalThermalUnits.Rows(13).Cells(0).Value = "Energin"
        Form_ShortM.dgv_TotalThermalUnits.Rows(14).Cells(0).Value = "Lares1"
        Form_ShortM.dgv_TotalThermalUnits.Rows(15).Cells(0).Value = "Lares2"
        Form_ShortM.dgv_TotalThermalUnits.Rows(16).Cells(0).Value = "Soporgen1"
        Form_ShortM.dgv_TotalThermalUnits.Rows(17).Cells(0).Value = "Soporgen2"
        Form_ShortM.dgv_TotalThermalUnits.Rows(18).Cells(0).Value = "Tapada1"
        Form_ShortM.dgv_TotalThermalUnits.Rows(19).Cells(0).Value = "Tapada2"
        Form_ShortM.dgv_TotalThermalUnits.Rows(20).Cells(0).Value = "Tapada3"
        Form_ShortM.dgv_TotalThermalUnits.Rows(21).Cells(0).Value = "PegoCC1"
        Form_ShortM.dgv_TotalThermalUnits.Rows(22).Cells(0).Value = "PegoCC2"

        ' The horizon is set as text on the disabled combo. The value 24 matches the 24 rows,
        ' indices 0 to 23, that the hourly grids further down are written to.
        Form_ShortM.Combo_Horizontime.Text = "24"

        ' Like the controls disabled above, these two option buttons are switched off, and nothing
        ' in this handler enables them again.
        Form_ShortM.rbtn_SMEmissionsOtherConsiderations.Enabled = False
        Form_ShortM.rbtn_SMFuelOtherConsiderations.Enabled = False


        ' The fuel-cost header changes only when the simplified option is checked. Otherwise the
        ' column keeps whatever header it already had.
        If Form_ShortM.rb_SimplifiedModel.Checked Then

            Form_ShortM.dgv_SMFuelCosts.Columns(1).HeaderText = "Fuel Costs (€/m3)"

        End If


        ' Clearing first keeps one row per gas unit even if this handler runs more than once. Only
        ' gas units get a fuel-cost row. The loop stops at RowCount - 2, leaving out the grid's
        ' new-row entry noted above.
        Form_ShortM.dgv_SMFuelCosts.Rows.Clear()

        ' With 15 gas names plus the new-row entry, RowCount is 16, so i runs from 0 to 14 and the
        ' fuel-cost grid gets rows 0 to 14. If AllowUserToAddRows were False, RowCount would be 15
        ' and the last gas unit would be skipped.
        For i = 0 To (Form_ShortM.dgv_GasUnits.RowCount - 2)

            ' Only the name is passed, so column 1 stays empty until the fuel-cost block further
            ' down fills rows 0 to 14.
            Form_ShortM.dgv_SMFuelCosts.Rows.Add(Form_ShortM.dgv_GasUnits.Rows(i).Cells(0).Value)

        Next


        ' Coal rows are added first and gas rows second, so coal units land in rows 0 to 7 and gas
        ' units in rows 8 to 22. The per-row cost values written later depend on exactly this
        ' split.
        Form_ShortM.dgv_SMThermalVariableCosts.Rows.Clear()

        ' RowCount here is 9, eight coal rows plus the new-row entry, so i runs from 0 to 7.
        For i = 0 To (Form_ShortM.dgv_CoalUnits.RowCount - 2)

            Form_ShortM.dgv_SMThermalVariableCosts.Rows.Add(Form_ShortM.dgv_CoalUnits.Rows(i).Cells(0).Value)

        Next

        ' Appends the gas rows after the coal rows, continuing the index from 8 through 22.
        For i = 0 To (Form_ShortM.dgv_GasUnits.RowCount - 2)

            Form_ShortM.dgv_SMThermalVariableCosts.Rows.Add(Form_ShortM.dgv_GasUnits.Rows(i).Cells(0).Value)

        Next


        ' Built with the same coal-then-gas loops as the variable-cost grid, so the two grids line
        ' up row for row.
        Form_ShortM.dgv_SMCO2Emissions.Rows.Clear()

        For i = 0 To (Form_ShortM.dgv_CoalUnits.RowCount - 2)

            Form_ShortM.dgv_SMCO2Emissions.Rows.Add(Form_ShortM.dgv_CoalUnits.Rows(i).Cells(0).Value)

        Next

        For i = 0 To (Form_ShortM.dgv_GasUnits.RowCount - 2)

            Form_ShortM.dgv_SMCO2Emissions.Rows.Add(Form_ShortM.dgv_GasUnits.Rows(i).Cells(0).Value)

        Next

        ' The startup and shutdown cost grids are typed by hand in the unit-grid order. There are
        ' three eight-row coal lists and three fifteen-row gas lists, each cleared first.
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Clear()
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Sines1", "2947.3")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Sines2", "2947.3")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Sines3", "2947.3")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Sines4", "2947.3")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Pego1", "1552.7")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Pego2", "1552.7")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Pego3", "1552.7")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Pego4", "1552.7")

        Form_ShortM.dgv_SMCoalColdStartup.Rows.Clear()
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Sines1", "5894.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Sines2", "5894.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Sines3", "5894.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Sines4", "5894.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Pego1", "3105.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Pego2", "3105.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Pego3", "3105.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Pego4", "3105.5")

        ' Every coal shutdown value equals the cold-startup value for the same unit (5894.5 and
        ' 3105.5). The two lists are separate literals, so changing one leaves the other as it
        ' was.
        Form_ShortM.dgv_SMCoalShutdown.Rows.Clear()
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Sines1", "5894.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Sines2", "5894.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Sines3", "5894.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Sines4", "5894.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Pego1", "3105.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Pego2", "3105.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Pego3", "3105.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Pego4", "3105.5")

        Form_ShortM.dgv_SMGasHotStartup.Rows.Clear()
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("Carrico", "126.9")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("FigueiraFoz", "145.2")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("Ribatejo1", "1658.5")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("Ribatejo2", "1658.5")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("Ribatejo3", "1658.5")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("Energin", "184.9")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("Lares1", "1823.5")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("Lares2", "1823.5")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("Soporgen1", "142.6")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("Soporgen2", "142.6")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("Tapada1", "1396.2")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("Tapada2", "1396.2")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("Tapada3", "1396.2")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("PegoCC1", "1755.8")
        Form_ShortM.dgv_SMGasHotStartup.Rows.Add("PegoCC2", "1755.8")

        Form_ShortM.dgv_SMGasColdStartup.Rows.Clear()
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("Carrico", "253.8")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("FigueiraFoz", "290.3")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("Ribatejo1", "3316.9")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("Ribatejo2", "3316.9")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("Ribatejo3", "3316.9")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("Energin", "369.8")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("Lares1", "3646.9")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("Lares2", "3646.9")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("Soporgen1", "285.2")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("Soporgen2", "285.2")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("Tapada1", "2792.3")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("Tapada2", "2792.3")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("Tapada3", "2792.3")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("PegoCC1", "3511.5")
        Form_ShortM.dgv_SMGasColdStartup.Rows.Add("PegoCC2", "3511.5")

        ' As with coal, each gas shutdown value repeats that unit's cold-startup value, from 253.8
        ' for the first row to 3511.5 for the last two.
        Form_ShortM.dgv_SMGasShutdown.Rows.Clear()
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("Carrico", "253.8")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("FigueiraFoz", "290.3")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("Ribatejo1", "3316.9")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("Ribatejo2", "3316.9")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("Ribatejo3", "3316.9")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("Energin", "369.8")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("Lares1", "3646.9")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("Lares2", "3646.9")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("Soporgen1", "285.2")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("Soporgen2", "285.2")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("Tapada1", "2792.3")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("Tapada2", "2792.3")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("Tapada3", "2792.3")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("PegoCC1", "3511.5")
        Form_ShortM.dgv_SMGasShutdown.Rows.Add("PegoCC2", "3511.5")

        ' NumericUpDown.Value is a Decimal, and each string here is converted implicitly. A value
        ' outside the control's Minimum and Maximum would throw ArgumentOutOfRangeException. These
        ' values must be set before the loops at the end of the handler, which copy them into
        ' per-unit rows.
        Form_ShortM.NumericColdStartupGas.Value = "6"
        Form_ShortM.NumericColdStartupCoal.Value = "9"

        ' These down-time values reach dgv_SMDowntime only through the loops at the end of the
        ' handler: 4 for every coal row and 3 for every gas row.
        Form_ShortM.NumericMinDownTimeCoal.Value = "4"
        Form_ShortM.NumericMinDownTimeGas.Value = "3"

        ' The up-time values are copied into dgv_SMUptime the same way: 8 for every coal row and 4
        ' for every gas row.
        Form_ShortM.NumericMinUpTimeCoal.Value = "8"
        Form_ShortM.NumericMinUpTimeGas.Value = "4"

        ' Form_Ramps is filled through its default instance but is not shown here. Its rows follow
        ' the same 23-unit order, coal first. Each grid is cleared first, so a second run does not
        ' append duplicates.
        Form_Ramps.dgv_SMRampUp.Rows.Clear()
        ' Ramp rates go into column 1 as text, one row per unit, with coal rows 0 to 7 and gas
        ' rows 8 to 22, matching dgv_TotalThermalUnits.
        Form_Ramps.dgv_SMRampUp.Rows.Add("Sines1", "60.8")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Sines2", "60.8")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Sines3", "60.8")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Sines4", "60.8")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Pego1", "32")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Pego2", "32")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Pego3", "32")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Pego4", "32")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Carrico", "6.1")
        Form_Ramps.dgv_SMRampUp.Rows.Add("FigueiraFoz", "7")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Ribatejo1", "80")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Ribatejo2", "80")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Ribatejo3", "80")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Energin", "8.92")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Lares1", "87.9")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Lares2", "87.9")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Soporgen1", "6.9")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Soporgen2", "6.9")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Tapada1", "67.3")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Tapada2", "67.3")
        Form_Ramps.dgv_SMRampUp.Rows.Add("Tapada3", "67.3")
        Form_Ramps.dgv_SMRampUp.Rows.Add("PegoCC1", "84.7")
        Form_Ramps.dgv_SMRampUp.Rows.Add("PegoCC2", "84.7")


        ' Checked row by row, each ramp-down value is below that unit's ramp-up value, for example
        ' 60.8 against 50.7 and 80 against 66.6. Nothing here enforces that, so edits must keep it
        ' by hand if it matters.
        Form_Ramps.dgv_SMRampDown.Rows.Clear()
        Form_Ramps.dgv_SMRampDown.Rows.Add("Sines1", "50.7")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Sines2", "50.7")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Sines3", "50.7")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Sines4", "50.7")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Pego1", "26.7")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Pego2", "26.7")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Pego3", "26.7")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Pego4", "26.7")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Carrico", "5.1")
        Form_Ramps.dgv_SMRampDown.Rows.Add("FigueiraFoz", "5.8")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Ribatejo1", "66.6")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Ribatejo2", "66.6")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Ribatejo3", "66.6")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Energin", "7.4")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Lares1", "73.3")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Lares2", "73.3")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Soporgen1", "5.7")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Soporgen2", "5.7")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Tapada1", "57.1")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Tapada2", "57.1")
        Form_Ramps.dgv_SMRampDown.Rows.Add("Tapada3", "57.1")
        Form_Ramps.dgv_SMRampDown.Rows.Add("PegoCC1", "70.6")
        Form_Ramps.dgv_SMRampDown.Rows.Add("PegoCC2", "70.6")

        ' Each startup ramp here is above the unit's minimum capacity, for example 172.3 against
        ' 149 and 17.3 against 15. Each is also above the matching shutdown ramp below, for
        ' example 172.3 against 162.2.
        Form_Ramps.dgv_SMStartupRamp.Rows.Clear()
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Sines1", "172.3")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Sines2", "172.3")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Sines3", "172.3")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Sines4", "172.3")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Pego1", "90.8")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Pego2", "90.8")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Pego3", "90.8")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Pego4", "90.8")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Carrico", "17.3")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("FigueiraFoz", "19.8")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Ribatejo1", "226.6")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Ribatejo2", "226.6")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Ribatejo3", "226.6")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Energin", "25.3")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Lares1", "249.2")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Lares2", "249.2")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Soporgen1", "19.5")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Soporgen2", "19.5")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Tapada1", "190.8")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Tapada2", "190.8")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("Tapada3", "190.8")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("PegoCC1", "239.9")
        Form_Ramps.dgv_SMStartupRamp.Rows.Add("PegoCC2", "239.9")

        ' Each shutdown ramp also exceeds the unit's minimum capacity, for example 162.2 against
        ' 149 and 225.9 against 207.5.
        Form_Ramps.dgv_SMShutdownRamp.Rows.Clear()
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Sines1", "162.2")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Sines2", "162.2")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Sines3", "162.2")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Sines4", "162.2")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Pego1", "85.4")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Pego2", "85.4")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Pego3", "85.4")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Pego4", "85.4")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Carrico", "16.3")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("FigueiraFoz", "18.7")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Ribatejo1", "213.3")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Ribatejo2", "213.3")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Ribatejo3", "213.3")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Energin", "23.8")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Lares1", "234.6")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Lares2", "234.6")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Soporgen1", "18.3")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Soporgen2", "18.3")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Tapada1", "179.6")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Tapada2", "179.6")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("Tapada3", "179.6")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("PegoCC1", "225.9")
        Form_Ramps.dgv_SMShutdownRamp.Rows.Add("PegoCC2", "225.9")


        ' Rows 0 to 14 exist only because the gas loop above added one row per gas unit. If
        ' dgv_GasUnits held fewer than 15 names, Rows(14) would throw ArgumentOutOfRangeException.
        ' Every gas row receives the same value.
        Form_ShortM.dgv_SMFuelCosts.Rows(0).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(1).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(2).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(3).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(4).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(5).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(6).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(7).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(8).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(9).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(10).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(11).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(12).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(13).Cells(1).Value = "0.20628"
        Form_ShortM.dgv_SMFuelCosts.Rows(14).Cells(1).Value = "0.20628"

        ' Rows 0 to 7 are the coal units and rows 8 to 22 the gas units, because of the
        ' coal-then-gas loops. So 2.2 goes to every coal row and 1.32 to every gas row. Adding or
        ' removing a unit shifts these indices, and each hard-coded row must move with it.
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(0).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(1).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(2).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(3).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(4).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(5).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(6).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(7).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(8).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(9).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(10).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(11).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(12).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(13).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(14).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(15).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(16).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(17).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(18).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(19).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(20).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(21).Cells(1).Value = "1.32"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(22).Cells(1).Value = "1.32"

        ' Uses the same index split as the variable costs: 0.844 for coal rows 0 to 7 and 0.369
        ' for gas rows 8 to 22.
        Form_ShortM.dgv_SMCO2Emissions.Rows(0).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(1).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(2).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(3).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(4).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(5).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(6).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(7).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(8).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(9).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(10).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(11).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(12).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(13).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(14).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(15).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(16).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(17).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(18).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(19).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(20).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(21).Cells(1).Value = "0.369"
        Form_ShortM.dgv_SMCO2Emissions.Rows(22).Cells(1).Value = "0.369"

        ' Plain strings again, written straight into the text boxes with no parsing, as with the
        ' emission and reserve boxes above.
        Form_ShortM.txt_WindVariableOMcosts.Text = "2"
        Form_ShortM.txt_DamsVariableOMcosts.Text = "2.71"
        Form_ShortM.txt_RunofriverVariableOMcosts.Text = "2.71"
        Form_ShortM.txt_PumpingVariableOMcosts.Text = "2.71"

        Form_ShortM.txt_WindCapacity.Text = "4080"
        Form_ShortM.txt_DamsCapacity.Text = "2649.8"
        Form_ShortM.txt_RunofriverCapacity.Text = "2583"
        Form_ShortM.txt_PumpingCapacity.Text = "1057.3"

        ' The initial levels lie inside their bounds: 1521000 is below the 3500000 maximum, and
        ' 412660 lies between the 240000 minimum and the 1000000 maximum. This handler checks none
        ' of this, so edited values must keep that order by hand.
        Form_ShortM.txt_DamsMaxReservoirLevel.Text = "3500000"
        Form_ShortM.txt_DamsInicialReservoirLevel.Text = "1521000"
        Form_ShortM.txt_PumpingMaxReservoirLevel.Text = "1000000"
        Form_ShortM.txt_PumpingMinimumReservoirLevel.Text = "240000"
        Form_ShortM.txt_PumpingInicialReservoirLevel.Text = "412660"

        Form_ShortM.txt_Pumpingcosts.Text = "1.5"

        ' Unlike the unit grids, the hourly grids from here to dgv_SMSRP are neither cleared nor
        ' added to. The code writes column 1 of rows 0 to 23, so each grid must already hold at
        ' least 24 rows, or Rows(23) throws ArgumentOutOfRangeException. Column 0 is left as it
        ' was.
        Form_ShortM.dgv_SMInflows.Rows(0).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(1).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(2).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(3).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(4).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(5).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(6).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(7).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(8).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(9).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(10).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(11).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(12).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(13).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(14).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(15).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(16).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(17).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(18).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(19).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(20).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(21).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(22).Cells(1).Value = "1010.8"
        Form_ShortM.dgv_SMInflows.Rows(23).Cells(1).Value = "1010.8"

        ' The 24 hourly wind values all lie between 0 and 1. The lowest is 0.00906 in row 0, and
        ' they climb to 0.15090 in row 23.
        Form_ShortM.dgv_SMWindAvailability.Rows(0).Cells(1).Value = "0.00906"
        Form_ShortM.dgv_SMWindAvailability.Rows(1).Cells(1).Value = "0.01605"
        Form_ShortM.dgv_SMWindAvailability.Rows(2).Cells(1).Value = "0.02409"
        Form_ShortM.dgv_SMWindAvailability.Rows(3).Cells(1).Value = "0.02883"
        Form_ShortM.dgv_SMWindAvailability.Rows(4).Cells(1).Value = "0.02685"
        Form_ShortM.dgv_SMWindAvailability.Rows(5).Cells(1).Value = "0.02373"
        Form_ShortM.dgv_SMWindAvailability.Rows(6).Cells(1).Value = "0.02161"
        Form_ShortM.dgv_SMWindAvailability.Rows(7).Cells(1).Value = "0.01772"
        Form_ShortM.dgv_SMWindAvailability.Rows(8).Cells(1).Value = "0.01535"
        Form_ShortM.dgv_SMWindAvailability.Rows(9).Cells(1).Value = "0.01959"
        Form_ShortM.dgv_SMWindAvailability.Rows(10).Cells(1).Value = "0.02532"
        Form_ShortM.dgv_SMWindAvailability.Rows(11).Cells(1).Value = "0.02452"
        Form_ShortM.dgv_SMWindAvailability.Rows(12).Cells(1).Value = "0.02621"
        Form_ShortM.dgv_SMWindAvailability.Rows(13).Cells(1).Value = "0.02090"
        Form_ShortM.dgv_SMWindAvailability.Rows(14).Cells(1).Value = "0.02486"
        Form_ShortM.dgv_SMWindAvailability.Rows(15).Cells(1).Value = "0.03046"
        Form_ShortM.dgv_SMWindAvailability.Rows(16).Cells(1).Value = "0.04072"
        Form_ShortM.dgv_SMWindAvailability.Rows(17).Cells(1).Value = "0.05767"
        Form_ShortM.dgv_SMWindAvailability.Rows(18).Cells(1).Value = "0.07655"
        Form_ShortM.dgv_SMWindAvailability.Rows(19).Cells(1).Value = "0.09663"
        Form_ShortM.dgv_SMWindAvailability.Rows(20).Cells(1).Value = "0.10336"
        Form_ShortM.dgv_SMWindAvailability.Rows(21).Cells(1).Value = "0.12383"
        Form_ShortM.dgv_SMWindAvailability.Rows(22).Cells(1).Value = "0.13247"
        Form_ShortM.dgv_SMWindAvailability.Rows(23).Cells(1).Value = "0.15090"

        ' The hydro values also stay between 0 and 1, ranging from 0.33147 in row 3 to 0.62331 in
        ' row 20.
        Form_ShortM.dgv_SMHydroAvailability.Rows(0).Cells(1).Value = "0.47563"
        Form_ShortM.dgv_SMHydroAvailability.Rows(1).Cells(1).Value = "0.38912"
        Form_ShortM.dgv_SMHydroAvailability.Rows(2).Cells(1).Value = "0.34644"
        Form_ShortM.dgv_SMHydroAvailability.Rows(3).Cells(1).Value = "0.33147"
        Form_ShortM.dgv_SMHydroAvailability.Rows(4).Cells(1).Value = "0.34162"
        Form_ShortM.dgv_SMHydroAvailability.Rows(5).Cells(1).Value = "0.43403"
        Form_ShortM.dgv_SMHydroAvailability.Rows(6).Cells(1).Value = "0.52085"
        Form_ShortM.dgv_SMHydroAvailability.Rows(7).Cells(1).Value = "0.55859"
        Form_ShortM.dgv_SMHydroAvailability.Rows(8).Cells(1).Value = "0.54978"
        Form_ShortM.dgv_SMHydroAvailability.Rows(9).Cells(1).Value = "0.55037"
        Form_ShortM.dgv_SMHydroAvailability.Rows(10).Cells(1).Value = "0.54965"
        Form_ShortM.dgv_SMHydroAvailability.Rows(11).Cells(1).Value = "0.58525"
        Form_ShortM.dgv_SMHydroAvailability.Rows(12).Cells(1).Value = "0.58715"
        Form_ShortM.dgv_SMHydroAvailability.Rows(13).Cells(1).Value = "0.58092"
        Form_ShortM.dgv_SMHydroAvailability.Rows(14).Cells(1).Value = "0.59218"
        Form_ShortM.dgv_SMHydroAvailability.Rows(15).Cells(1).Value = "0.58964"
        Form_ShortM.dgv_SMHydroAvailability.Rows(16).Cells(1).Value = "0.61496"
        Form_ShortM.dgv_SMHydroAvailability.Rows(17).Cells(1).Value = "0.61654"
        Form_ShortM.dgv_SMHydroAvailability.Rows(18).Cells(1).Value = "0.60452"
        Form_ShortM.dgv_SMHydroAvailability.Rows(19).Cells(1).Value = "0.62256"
        Form_ShortM.dgv_SMHydroAvailability.Rows(20).Cells(1).Value = "0.62331"
        Form_ShortM.dgv_SMHydroAvailability.Rows(21).Cells(1).Value = "0.55521"
        Form_ShortM.dgv_SMHydroAvailability.Rows(22).Cells(1).Value = "0.55538"
        Form_ShortM.dgv_SMHydroAvailability.Rows(23).Cells(1).Value = "0.51961"

        ' Hourly values go into column 1 of rows 0 to 23 as text. The highest is 9985.9 in row 19
        ' and the lowest is 5368.4 in row 4.
        Form_ShortM.dgv_SMDemand.Rows(0).Cells(1).Value = "6489.7"
        Form_ShortM.dgv_SMDemand.Rows(1).Cells(1).Value = "5889,8"
        Form_ShortM.dgv_SMDemand.Rows(2).Cells(1).Value = "5574.4"
        Form_ShortM.dgv_SMDemand.Rows(3).Cells(1).Value = "5404.9"
        Form_ShortM.dgv_SMDemand.Rows(4).Cells(1).Value = "5368.4"
        Form_ShortM.dgv_SMDemand.Rows(5).Cells(1).Value = "5465.7"
        Form_ShortM.dgv_SMDemand.Rows(6).Cells(1).Value = "5933.2"
        Form_ShortM.dgv_SMDemand.Rows(7).Cells(1).Value = "6882.5"
        Form_ShortM.dgv_SMDemand.Rows(8).Cells(1).Value = "7814.7"
        Form_ShortM.dgv_SMDemand.Rows(9).Cells(1).Value = "8565.5"
        Form_ShortM.dgv_SMDemand.Rows(10).Cells(1).Value = "8922.2"
        Form_ShortM.dgv_SMDemand.Rows(11).Cells(1).Value = "9164"
        Form_ShortM.dgv_SMDemand.Rows(12).Cells(1).Value = "9028.6"
        Form_ShortM.dgv_SMDemand.Rows(13).Cells(1).Value = "8957.1"
        Form_ShortM.dgv_SMDemand.Rows(14).Cells(1).Value = "9180.6"
        Form_ShortM.dgv_SMDemand.Rows(15).Cells(1).Value = "9083.8"
        Form_ShortM.dgv_SMDemand.Rows(16).Cells(1).Value = "9123.1"
        Form_ShortM.dgv_SMDemand.Rows(17).Cells(1).Value = "9462.7"
        Form_ShortM.dgv_SMDemand.Rows(18).Cells(1).Value = "9846.6"
        Form_ShortM.dgv_SMDemand.Rows(19).Cells(1).Value = "9985.9"
        Form_ShortM.dgv_SMDemand.Rows(20).Cells(1).Value = "9784.9"
        Form_ShortM.dgv_SMDemand.Rows(21).Cells(1).Value = "9406.8"
        Form_ShortM.dgv_SMDemand.Rows(22).Cells(1).Value = "8970.2"
        Form_ShortM.dgv_SMDemand.Rows(23).Cells(1).Value = "8066.4"

        ' Stored as strings, so a value such as "973.0" keeps its trailing zero in the cell until
        ' some reader converts it.
        Form_ShortM.dgv_SMSRP.Rows(0).Cells(1).Value = "961.2"
        Form_ShortM.dgv_SMSRP.Rows(1).Cells(1).Value = "967.5"
        Form_ShortM.dgv_SMSRP.Rows(2).Cells(1).Value = "973.0"
        Form_ShortM.dgv_SMSRP.Rows(3).Cells(1).Value = "975.9"
        Form_ShortM.dgv_SMSRP.Rows(4).Cells(1).Value = "963.1"
        Form_ShortM.dgv_SMSRP.Rows(5).Cells(1).Value = "980.8"
        Form_ShortM.dgv_SMSRP.Rows(6).Cells(1).Value = "1031.1"
        Form_ShortM.dgv_SMSRP.Rows(7).Cells(1).Value = "1246.5"
        Form_ShortM.dgv_SMSRP.Rows(8).Cells(1).Value = "1292.9"
        Form_ShortM.dgv_SMSRP.Rows(9).Cells(1).Value = "1333.4"
        Form_ShortM.dgv_SMSRP.Rows(10).Cells(1).Value = "1314.6"
        Form_ShortM.dgv_SMSRP.Rows(11).Cells(1).Value = "1336.4"
        Form_ShortM.dgv_SMSRP.Rows(12).Cells(1).Value = "1355.5"
        Form_ShortM.dgv_SMSRP.Rows(13).Cells(1).Value = "1336.9"
        Form_ShortM.dgv_SMSRP.Rows(14).Cells(1).Value = "1333.6"
        Form_ShortM.dgv_SMSRP.Rows(15).Cells(1).Value = "1321.3"
        Form_ShortM.dgv_SMSRP.Rows(16).Cells(1).Value = "1311"
        Form_ShortM.dgv_SMSRP.Rows(17).Cells(1).Value = "1318.6"
        Form_ShortM.dgv_SMSRP.Rows(18).Cells(1).Value = "1328.9"
        Form_ShortM.dgv_SMSRP.Rows(19).Cells(1).Value = "1327.1"
        Form_ShortM.dgv_SMSRP.Rows(20).Cells(1).Value = "1326.8"
        Form_ShortM.dgv_SMSRP.Rows(21).Cells(1).Value = "1295.9"
        Form_ShortM.dgv_SMSRP.Rows(22).Cells(1).Value = "1247.6"
        Form_ShortM.dgv_SMSRP.Rows(23).Cells(1).Value = "1257.5"

        ' The grid is rebuilt from the unit grids. Coal rows 0 to 7 take
        ' NumericColdStartupCoal.Value (9, set above) and gas rows 8 to 22 take
        ' NumericColdStartupGas.Value (6). Each cell holds the Decimal read at that moment, and
        ' nothing in this handler links it back to the control afterwards.
        Form_ShortM.dgv_SMShutdownDowntime.Rows.Clear()
        For i = 0 To (Form_ShortM.dgv_CoalUnits.RowCount - 2)

            Form_ShortM.dgv_SMShutdownDowntime.Rows.Add(Form_ShortM.dgv_CoalUnits.Rows(i).Cells(0).Value, Form_ShortM.NumericColdStartupCoal.Value)

        Next

        For i = 0 To (Form_ShortM.dgv_GasUnits.RowCount - 2)

            Form_ShortM.dgv_SMShutdownDowntime.Rows.Add(Form_ShortM.dgv_GasUnits.Rows(i).Cells(0).Value, Form_ShortM.NumericColdStartupGas.Value)

        Next

        ' Uses the same two-loop pattern: coal rows copy NumericMinDownTimeCoal (4) and gas rows
        ' copy NumericMinDownTimeGas (3). Clearing first keeps a second click from appending
        ' another 23 rows.
        Form_ShortM.dgv_SMDowntime.Rows.Clear()
        For i = 0 To (Form_ShortM.dgv_CoalUnits.RowCount - 2)

            Form_ShortM.dgv_SMDowntime.Rows.Add(Form_ShortM.dgv_CoalUnits.Rows(i).Cells(0).Value, Form_ShortM.NumericMinDownTimeCoal.Value)

        Next

        For i = 0 To (Form_ShortM.dgv_GasUnits.RowCount - 2)

            Form_ShortM.dgv_SMDowntime.Rows.Add(Form_ShortM.dgv_GasUnits.Rows(i).Cells(0).Value, Form_ShortM.NumericMinDownTimeGas.Value)

        Next

        ' This last grid follows the same split. The 8 coal rows get NumericMinUpTimeCoal (8) and
        ' the 15 gas rows get NumericMinUpTimeGas (4), 23 rows in all.
        Form_ShortM.dgv_SMUptime.Rows.Clear()
        For i = 0 To (Form_ShortM.dgv_CoalUnits.RowCount - 2)

            Form_ShortM.dgv_SMUptime.Rows.Add(Form_ShortM.dgv_CoalUnits.Rows(i).Cells(0).Value, Form_ShortM.NumericMinUpTimeCoal.Value)

        Next

        For i = 0 To (Form_ShortM.dgv_GasUnits.RowCount - 2)

            Form_ShortM.dgv_SMUptime.Rows.Add(Form_ShortM.dgv_GasUnits.Rows(i).Cells(0).Value, Form_ShortM.NumericMinUpTimeGas.Value)

        Next

    End Sub

End Class
