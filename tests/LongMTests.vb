Imports System.Reflection

' The generation expansion screen (Form_LongM) and its reference margin form, each job started
' from the main menu and checked in the .inc files it writes.
Public Class LongMTests

    ''' <summary>
    ''' These flags find the protected instance methods of Control (OnKeyDown, OnKeyPress,
    ''' OnValidated, OnLeave) that the helpers invoke by reflection.
    ''' </summary>
    Private Const Privado As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ' File > New > Generation Expansion Problem, on a screen opened afresh.
    Private Function Abrir() As Form_LongM
        ' Any open screen is closed first, so the menu click does not reuse a screen holding an
        ' earlier test's rows.
        If Application.OpenForms.OfType(Of Form_LongM).Any() Then Forms.Form_LongM.Close()
        Forms.Form_MainMenu.GenerationExpansionProblemToolStripMenuItem.PerformClick()
        Return Forms.Form_LongM
    End Function

    ' File > Add > Portuguese Case Study > Generation Expansion Problem.
    Private Function CasoDeEstudo() As Form_LongM
        ' This is the same reset as Abrir, but this menu item fills the screen with the case-study
        ' data.
        If Application.OpenForms.OfType(Of Form_LongM).Any() Then Forms.Form_LongM.Close()
        Forms.Form_MainMenu.GenerationExpansionToolStripMenuItem.PerformClick()
        Return Forms.Form_LongM
    End Function

    ' Runs the action on the UI thread answering its message box with the button named resposta.
    ' It runs outside NaJanela, whose own timer would answer Cancel first.
    Private Sub Responder(resposta As String, acao As Action)
        Dim menu As Form = Nothing
        ' The main menu is read on the UI thread through NaJanela and then used as the target of a
        ' synchronous Invoke.
        NaJanela(Sub() menu = Forms.Form_MainMenu)
        ' Invoke blocks the test thread until acao has returned, so the caller's next NaJanela
        ' sees the result.
        menu.Invoke(Sub()
                        ' Ticking every millisecond, the timer clicks the button captioned
                        ' resposta on each open message box; ticks keep arriving while the box's
                        ' modal loop runs. First throws if a box has no button with that caption.
                        Dim relogio As New System.Windows.Forms.Timer With {.Interval = 1}
                        AddHandler relogio.Tick, Sub()
                                                     For Each caixa In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                                         caixa.Controls.OfType(Of Button)().First(Function(b) b.Text = resposta).PerformClick()
                                                     Next
                                                 End Sub
                        relogio.Start()
                        ' The timer is stopped and disposed even when acao throws, so it cannot
                        ' answer a message box belonging to a later test.
                        Try
                            acao()
                        Finally
                            relogio.Stop()
                            relogio.Dispose()
                        End Try
                    End Sub)
    End Sub

    ' Types the text into a cell and ends the edit (CellEndEdit).
    Private Sub Escrever(dgv As DataGridView, coluna As Integer, linha As Integer, texto As String)
        Mostrar(dgv)
        dgv.CurrentCell = dgv(coluna, linha)
        ' BeginEdit(False) leaves the existing text unselected; the next line replaces the
        ' editor's text as a whole anyway.
        dgv.BeginEdit(False)
        dgv.EditingControl.Text = texto
        ' The cell is flagged dirty before EndEdit, so the edit counts as a change and the grid's
        ' end-of-edit handling sees the new value.
        dgv.NotifyCurrentCellDirty(True)
        dgv.EndEdit()
    End Sub

    ' Ctrl+V on the grid with the text on the clipboard, from the given cell. As under Mono, the
    ' keystroke first begins an edit of that cell whose editor takes the whole text; it ends after.
    Private Sub Colar(dgv As DataGridView, coluna As Integer, linha As Integer, texto As String)
        Clipboard.SetText(texto)
        Mostrar(dgv)
        dgv.CurrentCell = dgv(coluna, linha)
        ' The edit must begin before the key arrives, so the editor already holds the whole
        ' clipboard text in the starting cell when Ctrl+V reaches the grid.
        dgv.BeginEdit(True)
        dgv.EditingControl.Text = texto
        ' OnKeyDown is called on the grid itself, not on its editor, so the grid's own paste
        ' handling reads the clipboard.
        GetType(Control).GetMethod("OnKeyDown", Privado).Invoke(dgv, {New KeyEventArgs(Keys.Control Or Keys.V)})
        ' EndEdit commits whatever the editor still holds after the paste handling has run. In the
        ' paste test, the starting cell ends up as "10", not the whole pasted text.
        dgv.EndEdit()
    End Sub

    ' Types the characters into the box; the box keeps those its KeyPress lets through.
    Private Sub Teclar(caixa As TextBox, texto As String)
        ' A character is kept only when OnKeyPress leaves Handled False. For example, "1a2.5"
        ' becomes "12.5" because the letter is refused.
        For Each tecla In texto
            Dim e As New KeyPressEventArgs(tecla)
            GetType(Control).GetMethod("OnKeyPress", Privado).Invoke(caixa, {e})
            ' AppendText adds at the end, so earlier text is kept and the characters land in
            ' typing order.
            If Not e.Handled Then caixa.AppendText(tecla)
        Next
    End Sub

    Private Sub Validar(dgv As DataGridView)
        ' Raises the grid's Validated event, as when focus leaves a grid after validation.
        GetType(Control).GetMethod("OnValidated", Privado).Invoke(dgv, {EventArgs.Empty})
    End Sub

    Private Function Linhas(ficheiro As String) As String()
        ' The text is split on line feeds, each line is trimmed and empty lines are dropped.
        ' Trailing blank lines and carriage returns therefore do not count, while a key with no
        ' value, such as "2015", is kept.
        Return Ler(ficheiro).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Trim()).Where(Function(l) l <> "").ToArray()
    End Function

    Private Function Anos(dgv As DataGridView) As String
        ' CStr turns an empty cell into "", which would leave a trailing space. The expected year
        ' lists have none, so these grids are expected to have no placeholder row.
        Return String.Join(" ", dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
    End Function

    <Fact>
    Public Sub Horizon_raised_moves_the_grids_and_its_save_writes_the_years()
        NaJanela(Sub()
                     Dim f = Abrir()
                     ' Both ends move up one year, so the horizon becomes 2015 to 2024 and
                     ' TextBox1 keeps its length of 10.
                     f.NumericLMHorizonEnd.UpButton()
                     f.NumericLMHorizonStart.UpButton()
                     Assert.Equal("10", f.TextBox1.Text)
                     ' Every year-keyed grid is expected to drop 2014 and gain 2024.
                     For Each g In {f.dgv_LMPeakLoad, f.dgv_LMSRPInstalledPower, f.dgv_LMAnnualDemand, f.dgv_LMInflows, f.dgv_LMDemand, f.dgv_LMSRP}
                         Assert.Equal("2015 2016 2017 2018 2019 2020 2021 2022 2023 2024", Anos(g))
                     Next
                     Clicar(f.btn_LMHorizontimeSave)
                 End Sub)
        Assert.Equal("2015 2016 2017 2018 2019 2020 2021 2022 2023 2024", String.Join(" ", Linhas("LM_HorizonTime.inc")))
        Assert.Equal("2015" & vbLf, Ler("LM_SubiT.inc"))
        ' Correction years count from the new start, so 2015 is 1 and 2024 is 10.
        Assert.Equal("2015 1|2016 2|2017 3|2018 4|2019 5|2020 6|2021 7|2022 8|2023 9|2024 10", String.Join("|", Linhas("LM_CorrectionYears.inc")))
    End Sub

    <Fact>
    Public Sub Horizon_lowered_takes_the_years_back_out_of_the_grids()
        NaJanela(Sub()
                     Dim f = Abrir()
                     ' Moving each end up and then down returns the horizon to 2014 to 2023. The
                     ' grids must lose 2024 again rather than keep it.
                     f.NumericLMHorizonStart.UpButton()
                     f.NumericLMHorizonEnd.UpButton()
                     f.NumericLMHorizonStart.DownButton()
                     f.NumericLMHorizonEnd.DownButton()
                     For Each g In {f.dgv_LMPeakLoad, f.dgv_LMSRP}
                         Assert.Equal("2014 2015 2016 2017 2018 2019 2020 2021 2022 2023", Anos(g))
                     Next
                     ' Row 0 is 2014, the start year.
                     Escrever(f.dgv_LMPeakLoad, 1, 0, "8400")
                     Clicar(f.btn_LMPeackLoadMHoursSave)
                     Clicar(f.btn_LMHorizontimeSave)
                 End Sub)
        Assert.Equal("2014 8400", Linhas("LM_AnnualPeakLoad.inc")(0))
        ' The last year has no value, and Linhas trims its trailing space, which leaves "2023".
        Assert.Equal("2023", Linhas("LM_AnnualPeakLoad.inc").Last())
        Assert.Equal("2014 1|2015 2|2016 3|2017 4|2018 5|2019 6|2020 7|2021 8|2022 9|2023 10", String.Join("|", Linhas("LM_CorrectionYears.inc")))
        Assert.Equal("2014" & vbLf, Ler("LM_SubiT.inc"))
    End Sub

    <Fact>
    Public Sub Units_typed_removed_validated_and_saved()
        Dim mensagens = NaJanela(Sub()
                                     Dim f = Abrir()
                                     ' Column 1 is the unit name; column 0 is the row's check box,
                                     ' ticked below on the rows to remove.
                                     Escrever(f.dgv_LMNewThermalUnits, 1, 0, "coal_a")
                                     Escrever(f.dgv_LMNewThermalUnits, 1, 1, "old")
                                     Escrever(f.dgv_LMNewThermalUnits, 1, 2, "ccgt_a")
                                     ' Ticking column 0 marks "old" here and "gone" below; the
                                     ' Remove Row buttons are expected to drop only the ticked
                                     ' rows.
                                     f.dgv_LMNewThermalUnits(0, 1).Value = True
                                     Escrever(f.dgv_LMExistentThermalUnits, 1, 0, "coal")
                                     Escrever(f.dgv_LMExistentThermalUnits, 1, 1, "gone")
                                     f.dgv_LMExistentThermalUnits(0, 1).Value = True
                                     Clicar(f.btn_LMNewunitsRemoveRow)
                                     Clicar(f.btn_LMExistentunitsRemoveRow)
                                     Clicar(f.btn_LMAllUnitsValidate)
                                     Clicar(f.btn_LMNewUnitsSave)
                                     Clicar(f.btn_LMExistentUnitsSave)
                                     Clicar(f.btn_LMAllUnitsSave)
                                 End Sub)
        Assert.Contains("Please, pay attention that consideration of new power units or any alteration to those already inserted requires new validation.", mensagens)
        Assert.Equal({"coal_a", "ccgt_a"}, Linhas("LM_NewThermalUnits.inc"))
        ' The hydro, wind and pump unit lists hold units that the fresh screen already has; only
        ' the thermal grids were typed into.
        Assert.Equal({"nlhydro", "nlhydro_fa"}, Linhas("LM_NewHydroUnits.inc"))
        Assert.Equal({"Onshore", "Offshore"}, Linhas("LM_NewWindUnits.inc"))
        Assert.Equal({"nlhydro_pumping"}, Linhas("LM_NewPumpUnits.inc"))
        Assert.Equal({"nlhydro"}, Linhas("LM_NewHydroUnitsReservoir.inc"))
        Assert.Equal({"coal"}, Linhas("LM_ExistentThermalUnits.inc"))
        Assert.Equal({"elhydro", "elhydro_fa"}, Linhas("LM_ExistentHydroUnits.inc"))
        Assert.Equal({"Wind"}, Linhas("LM_ExistentWindUnits.inc"))
        Assert.Equal({"elhydro_pumping"}, Linhas("LM_ExistentPumpUnits.inc"))
        Assert.Equal({"elhydro"}, Linhas("LM_ExistentHydroUnitsReservoir.inc"))
        Dim novas = {"coal_a", "ccgt_a", "nlhydro", "nlhydro_fa", "Onshore", "Offshore", "nlhydro_pumping"}
        Dim existentes = {"coal", "elhydro", "elhydro_fa", "Wind", "elhydro_pumping"}
        ' The lists are compared after sorting, since the order inside the combined files is not
        ' checked.
        Assert.Equal(novas.Concat(existentes).OrderBy(Function(u) u), Linhas("LM_AllUnits.inc").OrderBy(Function(u) u))
        ' The all-units-except-pumping file must hold every unit whose name does not end in
        ' "pumping".
        Assert.Equal(novas.Concat(existentes).Where(Function(u) Not u.EndsWith("pumping")).OrderBy(Function(u) u), Linhas("LM_AllUnitsExPumping.inc").OrderBy(Function(u) u))
        Assert.Equal(novas.OrderBy(Function(u) u), Linhas("LM_NewUnits.inc").OrderBy(Function(u) u))
        Assert.Equal(existentes.OrderBy(Function(u) u), Linhas("LM_ExistentUnits.inc").OrderBy(Function(u) u))
        Assert.Equal({"nlhydro", "nlhydro_fa", "nlhydro_pumping"}, Linhas("LM_AllNewHydroUnits.inc"))
        Assert.Equal({"elhydro", "elhydro_fa", "elhydro_pumping"}, Linhas("LM_AllExistentHydroUnits.inc"))
        ' The new pumping unit comes first, then the existing one.
        Assert.Equal({"nlhydro_pumping", "elhydro_pumping"}, Linhas("LM_AllPumpingUnits.inc"))
        Assert.Equal({"nlhydro", "elhydro"}, Linhas("LM_AllHydroUnitsReservoir.inc"))
    End Sub

    <Fact>
    Public Sub Cost_lifetime_and_modular_grids_save_what_was_typed()
        NaJanela(Sub()
                     Dim f = Abrir()
                     Escrever(f.dgv_LMNewThermalUnits, 1, 0, "coal_a")
                     Escrever(f.dgv_LMExistentThermalUnits, 1, 0, "coal")
                     Clicar(f.btn_LMAllUnitsValidate)
                     Escrever(f.dgv_LMInvestmentCosts, 1, 0, "1576975.29")
                     Escrever(f.dgv_LMFOeMCosts, 1, 0, "42600")
                     Escrever(f.dgv_LMlifetimeYears, 1, 0, "40")
                     Escrever(f.dgv_LMModularCapacity, 1, 0, "300")
                     Escrever(f.dgv_LMVOeMCosts, 1, 0, "2")
                     Escrever(f.dgv_LMCO2Costs, 1, 0, "0.677")
                     ' Variable and emission costs cover every unit, so the row of the existing
                     ' unit "coal" is found by name rather than assumed.
                     Dim coal = f.dgv_LMVOeMCosts.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "coal").Index
                     Escrever(f.dgv_LMVOeMCosts, 1, coal, "2.2")
                     Escrever(f.dgv_LMCO2Costs, 1, coal, "0.8441")
                     For Each b In {f.btn_LMNewUnitsInvestmentCostsSave, f.btn_LMNewUnitsFixedCostsSave, f.btn_LMlifetimeYearsSave, f.btn_LMModularCapacitySave, f.btn_LMAllUnitsVariableCostsSave, f.btn_LMAllUnitsCo2CostsSave}
                         Clicar(b)
                     Next
                 End Sub)
        Assert.Equal("coal_a 1576975.29", Linhas("LM_InvestmentCosts.inc")(0))
        Assert.Equal("coal_a 42600", Linhas("LM_FixedOperationMaintenanceCosts.inc")(0))
        Assert.Equal("coal_a 40", Linhas("LM_UnitsLiftime.inc")(0))
        Assert.Equal({"coal_a 300"}, Linhas("LM_ModularCapacity.inc"))
        ' Only lines with a value are kept here; units without one remain as bare names.
        Assert.Equal({"coal_a 2", "coal 2.2"}, Linhas("LM_VariableOperationMaintenanceCosts.inc").Where(Function(l) l.Contains(" ")))
        Assert.Equal({"coal_a 0.677", "coal 0.8441"}, Linhas("LM_EmissionsCosts.inc").Where(Function(l) l.Contains(" ")))
        ' There are six lines: coal_a plus the five new hydro, wind and pump units the screen
        ' starts with, each listed even without a value.
        Assert.Equal(6, Linhas("LM_InvestmentCosts.inc").Length)
    End Sub

    <Fact>
    Public Sub Box_saves_write_potentials_reservoirs_other_considerations_and_general_settings()
        NaJanela(Sub()
                     Dim f = Abrir()
                     Teclar(f.TextBox20, "4646")
                     Teclar(f.TextBox21, "4429")
                     Teclar(f.TextBox22, "1100")
                     ' Percentages typed as 39 and 45 are expected as 0.39 and 0.45.
                     Teclar(f.TextBox12, "39")
                     Teclar(f.TextBox13, "45")
                     ' The pumping cost box is written once for each pumping unit, new before
                     ' existing.
                     Teclar(f.TextBox2, "1.5")
                     Teclar(f.TextBox16, "3500000")
                     Teclar(f.TextBox3, "2445000")
                     Teclar(f.TextBox18, "1000000")
                     Teclar(f.TextBox19, "240000")
                     Teclar(f.TextBox4, "489000")
                     Teclar(f.txt_LMDiscountRate, "5")
                     Teclar(f.txt_LMEmissionsCost, "22.25")
                     For Each b In {f.btn_LMRenewablePotentialSave, f.btn_LMOtherConsiderationsSave, f.btn_LMReservoirLevelSave, f.btn_LMGeneralSave}
                         Clicar(b)
                     Next
                 End Sub)
        Assert.Equal("4646" & vbLf, Ler("LM_HydroPotential.inc"))
        Assert.Equal("4429" & vbLf, Ler("LM_OnshorePotential.inc"))
        Assert.Equal("1100" & vbLf, Ler("LM_OffshorePotential.inc"))
        Assert.Equal("0.39" & vbLf, Ler("LM_MinRunofRiverInstalledPower.inc"))
        Assert.Equal("0.45" & vbLf, Ler("LM_MinRenewableProduction.inc"))
        Assert.Equal({"nlhydro_pumping 1.5", "elhydro_pumping 1.5"}, Linhas("LM_PumpingCosts.inc"))
        Assert.Equal("3500000" & vbLf, Ler("LM_MaxHydroReservoir.inc"))
        ' A box left empty is saved as a single line feed.
        Assert.Equal(vbLf, Ler("LM_MinHydroReservoir.inc"))
        Assert.Equal("2445000" & vbLf, Ler("LM_InitialReserveHydro.inc"))
        Assert.Equal("1000000" & vbLf, Ler("LM_MaxPumpingReservoir.inc"))
        Assert.Equal("240000" & vbLf, Ler("LM_MinPumpingReservoir.inc"))
        Assert.Equal("489000" & vbLf, Ler("LM_InitialReservePumping.inc"))
        ' The discount rate typed as 5 is written as 0.05.
        Assert.Equal("0.05" & vbLf, Ler("LM_DiscountRate.inc"))
        Assert.Equal("22.25" & vbLf, Ler("LM_EmissionsAllowanceCosts.inc"))
        Assert.Equal(vbLf, Ler("LM_EmissionsValue.inc"))
    End Sub

    <Fact>
    Public Sub Year_grids_save_peak_load_month_hours_srp_power_demand_srp_and_inflows()
        NaJanela(Sub()
                     Dim f = Abrir()
                     Escrever(f.dgv_LMPeakLoad, 1, 0, "8400")
                     ' Row 9 is the tenth year of the default horizon, 2023, as the last line of
                     ' the SRP installed power file shows.
                     Escrever(f.dgv_LMSRPInstalledPower, 1, 9, "2731")
                     ' Columns 1 to 12 are January to December. Column 2, February, gets "abc"
                     ' below, which the save writes with no value.
                     Escrever(f.dgv_LMDemand, 1, 0, "4000")
                     Escrever(f.dgv_LMDemand, 12, 0, "4100.5")
                     Escrever(f.dgv_LMDemand, 2, 0, "abc")
                     ' The grid's Validated event runs after the edits and before the annual
                     ' demand is saved.
                     Validar(f.dgv_LMDemand)
                     Escrever(f.dgv_LMSRP, 2, 1, "700")
                     Escrever(f.dgv_LMInflows, 3, 9, "1.25")
                     For Each b In {f.btn_LMPeackLoadMHoursSave, f.btn_LMSRPInstalledPowerSave, f.btn_LMAnnualDemandSave, f.btn_LMMonthlyDemandSave, f.btn_LMMonthlySRPSave, f.btn_LMInflowsSave}
                         Clicar(b)
                     Next
                 End Sub)
        Assert.Equal({"2014 8400", "2015"}, Linhas("LM_AnnualPeakLoad.inc").Take(2))
        ' Month hours are days × 24, e.g. February is 28 × 24 = 672 and March is 31 × 24 = 744.
        Assert.Equal("January 744|February 672|March 744|April 720|May 744|June 720|July 744|August 744|September 720|October 744|November 720|December 744", String.Join("|", Linhas("LM_MonthHours.inc")))
        Assert.Equal("2023 2731", Linhas("LM_SRPInstalledPower.inc").Last())
        ' The 2014 annual demand is the sum of its months, 4000 + 4100.5 = 8100.5; a year with no
        ' month values is written as 0.
        Assert.Equal({"2014 8100.5", "2015 0"}, Linhas("LM_AnnualDemand.inc").Take(2))
        Assert.Equal({"2014.January 4000", "2014.February"}, Linhas("LM_MonthlyDemand.inc").Take(2))
        Assert.Equal("2014.December 4100.5", Linhas("LM_MonthlyDemand.inc")(11))
        Assert.Equal(120, Linhas("LM_MonthlyDemand.inc").Length)
        ' Index 13 is 2015.February: the twelve months of 2014 come first, and January 2015 is at
        ' index 12.
        Assert.Equal("2015.February 700", Linhas("LM_SRP.inc")(13))
        ' Index 110 is row 9 (2023) × 12 + column 3 − 1, so column 3 of row 9 is March 2023.
        Assert.Equal("2023.March 1.25", Linhas("LM_inflows.inc")(110))
    End Sub

    <Fact>
    Public Sub Unit_grids_by_month_and_year_save_availability_fuel_costs_and_installed_capacity()
        NaJanela(Sub()
                     Dim f = Abrir()
                     Escrever(f.dgv_LMNewThermalUnits, 1, 0, "coal_a")
                     Escrever(f.dgv_LMExistentThermalUnits, 1, 0, "coal")
                     Clicar(f.btn_LMAllUnitsValidate)
                     Clicar(f.btn_LMMonthAvailabilitySave)
                     ' These grids have one column per unit, found by its header text.
                     Dim coluna = Function(g As DataGridView, u As String) g.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.HeaderText = u).Index
                     Escrever(f.dgv_LMMonthAvailability, coluna(f.dgv_LMMonthAvailability, "coal_a"), 0, "0.9")
                     Escrever(f.dgv_LMFuelCosts, coluna(f.dgv_LMFuelCosts, "coal"), 9, "2.5")
                     Escrever(f.dgv_LMAllInstalledCapacity, coluna(f.dgv_LMAllInstalledCapacity, "Wind"), 0, "4300")
                     For Each b In {f.btn_LMMonthAvailabilitySave, f.btn_LMAllUnitsFuelCostsSave, f.btn_LMAllInstalledCapacitySave}
                         Clicar(b)
                     Next
                 End Sub)
        Assert.Contains("January.coal_a 0.9", Linhas("LM_MonthAvailability.inc"))
        ' 11 units × 12 months: coal_a and coal plus the nine hydro, wind and pump units the
        ' screen starts with.
        Assert.Equal(12 * 11, Linhas("LM_MonthAvailability.inc").Length)
        Assert.Contains("2023.coal 2.5", Linhas("LM_FuelCosts.inc"))
        Assert.Equal(10 * 11, Linhas("LM_FuelCosts.inc").Length)
        Assert.Contains("2014.Wind 4300", Linhas("LM_AllInstalledCapacity.inc"))
        ' Installed capacity covers only the existing units coal, elhydro, elhydro_fa, Wind and
        ' elhydro_pumping, so 5 × 10 years.
        Assert.Equal(10 * 5, Linhas("LM_AllInstalledCapacity.inc").Length)
    End Sub

    <Fact>
    Public Sub Grids_take_a_paste_blank_a_non_numeric_cell_and_clear_their_values()
        Dim mensagens As List(Of String)
        NaJanela(Sub()
                     Dim f = Abrir()
                     ' Two rows of two tab-separated values fill columns 1 and 2 of rows 0 and 1.
                     ' The "abc" written next into column 2 of row 0 blanks the 11, so LM_SRP.inc
                     ' shows "2014.February" with no value.
                     Colar(f.dgv_LMSRP, 1, 0, "10" & vbTab & "11" & vbCrLf & "20" & vbTab & "21" & vbCrLf)
                     Escrever(f.dgv_LMSRP, 2, 0, "abc")
                     Clicar(f.btn_LMMonthlySRPSave)
                     Colar(f.dgv_LMDemand, 1, 0, "300" & vbTab & "400")
                     Clicar(f.btn_LMMonthlyDemandSave)
                     ' The SRP clear keeps the year column and leaves each value Nothing.
                     Clicar(f.btn_LMMonthlySRPClear)
                     Assert.Equal("2014", CStr(f.dgv_LMSRP(0, 0).Value))
                     Assert.Null(f.dgv_LMSRP(1, 0).Value)
                 End Sub)
        ' Inside NaJanela the clear prompt is answered Cancel, so the demand value must survive,
        ' as checked next; only the prompt's text is recorded.
        mensagens = NaJanela(Sub() Clicar(Forms.Form_LongM.btn_LMMonthlyDemandClear))
        NaJanela(Sub() Assert.Equal("300", CStr(Forms.Form_LongM.dgv_LMDemand(1, 0).Value)))
        ' When Responder answers Yes, the same clear empties the cell.
        Responder("Yes", Sub() Forms.Form_LongM.btn_LMMonthlyDemandClear.PerformClick())
        NaJanela(Sub() Assert.Null(Forms.Form_LongM.dgv_LMDemand(1, 0).Value))
        Assert.Equal({"All entry data will be removed. Do you wish to continue?"}, mensagens)
        Assert.Equal({"2014.January 10", "2014.February", "2014.March"}, Linhas("LM_SRP.inc").Take(3))
        Assert.Equal({"2015.January 20", "2015.February 21"}, Linhas("LM_SRP.inc").Skip(12).Take(2))
        Assert.Equal({"2014.January 300", "2014.February 400"}, Linhas("LM_MonthlyDemand.inc").Take(2))
    End Sub

    <Fact>
    Public Sub Number_boxes_refuse_other_keys_and_percentages_refuse_the_point()
        Dim mensagens = NaJanela(Sub()
                                     Dim f = Abrir()
                                     ' The letter is refused, which leaves "12.5".
                                     Teclar(f.TextBox20, "1a2.5")
                                     ' The percentage box refuses the point as well, so "5.5"
                                     ' becomes 55 and is saved as 0.55.
                                     Teclar(f.txt_LMDiscountRate, "5.5")
                                     Clicar(f.btn_LMRenewablePotentialSave)
                                     Clicar(f.btn_LMGeneralSave)
                                 End Sub)
        Assert.Equal(2, mensagens.Where(Function(m) m = "Only numbers are allowed").Count())
        Assert.Equal("12.5" & vbLf, Ler("LM_HydroPotential.inc"))
        Assert.Equal("0.55" & vbLf, Ler("LM_DiscountRate.inc"))
    End Sub

    <Fact>
    Public Sub Saving_an_empty_grid_writes_an_empty_file_and_an_empty_percentage_an_error()
        Dim mensagens = NaJanela(Sub()
                                     Dim f = Abrir()
                                     ' With no rows, the modular capacity save still succeeds and
                                     ' writes an empty file.
                                     Clicar(f.btn_LMModularCapacitySave)
                                     Clicar(f.btn_LMGeneralSave)
                                 End Sub)
        Assert.Equal("", Ler("LM_ModularCapacity.inc"))
        Assert.Equal("", Ler("LM_DiscountRate.inc"))
        Assert.Equal("Include (.inc) file(s) successfully saved.", mensagens(1))
        ' An empty percentage box makes its save report an error, and the file is left empty.
        Assert.StartsWith("An error occurred while writing the file.", mensagens(2))
    End Sub

    <Fact>
    Public Sub Reference_margin_data_example_and_save_write_its_thirteen_files()
        Dim margem As String = Nothing
        NaJanela(Sub()
                     Dim f = Abrir()
                     Clicar(f.btn_LMReferenceMargin)
                     Dim r = Forms.Form_ReferenceMargin
                     ' The data is cleared first, so the data example alone decides the values.
                     r.btn_LMReferenceMarginClearData.PerformClick()
                     r.btn_LMReferenceMarginDataExample.PerformClick()
                     ' The margin is copied into the screen's box, formatted by Double.ToString.
                     margem = f.txt_LMReferenceMargin.Text
                     r.btn_FormRMSave.PerformClick()
                 End Sub)
        ' This is the same arithmetic as on the integrated screen, (14877 − 5315.14 − 9400) /
        ' 14877, compared as its default string.
        Assert.Equal(((14877 - 5315.14 - 9400) / 14877).ToString(), margem)
        Dim esperado = {"LossHydroGroups 350", "LackHydro 0.3", "LackWind 0.73", "LackSRP 0.5", "LossThermalGroups 450", "SystemCapacity 14877", "PeakLoad 9400", "ThermalCapacity 5585", "HydroCapacity 4539", "WindCapacity 3378", "SRPCapacity 1375", "UnabalableCapacity 5315.14", "ReferenceMargin " & margem}
        ' Each expected entry names its LM_ file by its first word, so a mismatch shows which file
        ' differs.
        Assert.Equal(esperado, esperado.Select(Function(x) x.Split(" "c)(0) & " " & Ler("LM_" & x.Split(" "c)(0) & ".inc").TrimEnd(ControlChars.Lf)))
    End Sub

    <Fact>
    Public Sub Reference_margin_typed_is_calculated_and_back_copies_it_into_the_screen()
        NaJanela(Sub()
                     Dim f = Abrir()
                     Clicar(f.btn_LMReferenceMargin)
                     Dim r = Forms.Form_ReferenceMargin
                     r.btn_LMReferenceMarginClearData.PerformClick()
                     Teclar(r.txt_LMLBHG, "30")
                     Teclar(r.txt_LMLH, "20")
                     ' Pasted text that is no whole number is cleared when its percentage box is left.
                     r.txt_LMLW.Text = "8a"
                     GetType(Control).GetMethod("OnLeave", Privado).Invoke(r.txt_LMLW, {EventArgs.Empty})
                     Assert.Equal("", r.txt_LMLW.Text)
                     Teclar(r.txt_LMLW, "80")
                     Teclar(r.txt_LMLSRP, "50")
                     Teclar(r.txt_LMLBTG, "40")
                     Teclar(r.txt_LMReferenceYearThermalGroups, "8000")
                     Teclar(r.txt_LMReferenceYearHydroGroups, "500")
                     Teclar(r.txt_LMReferenceYearWindGroups, "1000")
                     Teclar(r.txt_LMReferenceYearSRPGroups, "500")
                     Teclar(r.txt_LMPeakL, "7000")
                     ' Unavailable capacity is 0.8 × 1000 wind + 0.2 × 500 hydro + 0.5 × 500 SRP +
                     ' 30 + 40 = 1220; system capacity is 8000 + 500 + 1000 + 500 = 10000.
                     Assert.Equal("1220", r.txt_LMUnavailableC.Text)
                     Assert.Equal("10000", r.txt_LMSystemC.Text)
                     ' Back copies the margin into the screen: (10000 − 1220 − 7000) / 10000 =
                     ' 0.178.
                     r.btn_LMFormRMBack.PerformClick()
                     Assert.False(r.Visible)
                     Assert.True(f.Visible)
                     Assert.Equal((0.178).ToString(), f.txt_LMReferenceMargin.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Back_asks_first_and_on_ok_closes_the_screen_for_the_main_menu()
        Dim mensagens = NaJanela(Sub()
                                     Dim f = Abrir()
                                     ' Back on the second tab shows the same prompt, and
                                     ' NaJanela's Cancel keeps the screen open.
                                     Clicar(f.btn_LMtab2back)
                                 End Sub)
        Assert.Equal("All inserted data will be lost. Do you want to proceed to MainMenu?", mensagens.Last())
        NaJanela(Sub() Assert.True(Application.OpenForms.OfType(Of Form_LongM).Any()))
        ' Answering OK to Back on the first tab closes the screen and shows the main menu.
        Responder("OK", Sub() Clicar(Forms.Form_LongM.btn_LMtab1back))
        NaJanela(Sub()
                     Assert.False(Application.OpenForms.OfType(Of Form_LongM).Any())
                     Assert.True(Forms.Form_MainMenu.Visible)
                 End Sub)
    End Sub

    ' Every Save of the screen after the case-study fill.
    Private Sub GuardarTudo(f As Form_LongM)
        ' The horizon is saved first and the unit lists before the all-units list, ahead of the
        ' grids keyed by unit.
        For Each b In {f.btn_LMHorizontimeSave, f.btn_LMNewUnitsSave, f.btn_LMExistentUnitsSave, f.btn_LMAllUnitsSave, f.btn_LMModularCapacitySave, f.btn_LMRenewablePotentialSave, f.btn_LMOtherConsiderationsSave, f.btn_LMReservoirLevelSave, f.btn_LMGeneralSave, f.btn_LMlifetimeYearsSave, f.btn_LMPeackLoadMHoursSave, f.btn_LMSRPInstalledPowerSave, f.btn_LMNewUnitsInvestmentCostsSave, f.btn_LMNewUnitsFixedCostsSave, f.btn_LMAllUnitsVariableCostsSave, f.btn_LMAllUnitsCo2CostsSave, f.btn_LMAnnualDemandSave, f.btn_LMAllInstalledCapacitySave, f.btn_LMInflowsSave, f.btn_LMAllUnitsFuelCostsSave, f.btn_LMMonthAvailabilitySave, f.btn_LMMonthlyDemandSave, f.btn_LMMonthlySRPSave}
            Clicar(b)
        Next
    End Sub

    <Fact>
    Public Sub Case_study_fill_then_every_save_writes_its_values()
        NaJanela(Sub()
                     Dim f = CasoDeEstudo()
                     ' Clicked again on the open screen, the fill replaces its rows.
                     Forms.Form_MainMenu.GenerationExpansionToolStripMenuItem.PerformClick()
                     GuardarTudo(f)
                 End Sub)
        ' The first fill plus the repeated one must list each unit once, in this order.
        Assert.Equal({"coal_a", "coal_b", "coal_c", "ccgt_a", "ccgt_b", "coal", "ccgt", "Onshore", "Offshore", "Wind", "nlhydro", "elhydro", "nlhydro_fa", "elhydro_fa", "nlhydro_pumping", "elhydro_pumping"}, Linhas("LM_AllUnits.inc"))
        Assert.Equal("2014 2015 2016 2017 2018 2019 2020 2021 2022 2023", String.Join(" ", Linhas("LM_HorizonTime.inc")))
        Assert.Equal({"coal_a", "coal_b", "coal_c", "ccgt_a", "ccgt_b"}, Linhas("LM_NewThermalUnits.inc"))
        Assert.Equal({"coal", "ccgt"}, Linhas("LM_ExistentThermalUnits.inc"))
        ' 16 units minus the two pumping units.
        Assert.Equal(14, Linhas("LM_AllUnitsExPumping.inc").Length)
        Assert.Equal({"coal", "ccgt", "elhydro", "elhydro_fa", "elhydro_pumping", "wind"}, Linhas("LM_ExistentUnits.inc"))
        ' 10 new units: the five thermal units plus nlhydro, nlhydro_fa, Onshore, Offshore and
        ' nlhydro_pumping.
        Assert.Equal(10, Linhas("LM_NewUnits.inc").Length)
        Assert.Equal({"coal_a 300", "coal_b 400", "coal_c 750", "ccgt_a 505", "ccgt_b 848"}, Linhas("LM_ModularCapacity.inc"))
        Assert.Equal("nlhydro_fa 1527096.5", Linhas("LM_InvestmentCosts.inc")(9))
        Assert.Equal("ccgt_b 19000", Linhas("LM_FixedOperationMaintenanceCosts.inc")(4))
        Assert.Equal("elhydro_fa 2.71", Linhas("LM_VariableOperationMaintenanceCosts.inc")(15))
        Assert.Equal("coal 0.8441", Linhas("LM_EmissionsCosts.inc")(10))
        Assert.Equal("Offshore 25", Linhas("LM_UnitsLiftime.inc")(6))
        Assert.Equal({"2014 8400", "2023 9196.1"}, {Linhas("LM_AnnualPeakLoad.inc").First(), Linhas("LM_AnnualPeakLoad.inc").Last()})
        Assert.Equal({"2014 2475", "2023 2731"}, {Linhas("LM_SRPInstalledPower.inc").First(), Linhas("LM_SRPInstalledPower.inc").Last()})
        Assert.Equal("0.05" & vbLf, Ler("LM_DiscountRate.inc"))
        Assert.Equal("22.253542" & vbLf, Ler("LM_EmissionsAllowanceCosts.inc"))
        Assert.Equal("110000000" & vbLf, Ler("LM_EmissionsValue.inc"))
        Assert.Equal("0.39" & vbLf, Ler("LM_MinRunofRiverInstalledPower.inc"))
        Assert.Equal("0.45" & vbLf, Ler("LM_MinRenewableProduction.inc"))
        Assert.Equal({"4646", "4429", "1100"}, {"Hydro", "Onshore", "Offshore"}.Select(Function(p) Ler("LM_" & p & "Potential.inc").Trim()))
        Assert.Equal({"nlhydro_pumping 1.5", "elhydro_pumping 1.5"}, Linhas("LM_PumpingCosts.inc"))
        Assert.Equal({"3500000", "2445000", "1000000", "240000", "489000"}, {"MaxHydroReservoir", "InitialReserveHydro", "MaxPumpingReservoir", "MinPumpingReservoir", "InitialReservePumping"}.Select(Function(p) Ler("LM_" & p & ".inc").Trim()))
        ' Fuel costs are 16 units × 10 years and availability is 16 × 12 months; installed
        ' capacity covers the 6 existing units × 10 years.
        Assert.Equal(10 * 16, Linhas("LM_FuelCosts.inc").Length)
        Assert.Equal(12 * 16, Linhas("LM_MonthAvailability.inc").Length)
        Assert.Equal(10 * 6, Linhas("LM_AllInstalledCapacity.inc").Length)
    End Sub

    <Fact>
    Public Sub Run_with_onshore_wind_and_emissions_cap_lists_the_saved_inputs_of_that_model()
        Dim lst = Path.Combine(Projdir, "LongTermModel_WindVariations_Onshore_CO2_GraphicalInterface.lst")
        ' The listing is deleted first, so the one read below comes from this run.
        File.Delete(lst)
        NaJanela(Sub() Clicar(CasoDeEstudo().rb_LMOnshore))
        ' Choosing emissions variations raises a message box answered OK, so the click runs
        ' through Responder outside NaJanela.
        Responder("OK", Sub() Clicar(Forms.Form_LongM.rdb_LMEmissionsVariations))
        NaJanela(Sub()
                     Dim f = Forms.Form_LongM
                     GuardarTudo(f)
                     Clicar(f.btn_LMReferenceMargin)
                     Forms.Form_ReferenceMargin.btn_LMReferenceMarginDataExample.PerformClick()
                     Forms.Form_ReferenceMargin.btn_FormRMSave.PerformClick()
                     Forms.Form_ReferenceMargin.btn_LMFormRMBack.PerformClick()
                     Clicar(f.btn_LMGamsRun)
                 End Sub)
        Dim listagem = File.ReadAllText(lst).Split({vbLf}, StringSplitOptions.None)
        ' The last nonempty line of the listing reports the files read and no missing include.
        Assert.Matches("^\*\*\*\* 65 files read, \d+ lines read, 0 include files missing$", listagem.Last(Function(l) l <> ""))
        ' Each include line is followed by the content of the included file.
        Assert.Equal({"INCLUDE    LM_OnshorePotential.inc", "4429"}, listagem.SkipWhile(Function(l) Not l.Contains("LM_OnshorePotential")).Take(2))
        Assert.Equal({"INCLUDE    LM_EmissionsValue.inc", "110000000"}, listagem.SkipWhile(Function(l) Not l.Contains("LM_EmissionsValue")).Take(2))
        ' The onshore variant never includes the offshore potential.
        Assert.DoesNotContain(listagem, Function(l) l.Contains("LM_OffshorePotential"))
        Assert.Contains("coal_a 1576975.29", listagem)
        Assert.Contains("LossHydroGroups", String.Join(" ", listagem))
    End Sub

    <Fact>
    Public Sub Run_with_an_input_never_saved_leaves_a_listing_naming_it()
        ' Every LM_ include and listing is removed, so only the horizon file exists when the model
        ' runs.
        For Each f In Directory.GetFiles(Projdir, "LM_*.inc").Concat(Directory.GetFiles(Projdir, "*.lst"))
            File.Delete(f)
        Next
        Dim mensagens = NaJanela(Sub()
                                     Dim f = Abrir()
                                     Clicar(f.btn_LMHorizontimeSave)
                                     Clicar(f.btn_LMGamsRun)
                                     ' The run leaves the screen open.
                                     Assert.True(f.Visible)
                                 End Sub)
        Dim listagem = File.ReadAllText(Path.Combine(Projdir, "LongTermModel_GraphicalInterface.lst"))
        ' The horizon file's first line, "2014", is echoed after its include line.
        Assert.Contains("INCLUDE    LM_HorizonTime.inc" & vbLf & "2014" & vbLf, listagem)
        Assert.Contains("*** Error: could not open include file LM_NewThermalUnits.inc", listagem)
        ' After the first message, only the horizon save's success message appears; the run adds
        ' none.
        Assert.Equal({"Include (.inc) file(s) successfully saved."}, mensagens.Skip(1))
    End Sub

End Class
