' The scheduling screen (Form_ShortM) and its ramps form (Form_Ramps), driven from the main menu.
Public Class ShortMTests

    ''' <summary>
    ''' The eight coal unit names, in the order the case-study fills write them. They come first in
    ''' every expected all-thermal-units file.
    ''' </summary>
    Private Shared ReadOnly Carvao As String() = {"Sines1", "Sines2", "Sines3", "Sines4", "Pego1", "Pego2", "Pego3", "Pego4"}
    ''' <summary>
    ''' The fifteen gas unit names, which follow the coal ones in the expected all-thermal-units
    ''' files.
    ''' </summary>
    Private Shared ReadOnly Gas As String() = {"Carrico", "FigueiraFoz", "Ribatejo1", "Ribatejo2", "Ribatejo3", "Energin", "Lares1", "Lares2", "Soporgen1", "Soporgen2", "Tapada1", "Tapada2", "Tapada3", "PegoCC1", "PegoCC2"}

    ' A fresh scheduling screen, opened as File > New > Scheduling Problem or through a case-study fill.
    Private Shared Function Abrir(Optional menu As ToolStripMenuItem = Nothing) As Aplicação_gráfica.Form_ShortM
        ' Closing the shown screen and disposing Form_Ramps makes My.Forms build new default
        ' instances on their next use, so each test starts from fresh grids and options.
        If Forms.Form_ShortM.Visible Then Forms.Form_ShortM.Close()
        Forms.Form_Ramps.Dispose()
        ' With no item given, the blank File > New > Scheduling Problem is used; a case-study item
        ' opens the screen already filled.
        If menu Is Nothing Then menu = Forms.Form_MainMenu.SchedulingProblemToolStripMenuItem
        menu.PerformClick()
        ' The instance is read after the click, so it is the one the menu item showed and not the
        ' closed one.
        Return Forms.Form_ShortM
    End Function

    ' Raises a protected On... event method of a control, as the control does for the user's keys.
    Private Shared Sub Disparar(c As Control, metodo As String, e As EventArgs)
        ' The overload is chosen by the exact run-time type of e, so a KeyEventArgs finds
        ' OnKeyDown(KeyEventArgs). NonPublic is needed because the On... methods are protected. A
        ' name with no such overload leaves GetMethod with Nothing, and the call throws.
        c.GetType().GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ' Types a value into a cell and leaves it, so that the grid's CellEndEdit runs.
    Private Shared Sub Escrever(dgv As DataGridView, coluna As Integer, linha As Integer, valor As String)
        ' The grid's tab pages are brought forward first, as the user sees a grid before typing in
        ' it.
        Mostrar(dgv)
        dgv(coluna, linha).Value = valor
        ' Setting Value in code raises no CellEndEdit, so the event is raised by hand for the same
        ' column and row. Its handler can then check or change the value just typed.
        Disparar(dgv, "OnCellEndEdit", New DataGridViewCellEventArgs(coluna, linha))
    End Sub

    ''' <summary>
    ''' Joins the lines with LF and ends with one more LF, the form Ler gives a saved file.
    ''' Linhas("a", "b") gives "a" LF "b" LF, and an empty string stands for an empty line.
    ''' </summary>
    Private Shared Function Linhas(ParamArray l As String()) As String
        Return String.Join(vbLf, l) & vbLf
    End Function

    Private Shared Function Pares(nomes As String(), valores As String()) As String
        ' Pairs each name with the value at the same index, separated by one space. Pares({"C1",
        ' "G1"}, {"3", "4"}) gives "C1 3" LF "G1 4" LF. valores needs at least as many items as
        ' nomes, or the lookup throws.
        Return Linhas(nomes.Select(Function(n, i) n & " " & valores(i)).ToArray())
    End Function

    Private Shared Function Repetir(valor As String, n As Integer) As String()
        ' n copies of one value, joined below to give the coal units one value and the gas units
        ' another.
        Return Enumerable.Repeat(valor, n).ToArray()
    End Function

    <Fact>
    Public Sub Horizon_gives_the_hourly_grids_their_rows_and_saves_the_hours()
        NaJanela(Sub()
                     Dim f = Abrir()
                     ' The horizon offers only 24 and 168 hours, in that order.
                     Assert.Equal({"24", "168"}, f.Combo_Horizontime.Items.Cast(Of String)().ToArray())
                     f.Combo_Horizontime.SelectedItem = "168"
                     For Each g In {f.dgv_SMDemand, f.dgv_SMSRP, f.dgv_SMInflows, f.dgv_SMWindAvailability, f.dgv_SMHydroAvailability}
                         Assert.Equal(168, g.RowCount)
                         ' Column 0 numbers the hours from 0, so after choosing 168 the last row,
                         ' index 167, reads "167" in every hourly grid.
                         Assert.Equal("167", g(0, 167).Value)
                     Next
                     Clicar(f.btn_SMHorizonTimeSave)
                 End Sub)
        ' The file is read after NaJanela returns, when the click handler has finished writing. It
        ' must hold the hours 0 to 167, one per line.
        Assert.Equal(Linhas(Enumerable.Range(0, 168).Select(Function(i) CStr(i)).ToArray()), Ler("SM_HorizonTime.inc"))
    End Sub

    <Fact>
    Public Sub Units_are_entered_validated_into_every_unit_table_and_saved()
        NaJanela(Sub()
                     Dim f = Abrir()
                     f.dgv_CoalUnits.Rows.Add("X")
                     ' Clear removes the typed unit and leaves one row, which is the grid's row
                     ' for typing a new unit.
                     Clicar(f.btn_ClearCoalUnits)
                     Assert.Equal(1, f.dgv_CoalUnits.RowCount)
                     f.dgv_CoalUnits.Rows.Add("C1")
                     f.dgv_CoalUnits.Rows.Add("C2")
                     f.dgv_GasUnits.Rows.Add("G1")
                     ' Validation copies the coal units, then the gas units, into each table
                     ' checked below, including the ramp-up grid on Form_Ramps.
                     Clicar(f.btn_SMUnitsValidation)
                     For Each g In {f.dgv_TotalThermalUnits, f.dgv_SMThermalVariableCosts, f.dgv_SMCO2Emissions, f.dgv_SMUptime, Forms.Form_Ramps.dgv_SMRampUp}
                         ' The new row at the end of each grid is skipped, so only the three unit
                         ' names are compared, coal first.
                         Assert.Equal({"C1", "C2", "G1"}, g.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
                     Next
                     ' A value typed for a unit stays when the user moves through the units' cells.
                     f.dgv_SMThermalVariableCosts(1, 1).Value = "3"
                     ' Values are typed into two tables before the current cell moves through the
                     ' units grid, to show that moving does not overwrite them.
                     Forms.Form_Ramps.dgv_SMRampUp(1, 2).Value = "40"
                     Mostrar(f.dgv_TotalThermalUnits)
                     f.dgv_TotalThermalUnits.CurrentCell = f.dgv_TotalThermalUnits(0, 1)
                     f.dgv_TotalThermalUnits.CurrentCell = f.dgv_TotalThermalUnits(0, 0)
                     ' Both typed values must still be in place after the current cell moved from
                     ' row 1 back to row 0.
                     Assert.Equal({"3", "40"}, {f.dgv_SMThermalVariableCosts(1, 1).Value, Forms.Form_Ramps.dgv_SMRampUp(1, 2).Value})
                     ' The minimum capacity grid gets one row for each coal unit, here two, and
                     ' the gas capacity grid gets one row for G1.
                     Assert.Equal(2, f.dgv_SMCoalUnitsMinCapacity.RowCount)
                     Assert.Equal(1, f.dgv_SMGasUnitsCapacity.RowCount)
                     Clicar(f.btn_saveCoalUnits, f.btn_saveGasUnits, f.btn_saveThermalUnits, f.btn_saveRenewableUnits)
                 End Sub)
        ' The unit grids end with the row where the user types a new unit.
        Assert.Equal(Linhas("C1", "C2", ""), Ler("SM_CoalUnits.inc"))
        ' The gas file also ends with the empty new-row line after G1.
        Assert.Equal(Linhas("G1", ""), Ler("SM_GasUnits.inc"))
        ' The all-thermal file holds only the three names, coal first, with no empty line at the
        ' end.
        Assert.Equal(Linhas("C1", "C2", "G1"), Ler("SM_AllThermalUnits.inc"))
        ' Each renewable unit file holds one fixed name; TrimEnd removes the line end before
        ' comparing.
        Assert.Equal({"wind", "dams", "run-of-river", "pumping"}, {"Wind", "Hydro", "ROR", "Pumping"}.Select(Function(n) Ler("SM_" & n & "Units.inc").TrimEnd()).ToArray())
    End Sub

    <Fact>
    Public Sub Model_choice_switches_panels_and_rebuilds_the_cost_grids()
        ' The texts of the message boxes raised while the model choice changes are kept for the
        ' check after the run.
        Dim mensagens = NaJanela(Sub()
                                     Dim f = Abrir()
                                     f.dgv_CoalUnits.Rows.Add("C1")
                                     f.dgv_GasUnits.Rows.Add("G1")
                                     ' A new screen starts on the simplified model with Panel1
                                     ' disabled.
                                     Assert.True(f.rb_SimplifiedModel.Checked)
                                     Assert.False(f.Panel1.Enabled)
                                     f.rb_OriginalModel.Checked = True
                                     ' The original model enables the panel, the ramps button,
                                     ' TabPage10 and the CO2 grid, and disables the coefficient
                                     ' panel. And is used instead of AndAlso, so every property is
                                     ' read.
                                     Assert.True(f.Panel1.Enabled And f.btn_SMRamps.Enabled And f.TabPage10.Enabled And f.dgv_SMCO2Emissions.Enabled And Not f.panel_ThermalCoefficients.Enabled)
                                     ' In the original model the fuel cost grid is rebuilt from
                                     ' every thermal unit, coal first, and priced per MWh.
                                     Assert.Equal({"C1", "G1"}, f.dgv_SMFuelCosts.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
                                     Assert.Equal("Fuel Costs (€/MWh)", f.dgv_SMFuelCosts.Columns(1).HeaderText)
                                     f.rb_SimplifiedModel.Checked = True
                                     Assert.False(f.Panel1.Enabled Or f.btn_SMRamps.Enabled Or f.TabPage10.Enabled Or f.dgv_SMCO2Emissions.Enabled)
                                     Assert.True(f.panel_ThermalCoefficients.Enabled)
                                     ' Back on the simplified model, the grid keeps only the gas
                                     ' units and the price is per cubic metre.
                                     Assert.Equal({"G1"}, f.dgv_SMFuelCosts.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
                                     Assert.Equal("Fuel Costs (€/m3)", f.dgv_SMFuelCosts.Columns(1).HeaderText)
                                 End Sub)
        ' At least one recorded box must contain this text, which is matched as a substring and
        ' not as the whole message.
        Assert.Contains(mensagens, Function(m) m.Contains("complete model can increse"))
    End Sub

    <Fact>
    Public Sub Coefficient_options_lock_the_original_values_or_save_the_typed_ones()
        NaJanela(Sub()
                     Dim f = Abrir()
                     ' The default coefficient values are shown in read-only boxes, and both Save
                     ' buttons stay disabled until another option is chosen.
                     Assert.Equal("0.10329", f.txt_SMCoalFuelCoeficientA.Text)
                     Assert.Equal("1.8236", f.txt_SMCoalEmissionsCoeficientA.Text)
                     Assert.True(f.txt_SMGasFuelCoeficientC.ReadOnly)
                     Assert.False(f.btn_FuelCoefficientsSave.Enabled Or f.btn_EmissionsCoefficientsSave.Enabled)
                     f.rbtn_SMFuelOtherConsiderations.Checked = True
                     f.rbtn_SMEmissionsOtherConsiderations.Checked = True
                     ' Choosing the other considerations empties the boxes and makes them
                     ' writable.
                     Assert.Equal("", f.txt_SMCoalFuelCoeficientA.Text)
                     Assert.False(f.txt_SMGasEmissionsCoeficientC.ReadOnly)
                     f.txt_SMCoalFuelCoeficientA.Text = "0.2"
                     f.txt_SMGasFuelCoeficientC.Text = "-400"
                     f.txt_SMCoalEmissionsCoeficientB.Text = "-3.5"
                     f.txt_SMGasEmissionsCoeficientA.Text = "0.9"
                     ' Clicar brings each Save to the front and asserts that it can be selected
                     ' before clicking it.
                     Clicar(f.btn_FuelCoefficientsSave, f.btn_EmissionsCoefficientsSave)
                 End Sub)
        ' Each coefficient is saved to its own file. GasFuelCoeficientB was left empty, so its
        ' file is empty once trimmed.
        Assert.Equal({"0.2", "-400", "-3.5", "0.9", ""}, {"CoalFuelCoeficientA", "GasFuelCoeficientC", "CoalEmissionsCoeficientB", "GasEmissionsCoeficientA", "GasFuelCoeficientB"}.Select(Function(n) Ler("SM_" & n & ".inc").TrimEnd()).ToArray())
    End Sub

    <Fact>
    Public Sub Emissions_cap_is_typed_only_with_its_option_and_saved()
        NaJanela(Sub()
                     Dim f = Abrir()
                     ' The cap box is disabled until the variation option is chosen.
                     Assert.False(f.txt_SMEmissionsChoice.Enabled)
                     f.rdb_SMEmissionsVariations.Checked = True
                     Assert.True(f.txt_SMEmissionsChoice.Enabled)
                     f.txt_SMEmissionsChoice.Text = "1500"
                     Clicar(f.btn_SaveEmissionsVariation)
                     f.rdb_SMEmissionsVCancel.Checked = True
                     ' Cancelling disables the box again.
                     Assert.False(f.txt_SMEmissionsChoice.Enabled)
                 End Sub)
        ' The saved cap is still in the file after the cancel.
        Assert.Equal(Linhas("1500"), Ler("SM_EmissionsAmount.inc"))
    End Sub

    <Fact>
    Public Sub Capacities_typed_are_saved_with_their_all_thermal_units_tables()
        NaJanela(Sub()
                     Dim f = Abrir()
                     f.dgv_CoalUnits.Rows.Add("C1")
                     f.dgv_GasUnits.Rows.Add("G1")
                     f.dgv_GasUnits.Rows.Add("G2")
                     f.rb_OriginalModel.Checked = True
                     Clicar(f.btn_SMUnitsValidation)
                     ' Each value goes through CellEndEdit. "40,5" has a decimal comma and is
                     ' expected in the files as "40.5".
                     Escrever(f.dgv_SMCoalUnitsCapacity, 1, 0, "300")
                     Escrever(f.dgv_SMGasUnitsCapacity, 1, 0, "40,5")
                     Escrever(f.dgv_SMGasUnitsCapacity, 1, 1, "50")
                     Escrever(f.dgv_SMCoalUnitsMinCapacity, 1, 0, "150")
                     Escrever(f.dgv_SMGasUnitsMinCapacity, 1, 0, "20")
                     Escrever(f.dgv_SMGasUnitsMinCapacity, 1, 1, "25")
                     Clicar(f.btn_SaveCoalCapacity, f.btn_SaveGasCapacity, f.btn_SaveCoalMinCapacity, f.btn_SaveGasMinCapacity)
                 End Sub)
        ' Each type has its own file. The thermal files list coal then gas with the same values,
        ' such as C1 300, G1 40.5 and G2 50.
        Assert.Equal(Linhas("C1 300"), Ler("SM_CoalUnitsCapacity.inc"))
        Assert.Equal(Linhas("G1 40.5", "G2 50"), Ler("SM_GasUnitsCapacity.inc"))
        Assert.Equal(Linhas("C1 300", "G1 40.5", "G2 50"), Ler("SM_ThermalUnitsCapacity.inc"))
        Assert.Equal(Linhas("C1 150"), Ler("SM_CoalUnitsMinCapacity.inc"))
        Assert.Equal(Linhas("G1 20", "G2 25"), Ler("SM_GasUnitsMinCapacity.inc"))
        Assert.Equal(Linhas("C1 150", "G1 20", "G2 25"), Ler("SM_ThermalUnitsMinCapacity.inc"))
    End Sub

    <Fact>
    Public Sub Every_grid_pastes_blanks_non_numeric_cells_and_clears()
        NaJanela(Sub()
                     ' The Original Version fill is used so that every grid, including the hourly
                     ' ones, has rows and a name or hour in column 0 for the checks below.
                     Dim f = Abrir(Forms.Form_MainMenu.OrignalVersionToolStripMenuItem)
                     Dim r = Forms.Form_Ramps
                     Dim grelhas As New Dictionary(Of DataGridView, Button) From {
                         {f.dgv_SMCoalUnitsCapacity, f.btn_ClearCoalCapacity}, {f.dgv_SMGasUnitsCapacity, f.btn_ClearGasCapacity},
                         {f.dgv_SMCoalUnitsMinCapacity, f.btn_ClearCoalMinCapacity}, {f.dgv_SMGasUnitsMinCapacity, f.btn_ClearGasMinCapacity},
                         {f.dgv_SMFuelCosts, f.btn_ClearFuelCosts}, {f.dgv_SMThermalVariableCosts, f.btn_ClearOMCosts}, {f.dgv_SMCO2Emissions, f.btn_ClearCO2Emissions},
                         {f.dgv_SMCoalHotStartup, f.btn_CoalHotStartupClear}, {f.dgv_SMCoalColdStartup, f.btn_CoalColdStartupClear}, {f.dgv_SMCoalShutdown, f.btn_CoalShutdownClear},
                         {f.dgv_SMGasHotStartup, f.btn_GasHotStartupClear}, {f.dgv_SMGasColdStartup, f.btn_GasColdStartupClear}, {f.dgv_SMGasShutdown, f.btn_GasShutdownClear},
                         {f.dgv_SMInflows, f.btn_ClearInflows}, {f.dgv_SMWindAvailability, f.btn_ClearWindAvailability}, {f.dgv_SMHydroAvailability, f.btn_ClearRunOfRiverAvailability},
                         {f.dgv_SMDemand, f.btn_ClearDemand}, {f.dgv_SMSRP, f.btn_ClearSRP},
                         {r.dgv_SMRampUp, r.btn_ClearRampUp}, {r.dgv_SMRampDown, r.btn_ClearRampDown}, {r.dgv_SMStartupRamp, r.btn_ClearStartUpRamp}, {r.dgv_SMShutdownRamp, r.btn_ClearShutDownRamp}}
                     ' Opens Form_Ramps so that its four grids can be shown and their Clear
                     ' buttons clicked.
                     Clicar(f.btn_SMRamps)
                     For Each par In grelhas
                         Dim g = par.Key
                         ' The same cell (1, 2) of each grid first gets a non-numeric value, which
                         ' must be blanked, and then a number, which must stay.
                         Escrever(g, 1, 2, "abc")
                         Assert.True("" = g(1, 2).Value, g.Name)
                         Escrever(g, 1, 2, "5")
                         Assert.True("5" = g(1, 2).Value, g.Name)
                         ' The minimum capacity grids take no paste.
                         If Not g.Name.Contains("MinCapacity") Then
                             ' Two lines are pasted from cell (1, 0), so rows 0 and 1 of the value
                             ' column are expected to read "7" and "8".
                             Clipboard.SetText("7" & vbCrLf & "8" & vbCrLf)
                             g.CurrentCell = g(1, 0)
                             Disparar(g, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.V))
                             Assert.True("7" = g(1, 0).Value AndAlso "8" = g(1, 1).Value, g.Name)
                         End If
                         Clicar(par.Value)
                         ' Clear must empty the value cells in rows 0 and 2 but keep the name or
                         ' hour in column 0. g.Name is passed so a failure names the grid.
                         Assert.True(g(1, 0).Value Is Nothing And g(1, 2).Value Is Nothing And g(0, 0).Value IsNot Nothing, g.Name)
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub Digits_only_boxes_refuse_letters()
        Dim mensagens = NaJanela(Sub()
                                     Dim f = Abrir()
                                     ' The other considerations are chosen first, so the
                                     ' coefficient boxes are writable when keys are sent to them.
                                     f.rbtn_SMFuelOtherConsiderations.Checked = True
                                     f.rbtn_SMEmissionsOtherConsiderations.Checked = True
                                     Dim caixas = {f.txt_WindVariableOMcosts, f.txt_DamsVariableOMcosts, f.txt_PumpingVariableOMcosts, f.txt_RunofriverVariableOMcosts,
                                                   f.txt_WindCapacity, f.txt_DamsCapacity, f.txt_RunofriverCapacity, f.txt_PumpingCapacity, f.txt_DamsMaxReservoirLevel,
                                                   f.txt_PumpingMinimumReservoirLevel, f.txt_DamsInicialReservoirLevel, f.txt_PumpingInicialReservoirLevel, f.txt_PumpingMaxReservoirLevel,
                                                   f.txt_Pumpingcosts, f.txt_SMCoalFuelCoeficientA, f.txt_SMCoalFuelCoeficientB, f.txt_SMCoalFuelCoeficientC,
                                                   f.txt_SMGasFuelCoeficientA, f.txt_SMGasFuelCoeficientB, f.txt_SMGasFuelCoeficientC, f.txt_SMCoalEmissionsCoeficientA,
                                                   f.txt_SMCoalEmissionsCoeficientB, f.txt_SMCoalEmissionsCoeficientC, f.txt_SMGasEmissionsCoeficientA,
                                                   f.txt_SMGasEmissionsCoeficientB, f.txt_SMGasEmissionsCoeficientC}
                                     For Each c In caixas
                                         ' New event arguments are made for each box, because the
                                         ' handler sets Handled on the object passed to it.
                                         Dim letra As New KeyPressEventArgs("a"c), digito As New KeyPressEventArgs("5"c), ponto As New KeyPressEventArgs("."c)
                                         Disparar(c, "OnKeyPress", letra)
                                         Disparar(c, "OnKeyPress", digito)
                                         Disparar(c, "OnKeyPress", ponto)
                                         ' A letter is refused by setting Handled, while a digit
                                         ' and a decimal point pass through.
                                         Assert.True(letra.Handled And Not digito.Handled And Not ponto.Handled, c.Name)
                                     Next
                                 End Sub)
        ' The list has 26 boxes, and exactly 26 boxes with this exact text are expected, one for
        ' each box's letter. The digit and the point must raise none.
        Assert.Equal(26, mensagens.Where(Function(m) m = "Only numbers are allowed").Count())
    End Sub

    <Fact>
    Public Sub Ramps_form_pastes_saves_its_four_grids_and_goes_back()
        NaJanela(Sub()
                     Dim f = Abrir()
                     f.dgv_CoalUnits.Rows.Add("C1")
                     f.dgv_GasUnits.Rows.Add("G1")
                     f.rb_OriginalModel.Checked = True
                     ' Validation fills the ramp grids with C1 and G1 before the ramps button
                     ' opens their form.
                     Clicar(f.btn_SMUnitsValidation, f.btn_SMRamps)
                     Dim r = Forms.Form_Ramps
                     Assert.True(r.Visible)
                     For Each g In {r.dgv_SMRampUp, r.dgv_SMRampDown, r.dgv_SMStartupRamp, r.dgv_SMShutdownRamp}
                         ' The first pasted value is the grid's name length: 12 for dgv_SMRampUp,
                         ' 14 for RampDown, 17 for StartupRamp and 18 for ShutdownRamp. This tells
                         ' the four files apart. "2,5" goes to G1's row.
                         Clipboard.SetText(g.Name.Length & vbCrLf & "2,5")
                         g.CurrentCell = g(1, 0)
                         Disparar(g, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.V))
                     Next
                     ' Button1 is clicked last, after the four Saves, and must hide the ramps
                     ' form.
                     Clicar(r.btn_SaveRampUp, r.btn_SaveRampDown, r.btn_SaveStartUpRamp, r.btn_SaveShutDownRamp, r.Button1)
                     Assert.False(r.Visible)
                 End Sub)
        ' The ramp grids end with the row where the user may add a unit.
        Assert.Equal(Linhas("C1 12", "G1 2.5", " "), Ler("SM_RampUp.inc"))
        ' 14 is the length of "dgv_SMRampDown", pasted into C1's row.
        Assert.Equal(Linhas("C1 14", "G1 2.5", " "), Ler("SM_RampDown.inc"))
        Assert.Equal(Linhas("C1 17", "G1 2.5", " "), Ler("SM_StartupRamp.inc"))
        Assert.Equal(Linhas("C1 18", "G1 2.5", " "), Ler("SM_ShutdownRamp.inc"))
    End Sub

    <Fact>
    Public Sub Run_has_gams_solve_the_model_the_options_choose()
        ' Model, then the complete model, other fuel coefficients, other emissions coefficients and emissions cap options.
        Dim escolhas = {("ShortTermModel_GraphicalInterface", True, False, False, False),
                        ("ShortTermModel_Co2Variation_GraphicalInterface", True, False, False, True),
                        ("ShortTermModel_simplified_GraphicalInterface", False, False, False, False),
                        ("ShortTermModel_simplified_Co2Variation_GraphicalInterface", False, False, False, True),
                        ("ShortTermModel_simplified_coefficients_GraphicalInterface", False, True, True, False),
                        ("ShortTermModel_simplified_coefficients_Co2Variation_GraphicalInterface", False, True, True, True),
                        ("ShortTermModel_simplified_emissions_coefficients_GraphicalInterface", False, False, True, False),
                        ("ShortTermModel_simplified_emissions_coefficients_Co2Variation_GraphicalInterface", False, False, True, True),
                        ("ShortTermModel_simplified_fuel_coefficients_GraphicalInterface", False, True, False, False),
                        ("ShortTermModel_simplified_fuel_coefficients_Co2Variation_GraphicalInterface", False, True, False, True)}
        ' Each choice runs in its own NaJanela on a newly opened screen, so options from one
        ' choice never carry into the next.
        For Each escolha In escolhas
            NaJanela(Sub()
                         ' Old listings are deleted first, so the only .lst file left afterwards
                         ' is the one this run produced.
                         For Each l In Directory.GetFiles(Projdir, "*.lst")
                             File.Delete(l)
                         Next
                         Dim f = Abrir()
                         ' Item3 and Item4 choose the other fuel and emissions coefficients, Item5
                         ' the emissions cap and Item2 the complete model, which is set last.
                         If escolha.Item3 Then f.rbtn_SMFuelOtherConsiderations.Checked = True
                         If escolha.Item4 Then f.rbtn_SMEmissionsOtherConsiderations.Checked = True
                         If escolha.Item5 Then f.rdb_SMEmissionsVariations.Checked = True
                         If escolha.Item2 Then f.rb_OriginalModel.Checked = True
                         Clicar(f.btn_SMGamsRun)
                     End Sub)
            ' Exactly one listing must exist, named after Item1. For example, the complete model
            ' with the cap gives ShortTermModel_Co2Variation_GraphicalInterface.lst.
            Assert.Equal({escolha.Item1 & ".lst"}, Directory.GetFiles(Projdir, "*.lst").Select(Function(l) Path.GetFileName(l)).ToArray())
        Next
    End Sub

    <Fact>
    Public Sub Back_returns_to_the_main_menu_and_a_new_screen_starts_afresh()
        NaJanela(Sub()
                     Dim f = Abrir()
                     f.dgv_CoalUnits.Rows.Add("C1")
                     ' Button1 is Back: the main menu must be shown again and the screen disposed.
                     Clicar(f.Button1)
                     Assert.True(Forms.Form_MainMenu.Visible)
                     Assert.True(f.IsDisposed)
                     ' Abrir gets a new default instance, which holds only the new row and still
                     ' just the two horizon items.
                     f = Abrir()
                     Assert.Equal(1, f.dgv_CoalUnits.RowCount)
                     Assert.Equal(2, f.Combo_Horizontime.Items.Count)
                 End Sub)
    End Sub

    ' Every Save of the screen and of the ramps form, as the user clicks them after a fill.
    Private Shared Sub GravarTudo(f As Aplicação_gráfica.Form_ShortM)
        ' These Saves apply to both models. Each goes through Clicar, so each button must be
        ' selectable on its own tab.
        Clicar(f.btn_SMHorizonTimeSave, f.btn_saveCoalUnits, f.btn_saveGasUnits, f.btn_saveThermalUnits, f.btn_saveRenewableUnits,
               f.btn_SaveCoalCapacity, f.btn_SaveGasCapacity, f.btn_SaveFuelCosts, f.btn_SaveOMCosts, f.btn_SpinSave, f.btn_saveEmissionsAllowance,
               f.btn_SaveVariableCosts, f.btn_SaveRenewableCapacity, f.btn_SMReservoirsLevels, f.btn_SaveInflows, f.btn_SaveWindAvailability,
               f.btn_SaveRunOfRiverAvailability, f.btn_SaveDemand, f.btn_SaveSRP)
        ' Only the original model has minimum capacities, CO2, startup and shutdown costs, time
        ' tables and ramps to save.
        If f.rb_OriginalModel.Checked Then
            Clicar(f.btn_SaveCoalMinCapacity, f.btn_SaveGasMinCapacity, f.btn_SaveCO2Emissions, f.btn_CoalHotStartupSave, f.btn_GasHotStartupSave,
                   f.btn_CoalColdStartupSave, f.btn_GasColdStartupSave, f.btn_CoalShutdownSave, f.btn_GasShutdownSave)
            ' ToolStrip labels are not controls, so Mostrar cannot bring them forward and they are
            ' clicked directly. Each one switches the shown time table before its Save is clicked.
            f.ToolStripLabel_MinUpTime.PerformClick()
            Clicar(f.btn_saveMinUptime)
            f.ToolStripLabel_MinDownTime.PerformClick()
            Clicar(f.btn_SaveMinDowntime)
            f.ToolStripLabel_ColdStartupTime.PerformClick()
            Clicar(f.btn_saveColdStartup, f.btn_SMRamps)
            Dim r = Forms.Form_Ramps
            ' The four ramp Saves run on Form_Ramps, and Button1 then hides it.
            Clicar(r.btn_SaveRampUp, r.btn_SaveRampDown, r.btn_SaveStartUpRamp, r.btn_SaveShutDownRamp, r.Button1)
        End If
    End Sub

    <Fact>
    Public Sub Original_version_fill_is_saved_in_full_and_run()
        Dim mensagens = NaJanela(Sub()
                                     Dim f = Abrir(Forms.Form_MainMenu.OrignalVersionToolStripMenuItem)
                                     ' Clicked again on the open screen, the fill replaces its rows.
                                     Forms.Form_MainMenu.OrignalVersionToolStripMenuItem.PerformClick()
                                     ' Every file is written before GAMS runs, so the run reads
                                     ' this fill.
                                     GravarTudo(f)
                                     Clicar(f.btn_SMGamsRun)
                                 End Sub)
        ' No recorded message box may mention "error".
        Assert.DoesNotContain(mensagens, Function(m) m.Contains("error"))
        Dim todas = Carvao.Concat(Gas).ToArray()
        ' The unit files end with the empty new-row line; the all-thermal file does not.
        Assert.Equal(Linhas(Carvao.Concat({""}).ToArray()), Ler("SM_CoalUnits.inc"))
        Assert.Equal(Linhas(Gas.Concat({""}).ToArray()), Ler("SM_GasUnits.inc"))
        Assert.Equal(Linhas(todas), Ler("SM_AllThermalUnits.inc"))
        Assert.Equal(Linhas(Enumerable.Range(0, 24).Select(Function(i) CStr(i)).ToArray()), Ler("SM_HorizonTime.inc"))
        ' Repetir gives the eight coal units one cost and the fifteen gas units another, matched
        ' to the names by Pares.
        Assert.Equal(Pares(todas, Repetir("13.4662", 8).Concat(Repetir("45.17", 15)).ToArray()), Ler("SM_ThermalUnitsFuelCosts.inc"))
        Assert.Equal(Pares(todas, Repetir("2.2", 8).Concat(Repetir("1.32", 15)).ToArray()), Ler("SM_ThermalUnitsVariableCosts.inc"))
        Assert.Equal(Pares(todas, Repetir("0.844", 8).Concat(Repetir("0.369", 15)).ToArray()), Ler("SM_ThermalUnitsEmissions.inc"))
        Assert.Equal(Pares(Carvao, {"298", "298", "298", "298", "157", "157", "157", "157"}), Ler("SM_CoalUnitsCapacity.inc"))
        Assert.Equal(Pares(todas, {"298", "298", "298", "298", "157", "157", "157", "157", "30", "34.31", "392", "392", "392", "43.7", "431", "431", "33.7", "33.7", "330", "330", "330", "415", "415"}), Ler("SM_ThermalUnitsCapacity.inc"))
        ' Each expected minimum capacity is half the capacity above it; for example, 298 gives 149
        ' and 34.31 gives 17.155.
        Assert.Equal(Pares(todas, {"149", "149", "149", "149", "78.5", "78.5", "78.5", "78.5", "15", "17.155", "196", "196", "196", "21.85", "215.5", "215.5", "16.85", "16.85", "165", "165", "165", "207.5", "207.5"}), Ler("SM_ThermalUnitsMinCapacity.inc"))
        Assert.Equal(Pares(todas, {"2947.3", "2947.3", "2947.3", "2947.3", "1552.7", "1552.7", "1552.7", "1552.7", "126.9", "145.2", "1658.5", "1658.5", "1658.5", "184.9", "1823.5", "1823.5", "142.6", "142.6", "1396.2", "1396.2", "1396.2", "1755.8", "1755.8"}), Ler("SM_ThermalUnitsHotStartup.inc"))
        ' The cold startup file and the shutdown cost file must hold the same text.
        Assert.Equal(Ler("SM_ThermalUnitsColdStartup.inc"), Ler("SM_ThermalUnitsShutdownCosts.inc"))
        Assert.Equal(Pares(todas, Repetir("9", 8).Concat(Repetir("6", 15)).ToArray()), Ler("SM_ShutdownDowntime.inc"))
        Assert.Equal(Pares(todas, Repetir("8", 8).Concat(Repetir("4", 15)).ToArray()), Ler("SM_Uptime.inc"))
        Assert.Equal(Pares(todas, Repetir("4", 8).Concat(Repetir("3", 15)).ToArray()), Ler("SM_Downtime.inc"))
        ' Only the ends of the ramp files are checked. The shutdown ramp file ends with the " "
        ' line of the grid's new row.
        Assert.StartsWith(Linhas("Sines1 60.8"), Ler("SM_RampUp.inc"))
        Assert.EndsWith(Linhas("PegoCC2 225.9", " "), Ler("SM_ShutdownRamp.inc"))
        ' Each single-value file is compared after TrimEnd removes its line end.
        Assert.Equal({"0.1", "22.253542", "2", "2.71", "4080", "1057.3", "3500000", "412660", "1.5"},
                     {"SpinReserve", "EmissionCosts", "WindVariableCosts", "RORVariableCosts", "WindCapacity", "PumpingCapacity", "HydroMaxReservoirLevel", "PumpingInitialReservoirLevel", "PumpingCosts"}.Select(Function(n) Ler("SM_" & n & ".inc").TrimEnd()).ToArray())
        ' The hourly files pair each hour, from 0, with its value.
        Assert.StartsWith(Linhas("0 6489.7", "1 5889.8", "2 5574.4"), Ler("SM_Demand.inc"))
        Assert.EndsWith(Linhas("23 1257.5"), Ler("SM_SRP.inc"))
        Assert.StartsWith(Linhas("0 1010.8"), Ler("SM_Inflows.inc"))
        Assert.StartsWith(Linhas("0 0.00906"), Ler("SM_WindAvailability.inc"))
        Assert.EndsWith(Linhas("23 0.51961"), Ler("SM_HydroAvailability.inc"))
        ' The GAMS listing echoes the included data and reports that no include file was missing.
        Dim listagem = Ler("ShortTermModel_GraphicalInterface.lst")
        Assert.Contains("Pego4 157" & vbLf, listagem)
        Assert.Contains("PegoCC2 225.9" & vbLf, listagem)
        Assert.Contains(", 0 include files missing", listagem)
    End Sub

    <Fact>
    Public Sub Simplified_version_fill_is_saved_in_full_and_run()
        Dim mensagens = NaJanela(Sub()
                                     Dim f = Abrir(Forms.Form_MainMenu.SimplifiedVersionToolStripMenuItem)
                                     ' Clicking the fill again on the open screen must keep the
                                     ' simplified model chosen.
                                     Forms.Form_MainMenu.SimplifiedVersionToolStripMenuItem.PerformClick()
                                     Assert.True(f.rb_SimplifiedModel.Checked)
                                     GravarTudo(f)
                                     Clicar(f.btn_SMGamsRun)
                                 End Sub)
        Assert.DoesNotContain(mensagens, Function(m) m.Contains("error"))
        Assert.Equal(Linhas(Carvao.Concat({""}).ToArray()), Ler("SM_CoalUnits.inc"))
        ' The simplified model saves fuel costs for the gas units only, each at the same value.
        Assert.Equal(Pares(Gas, Repetir("0.20628", 15)), Ler("SM_ThermalUnitsFuelCosts.inc"))
        Assert.Equal(Pares(Carvao.Concat(Gas).ToArray(), Repetir("2.2", 8).Concat(Repetir("1.32", 15)).ToArray()), Ler("SM_ThermalUnitsVariableCosts.inc"))
        Dim listagem = Ler("ShortTermModel_simplified_GraphicalInterface.lst")
        ' The simplified run's listing must show PegoCC2 with its 415 capacity and no missing
        ' include files.
        Assert.Contains("PegoCC2 415" & vbLf, listagem)
        Assert.Contains(", 0 include files missing", listagem)
    End Sub

End Class
