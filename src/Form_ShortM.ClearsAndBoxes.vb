' Event handlers for the short-term model input form. They swap which input groups are visible,
' switch between a simplified and a complete thermal model, empty grids and text boxes, filter
' keystrokes in numeric text boxes, and keep per-unit grids in step with the unit lists. Unit
' names from column 0 of the coal, gas and total thermal-unit grids become the first column of the
' fuel cost, O&M cost, CO2 emission and ramp grids; the ramp grids sit on Form_Ramps. The horizon
' combo box sets how many time-step rows the demand, SRP, inflow and availability grids hold. Each
' rebuild clears its target rows first, so it replaces the rows instead of adding to them.
Partial Public Class Form_ShortM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three tool strip labels act as tabs over one shared area. Each handler shows and enables
    ''' one pair of coal/gas numeric boxes with its save button, and hides and disables the other
    ''' two groups, so only one group can be edited at a time. Setting Enabled as well as Visible
    ''' keeps a hidden control from taking focus or input.
    ''' </summary>
    Private Sub ToolStripLabel_MinUpTime_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripLabel_MinUpTime.Click

        NumericMinDownTimeCoal.Enabled = False
        NumericMinDownTimeGas.Enabled = False

        NumericMinDownTimeCoal.Visible = False
        NumericMinDownTimeGas.Visible = False

        btn_SaveMinDowntime.Enabled = False
        btn_SaveMinDowntime.Visible = False

        NumericMinUpTimeGas.Enabled = True
        NumericMinUpTimeCoal.Enabled = True

        NumericMinUpTimeCoal.Visible = True
        NumericMinUpTimeGas.Visible = True

        btn_saveMinUptime.Enabled = True
        btn_saveMinUptime.Visible = True

        ' The cold startup group is hidden here too. The minimum downtime group was hidden above,
        ' so after this handler only the minimum uptime controls remain on screen.
        NumericColdStartupCoal.Enabled = False
        NumericColdStartupGas.Enabled = False

        NumericColdStartupCoal.Visible = False
        NumericColdStartupGas.Visible = False

        btn_saveColdStartup.Enabled = False
        btn_saveColdStartup.Visible = False

    End Sub

    ''' <summary>
    ''' This mirrors the minimum uptime handler. Only the minimum downtime boxes and their save
    ''' button stay visible and enabled.
    ''' </summary>
    Private Sub ToolStripLabel_MinDownTime_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripLabel_MinDownTime.Click

        NumericMinUpTimeGas.Enabled = False
        NumericMinUpTimeCoal.Enabled = False

        NumericMinUpTimeCoal.Visible = False
        NumericMinUpTimeGas.Visible = False

        btn_saveMinUptime.Enabled = False
        btn_saveMinUptime.Visible = False

        NumericMinDownTimeCoal.Enabled = True
        NumericMinDownTimeGas.Enabled = True

        NumericMinDownTimeCoal.Visible = True
        NumericMinDownTimeGas.Visible = True

        btn_SaveMinDowntime.Enabled = True
        btn_SaveMinDowntime.Visible = True

        NumericColdStartupCoal.Enabled = False
        NumericColdStartupGas.Enabled = False

        NumericColdStartupCoal.Visible = False
        NumericColdStartupGas.Visible = False

        btn_saveColdStartup.Enabled = False
        btn_saveColdStartup.Visible = False

    End Sub

    ''' <summary>
    ''' This mirrors the other two handlers, leaving only the cold startup boxes and their save
    ''' button active.
    ''' </summary>
    Private Sub ToolStripLabel_ColdStartupTime_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripLabel_ColdStartupTime.Click

        NumericMinUpTimeGas.Enabled = False
        NumericMinUpTimeCoal.Enabled = False

        NumericMinUpTimeCoal.Visible = False
        NumericMinUpTimeGas.Visible = False

        btn_saveMinUptime.Enabled = False
        btn_saveMinUptime.Visible = False

        NumericMinDownTimeCoal.Enabled = False
        NumericMinDownTimeGas.Enabled = False

        NumericMinDownTimeCoal.Visible = False
        NumericMinDownTimeGas.Visible = False

        btn_SaveMinDowntime.Enabled = False
        btn_SaveMinDowntime.Visible = False

        NumericColdStartupCoal.Enabled = True
        NumericColdStartupGas.Enabled = True

        NumericColdStartupCoal.Visible = True
        NumericColdStartupGas.Visible = True

        btn_saveColdStartup.Enabled = True
        btn_saveColdStartup.Visible = True

    End Sub

    ''' <summary>
    ''' Shows the main menu form through its default instance before closing this one. Closing first
    ''' could end the application if this is the startup form.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form_MainMenu.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when this radio button becomes checked and when it loses its
    ''' check, so the Else branch handles the switch to the complete model.
    ''' </summary>
    Private Sub rb_SimplifiedModel_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rb_SimplifiedModel.CheckedChanged
        If rb_SimplifiedModel.Checked = True Then
            Panel1.Enabled = False
            panel_ThermalCoefficients.Visible = True

            ' In the simplified model the minimum up and down times are forced to zero, which
            ' discards any values entered in those boxes.
            NumericMinDownTimeCoal.Value = 0
            NumericMinDownTimeGas.Value = 0
            NumericMinUpTimeCoal.Value = 0
            NumericMinUpTimeGas.Value = 0

            dgv_SMCO2Emissions.Enabled = False
            panel_ThermalCoefficients.Enabled = True

            ' Panel7 and Panel6 swap visibility between the two branches, so exactly one of them
            ' shows in either model.
            Panel7.Visible = False
            Panel6.Visible = True

            Panel_SMThermalUnitsStartups.Visible = False
            Panel_SMThermalUnitsStartups.Enabled = False

            ' In the simplified model the CO2 grid, its buttons, the ramp button and TabPage10 are
            ' turned off. The complete branch turns them back on.
            btn_SaveCO2Emissions.Enabled = False
            btn_ClearCO2Emissions.Enabled = False
            btn_SMRamps.Enabled = False
            TabControl6.SelectedTab = TabPage15

            tab_Fuel.Enabled = True
            tab_ThermalFuelAndVariableCosts.SelectedTab = tab_VariableOM
            TabPage10.Enabled = False

            ' In the simplified model the fuel grid is priced per cubic metre and lists gas units
            ' only. The complete branch switches it back to €/MWh for both coal and gas.
            dgv_SMFuelCosts.Columns(1).HeaderText = "Fuel Costs (€/m3)"
            dgv_SMFuelCosts.Columns(0).HeaderText = "Units (Gas)"
            dgv_SMThermalVariableCosts.Columns(1).HeaderText = "O&M Cost (€/MWh)"
            dgv_SMThermalVariableCosts.Columns(0).HeaderText = "Units (Coal & Gas)"

            ' Only the fuel grid is rebuilt in this branch, and only with names, so fuel costs
            ' typed earlier are lost. The loop stops one row short of RowCount, leaving out the
            ' last row, which is the uncommitted new row in a grid that lets users add rows. For
            ' example, with 4 rows it copies indices 0 to 2.
            dgv_SMFuelCosts.Rows.Clear()
            For i As Integer = 0 To dgv_GasUnits.RowCount - 2
                dgv_SMFuelCosts.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
            Next
        Else
            ' The message is informational with an OK button only. The switch to the complete
            ' model always goes ahead after it closes.
            MsgBox(" The use of complete model can increse significantly the computational time of the model. Make sure you want to continue.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)

            Panel1.Enabled = True
            panel_ThermalCoefficients.Enabled = False
            panel_ThermalCoefficients.Visible = False

            Panel_SMThermalUnitsStartups.Visible = True
            Panel_SMThermalUnitsStartups.Enabled = True

            dgv_SMFuelCosts.Enabled = True
            tab_Fuel.Enabled = True
            TabPage10.Enabled = True
            dgv_SMCO2Emissions.Enabled = True
            btn_SaveCO2Emissions.Enabled = True
            btn_ClearCO2Emissions.Enabled = True
            tab_ThermalFuelAndVariableCosts.SelectedTab = tab_Fuel

            Panel7.Visible = True
            Panel6.Visible = False

            btn_SMRamps.Enabled = True

            dgv_SMFuelCosts.Columns(1).HeaderText = "Fuel Costs (€/MWh)"
            dgv_SMFuelCosts.Columns(0).HeaderText = "Units (Coal & Gas)"
            dgv_SMThermalVariableCosts.Columns(1).HeaderText = "O&M Cost (€/MWh)"
            dgv_SMThermalVariableCosts.Columns(0).HeaderText = "Units (Coal & Gas)"

            ' Coal units are added before gas units. The fuel, O&M and CO2 grids all fill in this
            ' same order, so a row index refers to the same unit in each of the three grids.
            dgv_SMFuelCosts.Rows.Clear()
            For i As Integer = 0 To dgv_CoalUnits.RowCount - 2
                dgv_SMFuelCosts.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
            Next
            For i As Integer = 0 To dgv_GasUnits.RowCount - 2
                dgv_SMFuelCosts.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
            Next

            ' The O&M grid is rebuilt with the same coal-then-gas name list. Any costs already
            ' typed in it are dropped.
            dgv_SMThermalVariableCosts.Rows.Clear()
            For i As Integer = 0 To dgv_CoalUnits.RowCount - 2
                dgv_SMThermalVariableCosts.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
            Next
            For i As Integer = 0 To dgv_GasUnits.RowCount - 2
                dgv_SMThermalVariableCosts.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
            Next

            ' The CO2 grid gets the same name list, which keeps its rows aligned with the fuel and
            ' O&M grids.
            dgv_SMCO2Emissions.Rows.Clear()
            For i As Integer = 0 To dgv_CoalUnits.RowCount - 2
                dgv_SMCO2Emissions.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
            Next
            For i As Integer = 0 To dgv_GasUnits.RowCount - 2
                dgv_SMCO2Emissions.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Opens the ramps form through its default instance. This is the same Form_Ramps instance
    ''' whose grids the CellLeave handler below rewrites.
    ''' </summary>
    Private Sub btn_SMRamps_Click(sender As System.Object, e As System.EventArgs) Handles btn_SMRamps.Click
        Form_Ramps.Show()
    End Sub

    ''' <summary>
    ''' Clearing the gas units also empties every row of the gas capacity grid, so that grid never
    ''' keeps capacities for units that were removed.
    ''' </summary>
    Private Sub btn_ClearGasUnits_Click(sender As System.Object, e As System.EventArgs) Handles btn_ClearGasUnits.Click
        Datagridview_Clear(dgv_GasUnits)
        dgv_SMGasUnitsCapacity.Rows.Clear()
    End Sub

    Private Sub btn_ClearCoalUnits_Click(sender As System.Object, e As System.EventArgs) Handles btn_ClearCoalUnits.Click
        Datagridview_Clear(dgv_CoalUnits)
    End Sub

    ''' <summary>
    ''' The per-unit grids are passed to Datagridview_ColumnClear rather than Datagridview_Clear, as
    ''' are the time-step grids further down.
    ''' </summary>
    Private Sub btn_ClearFuelCosts_Click(sender As System.Object, e As System.EventArgs) Handles btn_ClearFuelCosts.Click
        Datagridview_ColumnClear(dgv_SMFuelCosts)
    End Sub

    Private Sub btn_ClearOMCosts_Click(sender As System.Object, e As System.EventArgs) Handles btn_ClearOMCosts.Click
        Datagridview_ColumnClear(dgv_SMThermalVariableCosts)
    End Sub

    Private Sub btn_ClearCO2Emissions_Click(sender As System.Object, e As System.EventArgs) Handles btn_ClearCO2Emissions.Click
        Datagridview_ColumnClear(dgv_SMCO2Emissions)
    End Sub

    ''' <summary>
    ''' The combo text is converted implicitly to a number for the loop bound. For example, "24"
    ''' gives 24 rows labelled "0" to "23" in each of the five grids.
    ''' </summary>
    Private Sub Combo_Horizontime_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Combo_Horizontime.SelectedIndexChanged
        Dim hora As String = Combo_Horizontime.Text

        ' All five time-step grids are emptied before they are refilled, so changing the horizon
        ' discards any demand, SRP, inflow or availability values already entered.
        dgv_SMInflows.Rows.Clear()
        dgv_SMWindAvailability.Rows.Clear()
        dgv_SMHydroAvailability.Rows.Clear()
        dgv_SMDemand.Rows.Clear()
        dgv_SMSRP.Rows.Clear()
        For i As Integer = 0 To hora - 1
            dgv_SMDemand.Rows.Add(CStr(i))
            dgv_SMSRP.Rows.Add(CStr(i))
            dgv_SMInflows.Rows.Add(CStr(i))
            dgv_SMWindAvailability.Rows.Add(CStr(i))
            dgv_SMHydroAvailability.Rows.Add(CStr(i))

        Next
    End Sub

    Private Sub btn_ClearVariableCosts_Click(sender As System.Object, e As System.EventArgs) Handles btn_ClearVariableCosts.Click
        ' Only a Yes answer clears the four O&M text boxes. A No answer leaves them untouched.
        Dim result As DialogResult = MsgBox("All entry data will be removed. Do you wish to continue?", MsgBoxStyle.YesNo)
        If result = DialogResult.Yes Then
            txt_DamsVariableOMcosts.Clear()
            txt_RunofriverVariableOMcosts.Clear()
            txt_PumpingVariableOMcosts.Clear()
            txt_WindVariableOMcosts.Clear()
        ElseIf result = DialogResult.No Then
            Exit Sub
        End If


    End Sub

    Private Sub btn_ClearRenewableCapacity_Click(sender As System.Object, e As System.EventArgs) Handles btn_ClearRenewableCapacity.Click
        ' This confirmation works like the O&M one, but acts on the four capacity text boxes.
        Dim result As DialogResult = MsgBox("All entry data will be removed. Do you wish to continue?", MsgBoxStyle.YesNo)
        If result = DialogResult.Yes Then
            txt_DamsCapacity.Clear()
            txt_RunofriverCapacity.Clear()
            txt_PumpingCapacity.Clear()
            txt_WindCapacity.Clear()
        ElseIf result = DialogResult.No Then
            Exit Sub
        End If


    End Sub

    Private Sub btn_ClearInflows_Click(sender As System.Object, e As System.EventArgs) Handles btn_ClearInflows.Click
        Datagridview_ColumnClear(dgv_SMInflows)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' The same Yes/No confirmation guards the six reservoir level and pumping cost boxes.
        Dim result As DialogResult = MsgBox("All entry data will be removed. Do you wish to continue?", MsgBoxStyle.YesNo)
        If result = DialogResult.Yes Then
            txt_DamsMaxReservoirLevel.Clear()
            txt_PumpingMinimumReservoirLevel.Clear()
            txt_DamsInicialReservoirLevel.Clear()
            txt_PumpingInicialReservoirLevel.Clear()
            txt_PumpingMaxReservoirLevel.Clear()
            txt_Pumpingcosts.Clear()
        ElseIf result = DialogResult.No Then
            Exit Sub
        End If
    End Sub

    Private Sub txt_WindVariableOMcosts_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_WindVariableOMcosts.KeyPress
        ' VB evaluates And before Or, so a key passes if it is a digit (codes 48 to 57), a dot
        ' (46) or backspace (8). Setting e.Handled to True stops any other character from reaching
        ' the box. The check looks at one keystroke at a time, so it does not limit how many dots
        ' the text contains. The twelve handlers below use the same test.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    Private Sub txt_DamsVariableOMcosts_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_DamsVariableOMcosts.KeyPress
        ' Same keystroke filter as the wind O&M box: digits, dot and backspace only.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    Private Sub txt_PumpingVariableOMcosts_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_PumpingVariableOMcosts.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    Private Sub txt_RunofriverVariableOMcosts_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_RunofriverVariableOMcosts.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    Private Sub txt_WindCapacity_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_WindCapacity.KeyPress
        ' The capacity boxes use the same filter, so the values typed here and cleared by
        ' btn_ClearRenewableCapacity stay limited to digits and dots.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    Private Sub txt_DamsCapacity_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_DamsCapacity.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    Private Sub txt_RunofriverCapacity_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_RunofriverCapacity.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    Private Sub txt_PumpingCapacity_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_PumpingCapacity.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    Private Sub txt_DamsMaxReservoirLevel_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_DamsMaxReservoirLevel.KeyPress
        ' The reservoir level and pumping cost boxes cleared by Button2 use the same digit, dot
        ' and backspace filter.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    Private Sub txt_PumpingMinimumReservoirLevel_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_PumpingMinimumReservoirLevel.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    Private Sub txt_DamsInicialReservoirLevel_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_DamsInicialReservoirLevel.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    Private Sub txt_PumpingInicialReservoirLevel_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_PumpingInicialReservoirLevel.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    Private Sub txt_PumpingMaxReservoirLevel_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_PumpingMaxReservoirLevel.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    Private Sub txt_Pumpingcosts_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Pumpingcosts.KeyPress
        ' This is the last copy of the keystroke filter. It shows the same message for every
        ' rejected key.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

    ''' <summary>
    ''' The availability, SRP and demand grids are the time-step grids built by the horizon combo.
    ''' Each clear button passes one of them to Datagridview_ColumnClear.
    ''' </summary>
    Private Sub btn_ClearWindAvailability_Click(sender As System.Object, e As System.EventArgs) Handles btn_ClearWindAvailability.Click
        Datagridview_ColumnClear(dgv_SMWindAvailability)
    End Sub

    Private Sub btn_ClearRunOfRiverAvailability_Click(sender As System.Object, e As System.EventArgs) Handles btn_ClearRunOfRiverAvailability.Click
        Datagridview_ColumnClear(dgv_SMHydroAvailability)
    End Sub

    Private Sub btn_ClearSRP_Click(sender As System.Object, e As System.EventArgs) Handles btn_ClearSRP.Click
        Datagridview_ColumnClear(dgv_SMSRP)
    End Sub

    ''' <summary>
    ''' The demand grid also gets its row labels from Combo_Horizontime_SelectedIndexChanged.
    ''' </summary>
    Private Sub btn_ClearDemand_Click(sender As System.Object, e As System.EventArgs) Handles btn_ClearDemand.Click
        Datagridview_ColumnClear(dgv_SMDemand)
    End Sub

    ''' <summary>
    ''' This runs each time any cell is left, not only after an edit. All seven cost, emission and
    ''' ramp grids are cleared and rebuilt with one row per thermal unit; each unit that stays keeps
    ''' the values typed for it.
    ''' </summary>
    Private Sub dgv_TotalThermalUnits_CellLeave(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_TotalThermalUnits.CellLeave

        ' Each existing grid is read into a lookup keyed by unit name before anything is cleared.
        ' That order is required, because reading after the clears below would find no values to
        ' carry over.
        Dim combustivel = Datagridview_ValuesByName(dgv_SMFuelCosts), variaveis = Datagridview_ValuesByName(dgv_SMThermalVariableCosts), emissoes = Datagridview_ValuesByName(dgv_SMCO2Emissions)
        ' The four ramp grids are read from the Form_Ramps default instance, so the ramp values
        ' kept are those in the form that btn_SMRamps shows.
        Dim subida = Datagridview_ValuesByName(Form_Ramps.dgv_SMRampUp), descida = Datagridview_ValuesByName(Form_Ramps.dgv_SMRampDown)
        Dim arranque = Datagridview_ValuesByName(Form_Ramps.dgv_SMStartupRamp), paragem = Datagridview_ValuesByName(Form_Ramps.dgv_SMShutdownRamp)

        ' All seven grids are emptied after the snapshots are taken. The loop below then refills
        ' them from dgv_TotalThermalUnits.
        dgv_SMFuelCosts.Rows.Clear()
        dgv_SMThermalVariableCosts.Rows.Clear()
        dgv_SMCO2Emissions.Rows.Clear()
        Form_Ramps.dgv_SMRampUp.Rows.Clear()
        Form_Ramps.dgv_SMRampDown.Rows.Clear()
        Form_Ramps.dgv_SMStartupRamp.Rows.Clear()
        Form_Ramps.dgv_SMShutdownRamp.Rows.Clear()


        ' This loop runs to Rows.Count - 1 and so includes the last row of dgv_TotalThermalUnits,
        ' unlike the RowCount - 2 loops in the model switch.
        For i As Integer = 0 To dgv_TotalThermalUnits.Rows.Count - 1
            ' Each new row holds the unit name and the value looked up under that name. A unit
            ' keeps its value even if its position in the list changed.
            dgv_SMFuelCosts.Rows.Add(dgv_TotalThermalUnits.Rows(i).Cells(0).Value, combustivel(dgv_TotalThermalUnits.Rows(i).Cells(0).Value))
            dgv_SMThermalVariableCosts.Rows.Add(dgv_TotalThermalUnits.Rows(i).Cells(0).Value, variaveis(dgv_TotalThermalUnits.Rows(i).Cells(0).Value))
            dgv_SMCO2Emissions.Rows.Add(dgv_TotalThermalUnits.Rows(i).Cells(0).Value, emissoes(dgv_TotalThermalUnits.Rows(i).Cells(0).Value))

            Form_Ramps.dgv_SMRampUp.Rows.Add(dgv_TotalThermalUnits.Rows(i).Cells(0).Value, subida(dgv_TotalThermalUnits.Rows(i).Cells(0).Value))
            Form_Ramps.dgv_SMRampDown.Rows.Add(dgv_TotalThermalUnits.Rows(i).Cells(0).Value, descida(dgv_TotalThermalUnits.Rows(i).Cells(0).Value))
            Form_Ramps.dgv_SMStartupRamp.Rows.Add(dgv_TotalThermalUnits.Rows(i).Cells(0).Value, arranque(dgv_TotalThermalUnits.Rows(i).Cells(0).Value))
            Form_Ramps.dgv_SMShutdownRamp.Rows.Add(dgv_TotalThermalUnits.Rows(i).Cells(0).Value, paragem(dgv_TotalThermalUnits.Rows(i).Cells(0).Value))
        Next

    End Sub

End Class
