' Builds the unit lists that the rest of the short-term model depends on. Clicking the validation
' button copies the unit names from the coal and gas grids into every parameter grid on this form
' and into the ramp grids on Form_Ramps, so those grids can only be filled in after validation.
' Each rebuild clears the target grid first, so validating again discards any values already typed
' into those grids. The up/down controls for cold start-up, minimum up time and minimum down time
' each rebuild their two-column grid with the current per-fuel defaults. The save buttons write
' the horizon choice and unit lists as .inc files into gamsdir\projdir under the user's Personal
' folder, through DgvtoTxt.
Partial Public Class Form_ShortM
    Inherits System.Windows.Forms.Form

#Region "Step 1 - Units Definition"
    ''' <summary>
    ''' Coal units are always added before gas units in the combined grids, so a unit keeps the same
    ''' row position across all combined parameter grids.
    ''' </summary>
    Private Sub btn_SMUnitsValidation_Click(sender As Object, e As EventArgs) Handles btn_SMUnitsValidation.Click
        MsgBox("Please, pay attention that consideration of new power units or any alteration to those already inserted requires new validation.", MsgBoxStyle.Information)

        ' Clearing first makes validation idempotent: repeated clicks rebuild the list instead of
        ' appending duplicates.
        dgv_TotalThermalUnits.Rows.Clear()
        ' Stopping at RowCount - 2 skips the last row, which leaves out the grid's trailing
        ' new-row entry when user row adding is on. With three names entered, RowCount is 4 and i
        ' runs 0 to 2. With an empty grid the loop runs zero times.
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_TotalThermalUnits.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_TotalThermalUnits.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
        Next

        dgv_SMFuelCosts.Rows.Clear()
        ' Only gas units get fuel-cost rows in the simplified model. The original model lists coal
        ' then gas. If neither option is checked, the grid stays empty.
        If rb_SimplifiedModel.Checked = True Then
            For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
                dgv_SMFuelCosts.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
            Next
        ElseIf rb_OriginalModel.Checked = True Then
            For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
                dgv_SMFuelCosts.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
            Next
            For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
                dgv_SMFuelCosts.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
            Next
        End If

        ' Variable costs and CO2 emissions always cover both fuels, in coal-then-gas order.
        dgv_SMThermalVariableCosts.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMThermalVariableCosts.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMThermalVariableCosts.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
        Next
        dgv_SMCO2Emissions.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMCO2Emissions.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMCO2Emissions.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
        Next

        ' Capacity and minimum capacity are kept in separate grids per fuel, so each of these
        ' lists holds one fuel's units only.
        dgv_SMCoalUnitsCapacity.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMCoalUnitsCapacity.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
        Next
        dgv_SMGasUnitsCapacity.Rows.Clear()
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMGasUnitsCapacity.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
        Next
        dgv_SMCoalUnitsMinCapacity.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMCoalUnitsMinCapacity.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
        Next
        dgv_SMGasUnitsMinCapacity.Rows.Clear()
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMGasUnitsMinCapacity.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
        Next

        ' Start-up and shutdown grids are also split by fuel: the three coal grids come first,
        ' then the three gas grids.
        dgv_SMCoalHotStartup.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMCoalHotStartup.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
        Next
        dgv_SMCoalColdStartup.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMCoalColdStartup.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
        Next
        dgv_SMCoalShutdown.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMCoalShutdown.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
        Next
        dgv_SMGasHotStartup.Rows.Clear()
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMGasHotStartup.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
        Next
        dgv_SMGasColdStartup.Rows.Clear()
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMGasColdStartup.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
        Next
        dgv_SMGasShutdown.Rows.Clear()
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMGasShutdown.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
        Next

        ' Two-column rows pair each unit name with its fuel's cold start-up value. For example,
        ' coal at 8 and gas at 3 gives every coal row 8 and every gas row 3.
        dgv_SMShutdownDowntime.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMShutdownDowntime.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value, NumericColdStartupCoal.Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMShutdownDowntime.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value, NumericColdStartupGas.Value)
        Next

        ' Minimum up and down times are seeded from the per-fuel up/down controls in the same way
        ' as the shutdown downtime grid.
        dgv_SMUptime.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMUptime.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value, NumericMinUpTimeCoal.Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMUptime.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value, NumericMinUpTimeGas.Value)
        Next
        dgv_SMDowntime.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMDowntime.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value, NumericMinDownTimeCoal.Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMDowntime.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value, NumericMinDownTimeGas.Value)
        Next

        ' The four ramp grids sit on Form_Ramps and are filled through its form reference, so they
        ' are ready whether or not that form has been opened yet.
        Form_Ramps.dgv_SMRampUp.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            Form_Ramps.dgv_SMRampUp.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            Form_Ramps.dgv_SMRampUp.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
        Next
        Form_Ramps.dgv_SMRampDown.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            Form_Ramps.dgv_SMRampDown.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            Form_Ramps.dgv_SMRampDown.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
        Next
        Form_Ramps.dgv_SMStartupRamp.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            Form_Ramps.dgv_SMStartupRamp.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            Form_Ramps.dgv_SMStartupRamp.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
        Next
        Form_Ramps.dgv_SMShutdownRamp.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            Form_Ramps.dgv_SMShutdownRamp.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            Form_Ramps.dgv_SMShutdownRamp.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value)
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the whole grid for both fuels, not just the gas rows, so any values edited by hand
    ''' in the second column are replaced by the defaults.
    ''' </summary>
    Private Sub NumericColdStartupGas_ValueChanged(sender As Object, e As EventArgs) Handles NumericColdStartupGas.ValueChanged
        dgv_SMShutdownDowntime.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMShutdownDowntime.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value, NumericColdStartupCoal.Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMShutdownDowntime.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value, NumericColdStartupGas.Value)
        Next
    End Sub

    ''' <summary>
    ''' Same rebuild as the gas handler. Either control change refreshes both fuels' rows from the
    ''' current values of both controls.
    ''' </summary>
    Private Sub NumericColdStartupCoal_ValueChanged(sender As Object, e As EventArgs) Handles NumericColdStartupCoal.ValueChanged
        dgv_SMShutdownDowntime.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMShutdownDowntime.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value, NumericColdStartupCoal.Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMShutdownDowntime.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value, NumericColdStartupGas.Value)
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the uptime grid from both minimum up time controls. Before validation the unit
    ''' grids may already hold names, so rows can appear here even if validation has not run.
    ''' </summary>
    Private Sub NumericMinUpTimeCoal_ValueChanged(sender As Object, e As EventArgs) Handles NumericMinUpTimeCoal.ValueChanged
        dgv_SMUptime.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMUptime.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value, NumericMinUpTimeCoal.Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMUptime.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value, NumericMinUpTimeGas.Value)
        Next
    End Sub

    ''' <summary>
    ''' Identical rebuild triggered from the gas control. Both handlers must stay in step if the row
    ''' layout changes.
    ''' </summary>
    Private Sub NumericMinUpTimeGas_ValueChanged(sender As Object, e As EventArgs) Handles NumericMinUpTimeGas.ValueChanged
        dgv_SMUptime.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMUptime.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value, NumericMinUpTimeCoal.Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMUptime.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value, NumericMinUpTimeGas.Value)
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the downtime grid with coal rows taking the coal minimum down time and gas rows the
    ''' gas value.
    ''' </summary>
    Private Sub NumericMinDownTimeCoal_ValueChanged(sender As Object, e As EventArgs) Handles NumericMinDownTimeCoal.ValueChanged
        dgv_SMDowntime.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMDowntime.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value, NumericMinDownTimeCoal.Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMDowntime.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value, NumericMinDownTimeGas.Value)
        Next
    End Sub

    ''' <summary>
    ''' Same rebuild as the coal handler, so manual edits in the downtime grid are lost on any
    ''' change.
    ''' </summary>
    Private Sub NumericMinDownTimeGas_ValueChanged(sender As Object, e As EventArgs) Handles NumericMinDownTimeGas.ValueChanged
        dgv_SMDowntime.Rows.Clear()
        For i = 0 To dgv_CoalUnits.RowCount - 2 Step 1
            dgv_SMDowntime.Rows.Add(dgv_CoalUnits.Rows(i).Cells(0).Value, NumericMinDownTimeCoal.Value)
        Next
        For i = 0 To dgv_GasUnits.RowCount - 2 Step 1
            dgv_SMDowntime.Rows.Add(dgv_GasUnits.Rows(i).Cells(0).Value, NumericMinDownTimeGas.Value)
        Next
    End Sub


    ''' <summary>
    ''' The path is built from the user's Personal folder plus a fixed subfolder and file name,
    ''' without a file dialog. The model reads these fixed names, so they must not change
    ''' independently.
    ''' </summary>
    Private Sub btn_SMHorizonTimeSave_Click(sender As Object, e As EventArgs) Handles btn_SMHorizonTimeSave.Click
        DgvtoTxt.Guardar_combobox_TXT_sem_opendialog(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\" & "SM_HorizonTime.inc", Combo_Horizontime)
    End Sub
    ''' <summary>
    ''' Saves the single name column of the coal grid as SM_CoalUnits.inc in the same project
    ''' folder.
    ''' </summary>
    Private Sub btn_saveCoalUnits_Click(sender As Object, e As EventArgs) Handles btn_saveCoalUnits.Click
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\" & "SM_CoalUnits.inc", dgv_CoalUnits)
    End Sub

    ''' <summary>
    ''' Saves the gas unit names to SM_GasUnits.inc in the same project folder.
    ''' </summary>
    Private Sub btn_saveGasUnits_Click(sender As Object, e As EventArgs) Handles btn_saveGasUnits.Click
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\" & "SM_GasUnits.inc", dgv_GasUnits)
    End Sub

    ''' <summary>
    ''' Writes the combined list as last built by validation. Saving before validating writes an
    ''' empty or outdated list.
    ''' </summary>
    Private Sub btn_saveThermalUnits_Click(sender As Object, e As EventArgs) Handles btn_saveThermalUnits.Click
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\" & "SM_AllThermalUnits.inc", dgv_TotalThermalUnits)
    End Sub

#End Region

End Class
