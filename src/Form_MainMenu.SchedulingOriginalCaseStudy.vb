' Fills the short-term scheduling form and the ramps form with one fixed case study: 8 coal units,
' 15 gas units, and hourly renewable, hydro, demand and reserve data. Every value is written as
' text straight into grid cells and text boxes. The single click handler works on the default
' instances of Form_ShortM and Form_Ramps, so whatever it writes is what those forms hold when
' they are next read or run. Order matters: the coal and gas unit-name grids are built first,
' several per-unit grids are then rebuilt from those names in coal-then-gas order, and values are
' afterwards written by row index into that order. The downtime and uptime grids come last because
' they copy numeric-control values set a few steps earlier.
Partial Public Class Form_MainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces the content of the grids it rebuilds rather than merging into them: each grid that
    ''' gets rows added here is cleared first, so clicking the item twice gives the same rows, not
    ''' duplicates. The hourly grids (inflows, availability, demand, reserve) are only written by
    ''' index and are never cleared, so any rows they already hold beyond row 23 stay as they were.
    ''' </summary>
    Private Sub OrignalVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrignalVersionToolStripMenuItem.Click

        ' Disabling the simplified-model choice here, and checking the original-model option
        ' further down, keeps the screen on the model variant whose data this handler loads.
        Form_ShortM.rb_SimplifiedModel.Enabled = False

        'Original Parameters Load
        'Original Power Units
        'Coal Units
        Form_ShortM.dgv_CoalUnits.Rows.Clear()
        ' Eight empty rows are added first and named by index below. This count fixes how many
        ' coal units every derived grid gets, because the later loops walk this grid's rows rather
        ' than a fixed list.
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        Form_ShortM.dgv_CoalUnits.Rows.Add()
        ' The row order here (Sines1 to Sines4, then Pego1 to Pego4) becomes the coal order in the
        ' fuel-cost, variable-cost, emission, downtime and uptime grids, and the later index
        ' writes assume that order.
        Form_ShortM.dgv_CoalUnits.Rows(0).Cells(0).Value = "Sines1"
        Form_ShortM.dgv_CoalUnits.Rows(1).Cells(0).Value = "Sines2"
        Form_ShortM.dgv_CoalUnits.Rows(2).Cells(0).Value = "Sines3"
        Form_ShortM.dgv_CoalUnits.Rows(3).Cells(0).Value = "Sines4"
        Form_ShortM.dgv_CoalUnits.Rows(4).Cells(0).Value = "Pego1"
        Form_ShortM.dgv_CoalUnits.Rows(5).Cells(0).Value = "Pego2"
        Form_ShortM.dgv_CoalUnits.Rows(6).Cells(0).Value = "Pego3"
        Form_ShortM.dgv_CoalUnits.Rows(7).Cells(0).Value = "Pego4"
        'Gas Units
        Form_ShortM.dgv_GasUnits.Rows.Clear()
        ' Fifteen gas rows, named below. Together with the eight coal rows this gives the 23
        ' thermal units that the combined grids expect.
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
        ' Gas names use plain ASCII spellings such as "Carrico", in line with the warning about
        ' special characters in unit names shown further down.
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

        'Flat Renewables
        Form_ShortM.txt_ECcosts.Text = "22.253542"

        'Original Spin Reserve
        Form_ShortM.txt_SMSpinReserve.Text = "10"

        'Original Max Power Coal
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Clear()
        ' Rows.Add with two values fills the name and capacity columns directly, so this grid does
        ' not depend on the unit-name grids. Its names are typed separately and are not copied
        ' from those grids.
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Sines1", "298")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Sines2", "298")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Sines3", "298")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Sines4", "298")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Pego1", "157")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Pego2", "157")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Pego3", "157")
        Form_ShortM.dgv_SMCoalUnitsCapacity.Rows.Add("Pego4", "157")

        'Original Max Power Gas
        Form_ShortM.dgv_SMGasUnitsCapacity.Rows.Clear()
        ' Gas maximum capacities are stored as strings with a dot decimal separator, for example
        ' "34.31". No number parsing happens in this handler.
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


        'Original Min Power Coal
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Clear()
        ' Each minimum is exactly half the unit's maximum from the grid above: Sines 298 / 2 = 149
        ' and Pego 157 / 2 = 78.5.
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Sines1", "149")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Sines2", "149")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Sines3", "149")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Sines4", "149")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Pego1", "78.5")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Pego2", "78.5")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Pego3", "78.5")
        Form_ShortM.dgv_SMCoalUnitsMinCapacity.Rows.Add("Pego4", "78.5")

        'Original Min Power Gas
        Form_ShortM.dgv_SMGasUnitsMinCapacity.Rows.Clear()
        ' Gas minimums follow the same half-of-maximum rule, e.g. FigueiraFoz 34.31 / 2 = 17.155
        ' and PegoCC 415 / 2 = 207.5. Changing a maximum does not update its minimum, so both
        ' lists have to be edited together.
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

        ' Form_ShortM is used through its VB default instance, so the grids filled above belong to
        ' the same object that Show now displays. The rest of the handler keeps writing into that
        ' form while it is visible.
        Form_ShortM.Show()

        'Original Data import of input parameters(bunch of txts)
        FExists.GamsFileExists()

        ' MsgBox is modal, so everything after this line is written only once the user dismisses
        ' the message: the horizon, costs, ramps, hourly data and downtime grids.
        MsgBox("No special characters are authorized. Errors may occur. Example for a power units name: Replace carriço by carrico.", MsgBoxStyle.Information)
        'Disable Spin Reserve Validators and Emissions
        Form_ShortM.btn_SMUnitsValidation.Enabled = False
        Form_ShortM.rdb_SMEmissionsVariations.Enabled = False
        Form_ShortM.Combo_Horizontime.Enabled = False

        'Original TotalThermalUnits
        Form_ShortM.dgv_TotalThermalUnits.Rows.Clear()
        ' 23 rows, eight coal then fifteen gas, in the same order as the two unit grids. This grid
        ' is filled by index and is not copied from those grids.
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
        'Gas Units
        Form_ShortM.dgv_TotalThermalUnits.Rows(8).Cells(0).Value = "Carrico"
        ' Gas names start at row 8 because rows 0 to 7 hold the coal units. A gas unit at row k of
        ' the gas grid therefore sits at row k + 8 here; for example, Tapada1 moves from gas row
        ' 10 to row 18.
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


        'Original Model 
        Form_ShortM.rb_OriginalModel.Checked = True

        'Original Horizon time
        Form_ShortM.Combo_Horizontime.Text = "24"


        'Original Fuel Costs
        If Form_ShortM.rb_OriginalModel.Checked = True Then

            ' The original-model option was checked just above, so this branch always runs here
            ' and the cost column header always reads per MWh.
            Form_ShortM.dgv_SMFuelCosts.Columns(1).HeaderText = "Fuel Costs (€/MWh)"

        End If

        ' The grid is emptied and rebuilt from the unit-name grids, so its rows carry only names
        ' until the cost values are written by index further down.
        Form_ShortM.dgv_SMFuelCosts.Rows.Clear()
        ' The bound RowCount - 2 stops one short of the last row, which relies on the grid keeping
        ' its trailing new-entry row. With 8 coal rows plus that row, RowCount is 9 and i runs 0
        ' to 7. Without that row the last coal unit would be skipped, and the index writes up to
        ' row 22 below would fail with an out-of-range error.
        For i As Integer = 0 To Form_ShortM.dgv_CoalUnits.RowCount - 2

            ' Passing only the name fills column 0. The cost cell in column 1 stays empty until it
            ' is set by row index later in this handler.
            Form_ShortM.dgv_SMFuelCosts.Rows.Add(Form_ShortM.dgv_CoalUnits.Rows(i).Cells(0).Value)

        Next

        ' Gas names are appended after the coal ones, so the finished grid has coal in rows 0 to 7
        ' and gas in rows 8 to 22. The index writes below assume this layout.
        For i As Integer = 0 To Form_ShortM.dgv_GasUnits.RowCount - 2

            Form_ShortM.dgv_SMFuelCosts.Rows.Add(Form_ShortM.dgv_GasUnits.Rows(i).Cells(0).Value)

        Next

        'Original Thermal Variable Costs
        Form_ShortM.dgv_SMThermalVariableCosts.Rows.Clear()
        ' Same rebuild-from-names pattern as the fuel-cost grid, giving the same 23-row
        ' coal-then-gas layout.
        For i As Integer = 0 To Form_ShortM.dgv_CoalUnits.RowCount - 2

            Form_ShortM.dgv_SMThermalVariableCosts.Rows.Add(Form_ShortM.dgv_CoalUnits.Rows(i).Cells(0).Value)

        Next

        ' Gas rows land at indices 8 to 22 here too. The same RowCount - 2 bound, with 15 gas rows
        ' plus the new-entry row, gives i from 0 to 14.
        For i As Integer = 0 To Form_ShortM.dgv_GasUnits.RowCount - 2

            Form_ShortM.dgv_SMThermalVariableCosts.Rows.Add(Form_ShortM.dgv_GasUnits.Rows(i).Cells(0).Value)

        Next



        'Original CO2 Emissions
        Form_ShortM.dgv_SMCO2Emissions.Rows.Clear()
        ' Emission rows are built the same way, names only, with the factors filled in by index
        ' further down.
        For i As Integer = 0 To Form_ShortM.dgv_CoalUnits.RowCount - 2

            Form_ShortM.dgv_SMCO2Emissions.Rows.Add(Form_ShortM.dgv_CoalUnits.Rows(i).Cells(0).Value)

        Next

        For i As Integer = 0 To Form_ShortM.dgv_GasUnits.RowCount - 2

            Form_ShortM.dgv_SMCO2Emissions.Rows.Add(Form_ShortM.dgv_GasUnits.Rows(i).Cells(0).Value)

        Next

        'Original Startup Costs Coal
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Clear()
        ' The startup and shutdown grids are typed out with name and value together and are not
        ' derived from the unit grids. A unit added to the unit grids does not appear here unless
        ' it is added to these lists as well.
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Sines1", "2947.3")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Sines2", "2947.3")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Sines3", "2947.3")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Sines4", "2947.3")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Pego1", "1552.7")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Pego2", "1552.7")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Pego3", "1552.7")
        Form_ShortM.dgv_SMCoalHotStartup.Rows.Add("Pego4", "1552.7")

        'Original Startup Costs Calor
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Clear()
        ' Cold-start figures are about twice the hot-start ones above, e.g. 2947.3 hot against
        ' 5894.5 cold for each Sines unit.
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Sines1", "5894.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Sines2", "5894.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Sines3", "5894.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Sines4", "5894.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Pego1", "3105.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Pego2", "3105.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Pego3", "3105.5")
        Form_ShortM.dgv_SMCoalColdStartup.Rows.Add("Pego4", "3105.5")

        'Original Shutdown Costs Coal
        Form_ShortM.dgv_SMCoalShutdown.Rows.Clear()
        ' Coal shutdown figures repeat the cold-start values unit for unit: 5894.5 for each Sines
        ' unit and 3105.5 for each Pego unit.
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Sines1", "5894.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Sines2", "5894.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Sines3", "5894.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Sines4", "5894.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Pego1", "3105.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Pego2", "3105.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Pego3", "3105.5")
        Form_ShortM.dgv_SMCoalShutdown.Rows.Add("Pego4", "3105.5")

        'Original Startup Costs  Gas
        Form_ShortM.dgv_SMGasHotStartup.Rows.Clear()
        ' Gas hot-start costs share one value within each plant group, e.g. all three Ribatejo
        ' units at 1658.5.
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

        'Original Start Up Costs  Gas
        Form_ShortM.dgv_SMGasColdStartup.Rows.Clear()
        ' Gas cold-start costs are again about double the hot figures; for Carrico, 126.9 hot
        ' becomes 253.8 cold, exactly twice.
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

        'Original Shutdown Costs  Gas
        Form_ShortM.dgv_SMGasShutdown.Rows.Clear()
        ' Gas shutdown costs match the gas cold-start list above, value for value.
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

        'Original Cold Start Up Gas
        Form_ShortM.NumericColdStartupGas.Value = ("6")

        'Original Cold Start Up Coal
        Form_ShortM.NumericColdStartupCoal.Value = ("9")

        'Original Min downtime Coal
        Form_ShortM.NumericMinDownTimeCoal.Value = ("4")

        'Original Min downtime Gas
        Form_ShortM.NumericMinDownTimeGas.Value = ("3")

        'Original Min uptime Coal
        Form_ShortM.NumericMinUpTimeCoal.Value = ("8")

        'Original Min uptime Gas
        Form_ShortM.NumericMinUpTimeGas.Value = ("4")

        'Original Ramp Up(MW/H)
        Form_Ramps.dgv_SMRampUp.Rows.Clear()
        ' The ramp grids live on Form_Ramps and are filled through its default instance without
        ' showing that form. Each ramp grid holds all 23 units in one list, in the same
        ' coal-then-gas order.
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


        'Original Ramp Down(MW/H)
        Form_Ramps.dgv_SMRampDown.Rows.Clear()
        ' Every unit's ramp-down limit is below its ramp-up limit, e.g. Sines 50.7 against 60.8
        ' and Carrico 5.1 against 6.1.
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

        'Original Startup Ramp(MW/H)
        Form_Ramps.dgv_SMStartupRamp.Rows.Clear()
        ' Startup ramps exceed the normal ramp-up rates for every unit, e.g. Sines 172.3 against
        ' 60.8.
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

        'Original Shutdown Ramp(MW/H)
        Form_Ramps.dgv_SMShutdownRamp.Rows.Clear()
        ' Shutdown ramps are slightly below the startup ramps for every unit, e.g. Sines 162.2
        ' against 172.3.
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

        'Original Data
        'Original Fuel Costs
        '''Coal
        Form_ShortM.dgv_SMFuelCosts.Rows(0).Cells(1).Value = "13.4662"
        ' These writes, starting with row 0 above, depend on the layout built by the loops
        ' earlier: rows 0 to 7 are the coal units, so all eight get the same coal figure. If the
        ' unit grids were reordered, these values would land against the wrong names.
        Form_ShortM.dgv_SMFuelCosts.Rows(1).Cells(1).Value = "13.4662"
        Form_ShortM.dgv_SMFuelCosts.Rows(2).Cells(1).Value = "13.4662"
        Form_ShortM.dgv_SMFuelCosts.Rows(3).Cells(1).Value = "13.4662"
        Form_ShortM.dgv_SMFuelCosts.Rows(4).Cells(1).Value = "13.4662"
        Form_ShortM.dgv_SMFuelCosts.Rows(5).Cells(1).Value = "13.4662"
        Form_ShortM.dgv_SMFuelCosts.Rows(6).Cells(1).Value = "13.4662"
        Form_ShortM.dgv_SMFuelCosts.Rows(7).Cells(1).Value = "13.4662"
        ''Gas
        Form_ShortM.dgv_SMFuelCosts.Rows(8).Cells(1).Value = "45.17"
        ' Rows 8 to 22 are the fifteen gas units, and each gets the same gas fuel cost.
        Form_ShortM.dgv_SMFuelCosts.Rows(9).Cells(1).Value = "45.17"
        Form_ShortM.dgv_SMFuelCosts.Rows(10).Cells(1).Value = "45.17"
        Form_ShortM.dgv_SMFuelCosts.Rows(11).Cells(1).Value = "45.17"
        Form_ShortM.dgv_SMFuelCosts.Rows(12).Cells(1).Value = "45.17"
        Form_ShortM.dgv_SMFuelCosts.Rows(13).Cells(1).Value = "45.17"
        Form_ShortM.dgv_SMFuelCosts.Rows(14).Cells(1).Value = "45.17"
        Form_ShortM.dgv_SMFuelCosts.Rows(15).Cells(1).Value = "45.17"
        Form_ShortM.dgv_SMFuelCosts.Rows(16).Cells(1).Value = "45.17"
        Form_ShortM.dgv_SMFuelCosts.Rows(17).Cells(1).Value = "45.17"
        Form_ShortM.dgv_SMFuelCosts.Rows(18).Cells(1).Value = "45.17"
        Form_ShortM.dgv_SMFuelCosts.Rows(19).Cells(1).Value = "45.17"
        Form_ShortM.dgv_SMFuelCosts.Rows(20).Cells(1).Value = "45.17"
        Form_ShortM.dgv_SMFuelCosts.Rows(21).Cells(1).Value = "45.17"
        Form_ShortM.dgv_SMFuelCosts.Rows(22).Cells(1).Value = "45.17"

        'Thermal Variable Costs
        '''Coal
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(0).Cells(1).Value = "2.2"
        ' Coal variable costs fill rows 0 to 7 by the same index rule, and the gas figure starts
        ' at row 8.
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(1).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(2).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(3).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(4).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(5).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(6).Cells(1).Value = "2.2"
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(7).Cells(1).Value = "2.2"
        ''Gas
        Form_ShortM.dgv_SMThermalVariableCosts.Rows(8).Cells(1).Value = "1.32"
        ' Gas rows 8 to 22 get 1.32. Writing row 22 needs all 23 names to have been copied in by
        ' the loops above.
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

        'CO2 Emissions
        ''Coal
        Form_ShortM.dgv_SMCO2Emissions.Rows(0).Cells(1).Value = "0.844"
        ' The coal emission factor 0.844 goes to rows 0 to 7, and the gas factor 0.369 starts at
        ' row 8.
        Form_ShortM.dgv_SMCO2Emissions.Rows(1).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(2).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(3).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(4).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(5).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(6).Cells(1).Value = "0.844"
        Form_ShortM.dgv_SMCO2Emissions.Rows(7).Cells(1).Value = "0.844"
        ''Gas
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

        'Original Wind variable O&M costs
        Form_ShortM.txt_WindVariableOMcosts.Text = "2"

        'Original Dams variable O&M
        Form_ShortM.txt_DamsVariableOMcosts.Text = "2.71"

        'Original Runofriver variable O&M
        Form_ShortM.txt_RunofriverVariableOMcosts.Text = "2.71"

        'Original PumpingO&M
        Form_ShortM.txt_PumpingVariableOMcosts.Text = "2.71"

        'Original Installed Wind Capacity
        Form_ShortM.txt_WindCapacity.Text = "4080"

        'Original Dams Capacity of all Units
        Form_ShortM.txt_DamsCapacity.Text = "2649.8"

        'Original Runofriver Capacity of all Units
        Form_ShortM.txt_RunofriverCapacity.Text = "2583"

        'Original Reversible Pumping Capacity of all Unitts
        Form_ShortM.txt_PumpingCapacity.Text = "1057.3"

        'Original Dams Maximum reservoir level
        Form_ShortM.txt_DamsMaxReservoirLevel.Text = "3500000"

        'Original Dams Inicial reservoir level
        Form_ShortM.txt_DamsInicialReservoirLevel.Text = "1521000"

        'Original Reversible pumping max reservoir level
        Form_ShortM.txt_PumpingMaxReservoirLevel.Text = "1000000"

        'Original Pumping min reservoir level
        Form_ShortM.txt_PumpingMinimumReservoirLevel.Text = "240000"

        'Original Inicial reservoir level Pumping
        Form_ShortM.txt_PumpingInicialReservoirLevel.Text = "412660"

        'Original Pumping O&M costs
        Form_ShortM.txt_Pumpingcosts.Text = "1.5"

        'Original Inflows
        Form_ShortM.dgv_SMInflows.Rows(0).Cells(1).Value = "1010.8"
        ' The hourly grids are never cleared or extended here; only rows 0 to 23 are written,
        ' matching the 24-hour horizon set above. They must already hold at least 24 rows,
        ' otherwise the row indexer throws an out-of-range error.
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

        'Original Wind Availability(pu)
        Form_ShortM.dgv_SMWindAvailability.Rows(0).Cells(1).Value = "0.00906"
        ' Wind availability is written hour by hour into rows 0 to 23. The profile climbs from
        ' 0.00906 at row 0 to 0.15090 at row 23.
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

        'Original Hydro Availability(pu)
        Form_ShortM.dgv_SMHydroAvailability.Rows(0).Cells(1).Value = "0.47563"
        ' Hydro availability stays above every wind value throughout. It ranges from 0.33147 at
        ' row 3 to 0.62331 at row 20.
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

        'Original Demand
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
        ' Demand, like the other hourly grids, is stored as text exactly as typed. No conversion
        ' or checking happens in this handler.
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

        'Original SRP
        Form_ShortM.dgv_SMSRP.Rows(0).Cells(1).Value = "961.2"
        ' Reserve values fill the same 24 hourly rows, one per hour, separately from the single
        ' spin-reserve value typed into its text box earlier.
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

        'Original Shutdown Costs: Downtime Data
        'Original Shutdown Period
        Form_ShortM.dgv_SMShutdownDowntime.Rows.Clear()
        ' This grid is built after the numeric controls were set above because each row copies the
        ' control's current value. Moving this block earlier would copy whatever values the
        ' controls held before this handler ran.
        For i As Integer = 0 To Form_ShortM.dgv_CoalUnits.RowCount - 2

            ' Each coal row pairs the unit name with the coal cold-startup setting, which is 9
            ' here, so Sines1 through Pego4 all get 9.
            Form_ShortM.dgv_SMShutdownDowntime.Rows.Add(Form_ShortM.dgv_CoalUnits.Rows(i).Cells(0).Value, Form_ShortM.NumericColdStartupCoal.Value)

        Next

        For i As Integer = 0 To Form_ShortM.dgv_GasUnits.RowCount - 2

            ' Gas rows follow with the gas setting, which is 6 here, so rows 8 to 22 all get 6.
            Form_ShortM.dgv_SMShutdownDowntime.Rows.Add(Form_ShortM.dgv_GasUnits.Rows(i).Cells(0).Value, Form_ShortM.NumericColdStartupGas.Value)

        Next

        'Original Downtime
        Form_ShortM.dgv_SMDowntime.Rows.Clear()
        ' Minimum downtimes are copied the same way: 4 for every coal unit and 3 for every gas
        ' unit.
        For i As Integer = 0 To Form_ShortM.dgv_CoalUnits.RowCount - 2

            Form_ShortM.dgv_SMDowntime.Rows.Add(Form_ShortM.dgv_CoalUnits.Rows(i).Cells(0).Value, Form_ShortM.NumericMinDownTimeCoal.Value)

        Next

        For i As Integer = 0 To Form_ShortM.dgv_GasUnits.RowCount - 2

            Form_ShortM.dgv_SMDowntime.Rows.Add(Form_ShortM.dgv_GasUnits.Rows(i).Cells(0).Value, Form_ShortM.NumericMinDownTimeGas.Value)

        Next

        'Original Uptime
        Form_ShortM.dgv_SMUptime.Rows.Clear()
        ' Uptimes work the same way: 8 for each coal unit and 4 for each gas unit. Changing one of
        ' the numeric values above changes every row of that fuel type.
        For i As Integer = 0 To Form_ShortM.dgv_CoalUnits.RowCount - 2

            Form_ShortM.dgv_SMUptime.Rows.Add(Form_ShortM.dgv_CoalUnits.Rows(i).Cells(0).Value, Form_ShortM.NumericMinUpTimeCoal.Value)

        Next

        For i As Integer = 0 To Form_ShortM.dgv_GasUnits.RowCount - 2

            Form_ShortM.dgv_SMUptime.Rows.Add(Form_ShortM.dgv_GasUnits.Rows(i).Cells(0).Value, Form_ShortM.NumericMinUpTimeGas.Value)

        Next

    End Sub

End Class
