' Event handlers behind the short-term model screen. Each Save button passes a text box or grid,
' with a fixed file name under the user's Documents folder in gamsdir\projdir, to a DgvtoTxt
' helper. The run button launches one of ten .gms files in that same folder through
' Gams.ExecutarGAMS, and each Clear button passes one grid to
' DatagridviewClear.Datagridview_ColumnClear. Coal and gas startup and shutdown grids form three
' pairs, and each pair shares one combined grid. Saving either grid of a pair writes that grid's
' own file, then rebuilds the combined grid from both grids and writes it as well. Handlers that
' write several files use a helper without the _sem_aviso suffix for the first file and the
' _sem_aviso variant for the rest.
Partial Public Class Form_ShortM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes four renewable unit text boxes to four separate files. Wind uses
    ''' Guardar_textbox_TXT_sem_opendialog, and the dam, run-of-river and pumping boxes use the
    ''' _sem_aviso variant. The calls run in sequence, so if one throws, the files after it in this
    ''' handler are not written.
    ''' </summary>
    Private Sub btn_saveRenewableUnits_Click(sender As Object, e As EventArgs) Handles btn_saveRenewableUnits.Click
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(txt_Wind, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_WindUnits.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_dam, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_HydroUnits.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_runofriver, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_RORUnits.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_Pumping, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_PumpingUnits.inc")
    End Sub

    ''' <summary>
    ''' Writes one file only. The emission allowance costs box goes through the same first-file
    ''' helper that the multi-file saves use for their first call.
    ''' </summary>
    Private Sub btn_saveEmissionsAllowance_Click(sender As Object, e As EventArgs) Handles btn_saveEmissionsAllowance.Click
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(txt_ECcosts, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_EmissionCosts.inc")
    End Sub

    ''' <summary>
    ''' Writes the emissions cap box whether or not it is enabled. The Enabled state set by the
    ''' radio handler below only stops the user from editing the box, so text typed earlier is still
    ''' saved here.
    ''' </summary>
    Private Sub btn_SaveEmissionsVariation_Click(sender As Object, e As EventArgs) Handles btn_SaveEmissionsVariation.Click
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(txt_SMEmissionsChoice, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_EmissionsAmount.inc")
    End Sub

    ''' <summary>
    ''' The emissions cap box is enabled only while Emissions Variation is checked.
    ''' </summary>
    Private Sub rdb_SMEmissionsVariations_CheckedChanged(sender As Object, e As EventArgs) Handles rdb_SMEmissionsVariations.CheckedChanged
        ' CheckedChanged fires both when this radio gains its check and when it loses it, so this
        ' one handler keeps the box in step in both directions.
        If rdb_SMEmissionsVariations.Checked = False Then
            txt_SMEmissionsChoice.Enabled = False
        Else : txt_SMEmissionsChoice.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Picks the model file from the model choice (original or simplified) and the emissions cap
    ''' choice and, for the simplified model, from the fuel and emissions coefficient options
    ''' (original or other). Nothing is saved here, so the model reads whichever .inc files were
    ''' last written by the Save buttons.
    ''' </summary>
    Private Sub btn_SMGamsRun_Click(sender As Object, e As EventArgs) Handles btn_SMGamsRun.Click
        ' The ten branches are tried in order, and And evaluates every operand without
        ' short-circuiting, so each test reads all the radio states it names. If no branch
        ' matches, no model runs and nothing is reported. That happens, for example, when neither
        ' emissions cap radio is checked, or when the simplified model is chosen but a fuel or
        ' emissions option has neither choice checked. For the original model the fuel and
        ' emissions options are never read. Example: simplified, fuel Other, emissions Original
        ' and cap cancelled matches the ninth branch, which runs
        ' ShortTermModel_simplified_fuel_coefficients_GraphicalInterface.gms.
        If rb_OriginalModel.Checked = True And rdb_SMEmissionsVCancel.Checked = True Then
            'ShortTermModel_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\ShortTermModel_GraphicalInterface.gms")
        ElseIf rb_OriginalModel.Checked = True And rdb_SMEmissionsVariations.Checked = True Then
            'ShortTermModel_Co2Variation_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\ShortTermModel_Co2Variation_GraphicalInterface.gms")
        ElseIf rb_SimplifiedModel.Checked = True And rbtn_SMFuelOriginalConsiderations.Checked = True And rbtn_SMEmissionsOriginalConsiderations.Checked = True And rdb_SMEmissionsVCancel.Checked = True Then
            'ShortTermModel_simplified_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\ShortTermModel_simplified_GraphicalInterface.gms")
        ElseIf rb_SimplifiedModel.Checked = True And rbtn_SMFuelOriginalConsiderations.Checked = True And rbtn_SMEmissionsOriginalConsiderations.Checked = True And rdb_SMEmissionsVariations.Checked = True Then
            'ShortTermModel_simplified_Co2Variation_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\ShortTermModel_simplified_Co2Variation_GraphicalInterface.gms")
        ElseIf rb_SimplifiedModel.Checked = True And rbtn_SMFuelOtherConsiderations.Checked = True And rbtn_SMEmissionsOtherConsiderations.Checked = True And rdb_SMEmissionsVCancel.Checked = True Then
            'ShortTermModel_simplified_coefficients_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\ShortTermModel_simplified_coefficients_GraphicalInterface.gms")
        ElseIf rb_SimplifiedModel.Checked = True And rbtn_SMFuelOtherConsiderations.Checked = True And rbtn_SMEmissionsOtherConsiderations.Checked = True And rdb_SMEmissionsVariations.Checked = True Then
            'ShortTermModel_simplified_coefficients_Co2Variation_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\ShortTermModel_simplified_coefficients_Co2Variation_GraphicalInterface.gms")
        ElseIf rb_SimplifiedModel.Checked = True And rbtn_SMFuelOriginalConsiderations.Checked = True And rbtn_SMEmissionsOtherConsiderations.Checked = True And rdb_SMEmissionsVCancel.Checked = True Then
            'ShortTermModel_simplified_emissions_coefficients_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\ShortTermModel_simplified_emissions_coefficients_GraphicalInterface.gms")
        ElseIf rb_SimplifiedModel.Checked = True And rbtn_SMFuelOriginalConsiderations.Checked = True And rbtn_SMEmissionsOtherConsiderations.Checked = True And rdb_SMEmissionsVariations.Checked = True Then
            'ShortTermModel_simplified_emissions_coefficients_Co2Variation_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\ShortTermModel_simplified_emissions_coefficients_Co2Variation_GraphicalInterface.gms")
        ElseIf rb_SimplifiedModel.Checked = True And rbtn_SMFuelOtherConsiderations.Checked = True And rbtn_SMEmissionsOriginalConsiderations.Checked = True And rdb_SMEmissionsVCancel.Checked = True Then
            'ShortTermModel_simplified_fuel_coefficients_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\ShortTermModel_simplified_fuel_coefficients_GraphicalInterface.gms")
        ElseIf rb_SimplifiedModel.Checked = True And rbtn_SMFuelOtherConsiderations.Checked = True And rbtn_SMEmissionsOriginalConsiderations.Checked = True And rdb_SMEmissionsVariations.Checked = True Then
            'ShortTermModel_simplified_fuel_coefficients_Co2Variation_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\ShortTermModel_simplified_fuel_coefficients_Co2Variation_GraphicalInterface.gms")
        End If
    End Sub

    ''' <summary>
    ''' Grid saves share one argument order: target path, the "." string, the " " string, then the
    ''' grid. This one uses the _virgula_por_ponto helper for the fuel cost grid.
    ''' </summary>
    Private Sub btn_SaveFuelCosts_Click(sender As Object, e As EventArgs) Handles btn_SaveFuelCosts.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_ThermalUnitsFuelCosts.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMFuelCosts)
    End Sub

    ''' <summary>
    ''' Thermal variable cost save, with the same helper and the same "." and " " strings as the
    ''' fuel cost save above.
    ''' </summary>
    Private Sub btn_SaveOMCosts_Click(sender As Object, e As EventArgs) Handles btn_SaveOMCosts.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_ThermalUnitsVariableCosts.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMThermalVariableCosts)
    End Sub

    ''' <summary>
    ''' CO2 emissions grid save, following the same _virgula_por_ponto pattern as the two cost grids
    ''' above.
    ''' </summary>
    Private Sub btn_SaveCO2Emissions_Click(sender As Object, e As EventArgs) Handles btn_SaveCO2Emissions.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_ThermalUnitsEmissions.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMCO2Emissions)
    End Sub

    ''' <summary>
    ''' This handler is wired to btn_saveColdStartup but writes the shutdown downtime grid. Like the
    ''' uptime and downtime saves below, it calls Guardar_dgvmultiplecolumns_TXT_sem_opendialog
    ''' without the _virgula_por_ponto suffix, yet still passes the same "." and " " strings.
    ''' </summary>
    Private Sub btn_saveColdStartup_Click(sender As Object, e As EventArgs) Handles btn_saveColdStartup.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_ShutdownDowntime.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog(caminho, substituir, substituir_por, dgv_SMShutdownDowntime)
    End Sub

    ''' <summary>
    ''' Minimum uptime grid save, using the same helper without the suffix as the shutdown downtime
    ''' save.
    ''' </summary>
    Private Sub btn_saveMinUptime_Click(sender As Object, e As EventArgs) Handles btn_saveMinUptime.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_Uptime.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog(caminho, substituir, substituir_por, dgv_SMUptime)
    End Sub

    ''' <summary>
    ''' Minimum downtime grid save, the third of the saves that use the helper without
    ''' _virgula_por_ponto.
    ''' </summary>
    Private Sub btn_SaveMinDowntime_Click(sender As Object, e As EventArgs) Handles btn_SaveMinDowntime.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_Downtime.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog(caminho, substituir, substituir_por, dgv_SMDowntime)
    End Sub

    ''' <summary>
    ''' Saves the coal hot startup grid to its own file, then rebuilds and writes the combined
    ''' thermal hot startup grid. The combined file therefore takes the gas grid exactly as it is
    ''' shown now, even if the gas grid's own file was never saved.
    ''' </summary>
    Private Sub btn_CoalHotStartupSave_Click(sender As Object, e As EventArgs) Handles btn_CoalHotStartupSave.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_CoalHotStartup.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMCoalHotStartup)

        ' Clearing first keeps repeated saves from growing the combined grid. Without it, every
        ' click would append another copy of all coal and gas rows.
        dgv_SMThermalUnitsHotStartup.Rows.Clear()
        ' Coal rows are added first and gas rows after them, and only columns 0 and 1 are copied.
        ' For example, 3 coal rows and 2 gas rows give 5 combined rows, with coal at indices 0 to
        ' 2 and gas at 3 to 4.
        For j As Integer = 0 To dgv_SMCoalHotStartup.RowCount - 1
            dgv_SMThermalUnitsHotStartup.Rows.Add(dgv_SMCoalHotStartup.Rows(j).Cells(0).Value, dgv_SMCoalHotStartup.Rows(j).Cells(1).Value)
        Next
        For j As Integer = 0 To dgv_SMGasHotStartup.RowCount - 1
            dgv_SMThermalUnitsHotStartup.Rows.Add(dgv_SMGasHotStartup.Rows(j).Cells(0).Value, dgv_SMGasHotStartup.Rows(j).Cells(1).Value)
        Next
        ' The combined file is written with the _sem_aviso variant, while the coal file above uses
        ' the plain _virgula_por_ponto helper.
        Dim caminho2 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_ThermalUnitsHotStartup.inc"
        Dim substituir2 As String = "."
        Dim substituir_por2 As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(caminho2, substituir2, substituir_por2, dgv_SMThermalUnitsHotStartup)
    End Sub

    ''' <summary>
    ''' Cold startup counterpart of the hot startup save. It writes the coal file, then rebuilds
    ''' dgv_SMThermalUnitsColdStartup from the coal and gas cold startup grids and writes the
    ''' combined file.
    ''' </summary>
    Private Sub btn_CoalColdStartupSave_Click(sender As Object, e As EventArgs) Handles btn_CoalColdStartupSave.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_CoalColdStartup.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMCoalColdStartup)

        ' Cleared before the rebuild for the same reason as the hot startup grid, so rows are
        ' never duplicated across saves.
        dgv_SMThermalUnitsColdStartup.Rows.Clear()
        For j As Integer = 0 To dgv_SMCoalColdStartup.RowCount - 1
            dgv_SMThermalUnitsColdStartup.Rows.Add(dgv_SMCoalColdStartup.Rows(j).Cells(0).Value, dgv_SMCoalColdStartup.Rows(j).Cells(1).Value)
        Next
        For j As Integer = 0 To dgv_SMGasColdStartup.RowCount - 1
            dgv_SMThermalUnitsColdStartup.Rows.Add(dgv_SMGasColdStartup.Rows(j).Cells(0).Value, dgv_SMGasColdStartup.Rows(j).Cells(1).Value)
        Next
        Dim caminho2 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_ThermalUnitsColdStartup.inc"
        Dim substituir2 As String = "."
        Dim substituir_por2 As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(caminho2, substituir2, substituir_por2, dgv_SMThermalUnitsColdStartup)
    End Sub

    ''' <summary>
    ''' Shutdown counterpart. It writes the coal shutdown file, then rebuilds and writes the
    ''' combined shutdown cost grid from the coal and gas shutdown grids.
    ''' </summary>
    Private Sub btn_CoalShutdownSave_Click(sender As Object, e As EventArgs) Handles btn_CoalShutdownSave.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_CoalShutdown.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMCoalShutdown)

        dgv_ThermalUnitsShutdownCosts.Rows.Clear()
        ' Same coal-then-gas order and the same two copied columns as the startup merges, so unit
        ' rows line up the same way in all three combined files.
        For j As Integer = 0 To dgv_SMCoalShutdown.RowCount - 1
            dgv_ThermalUnitsShutdownCosts.Rows.Add(dgv_SMCoalShutdown.Rows(j).Cells(0).Value, dgv_SMCoalShutdown.Rows(j).Cells(1).Value)
        Next
        For j As Integer = 0 To dgv_SMGasShutdown.RowCount - 1
            dgv_ThermalUnitsShutdownCosts.Rows.Add(dgv_SMGasShutdown.Rows(j).Cells(0).Value, dgv_SMGasShutdown.Rows(j).Cells(1).Value)
        Next
        Dim caminho2 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_ThermalUnitsShutdownCosts.inc"
        Dim substituir2 As String = "."
        Dim substituir_por2 As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(caminho2, substituir2, substituir_por2, dgv_ThermalUnitsShutdownCosts)
    End Sub

    ''' <summary>
    ''' Mirror of the coal hot startup save. It writes the gas file, but it rebuilds the combined
    ''' grid in the same coal-then-gas order, so for the same grid contents either button produces
    ''' an identical combined file.
    ''' </summary>
    Private Sub btn_GasHotStartupSave_Click(sender As Object, e As EventArgs) Handles btn_GasHotStartupSave.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_GasHotStartup.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMGasHotStartup)

        ' Rebuilt from both grids, not just the gas one, so the coal rows currently on screen go
        ' into the combined file too.
        dgv_SMThermalUnitsHotStartup.Rows.Clear()
        For j As Integer = 0 To dgv_SMCoalHotStartup.RowCount - 1
            dgv_SMThermalUnitsHotStartup.Rows.Add(dgv_SMCoalHotStartup.Rows(j).Cells(0).Value, dgv_SMCoalHotStartup.Rows(j).Cells(1).Value)
        Next
        For j As Integer = 0 To dgv_SMGasHotStartup.RowCount - 1
            dgv_SMThermalUnitsHotStartup.Rows.Add(dgv_SMGasHotStartup.Rows(j).Cells(0).Value, dgv_SMGasHotStartup.Rows(j).Cells(1).Value)
        Next
        Dim caminho2 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_ThermalUnitsHotStartup.inc"
        Dim substituir2 As String = "."
        Dim substituir_por2 As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(caminho2, substituir2, substituir_por2, dgv_SMThermalUnitsHotStartup)
    End Sub

    ''' <summary>
    ''' Gas cold startup save, rebuilding the same combined cold startup grid and file as the coal
    ''' cold startup save.
    ''' </summary>
    Private Sub btn_GasColdStartupSave_Click(sender As Object, e As EventArgs) Handles btn_GasColdStartupSave.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_GasColdStartup.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMGasColdStartup)

        dgv_SMThermalUnitsColdStartup.Rows.Clear()
        For j As Integer = 0 To dgv_SMCoalColdStartup.RowCount - 1
            dgv_SMThermalUnitsColdStartup.Rows.Add(dgv_SMCoalColdStartup.Rows(j).Cells(0).Value, dgv_SMCoalColdStartup.Rows(j).Cells(1).Value)
        Next
        For j As Integer = 0 To dgv_SMGasColdStartup.RowCount - 1
            dgv_SMThermalUnitsColdStartup.Rows.Add(dgv_SMGasColdStartup.Rows(j).Cells(0).Value, dgv_SMGasColdStartup.Rows(j).Cells(1).Value)
        Next
        Dim caminho2 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_ThermalUnitsColdStartup.inc"
        Dim substituir2 As String = "."
        Dim substituir_por2 As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(caminho2, substituir2, substituir_por2, dgv_SMThermalUnitsColdStartup)
    End Sub

    ''' <summary>
    ''' Gas shutdown save, rebuilding the same combined shutdown cost grid and file as the coal
    ''' shutdown save.
    ''' </summary>
    Private Sub btn_GasShutdownSave_Click(sender As Object, e As EventArgs) Handles btn_GasShutdownSave.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_GasShutdown.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMGasShutdown)

        ' Cleared and refilled from both shutdown grids, as in the coal shutdown handler, so the
        ' last save from either side determines the combined file.
        dgv_ThermalUnitsShutdownCosts.Rows.Clear()
        For j As Integer = 0 To dgv_SMCoalShutdown.RowCount - 1
            dgv_ThermalUnitsShutdownCosts.Rows.Add(dgv_SMCoalShutdown.Rows(j).Cells(0).Value, dgv_SMCoalShutdown.Rows(j).Cells(1).Value)
        Next
        For j As Integer = 0 To dgv_SMGasShutdown.RowCount - 1
            dgv_ThermalUnitsShutdownCosts.Rows.Add(dgv_SMGasShutdown.Rows(j).Cells(0).Value, dgv_SMGasShutdown.Rows(j).Cells(1).Value)
        Next
        Dim caminho2 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_ThermalUnitsShutdownCosts.inc"
        Dim substituir2 As String = "."
        Dim substituir_por2 As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(caminho2, substituir2, substituir_por2, dgv_ThermalUnitsShutdownCosts)
    End Sub

    ''' <summary>
    ''' The spin reserve box is the only text box save in this file that uses the _percentagem
    ''' variant.
    ''' </summary>
    Private Sub btn_SpinSave_Click(sender As Object, e As EventArgs) Handles btn_SpinSave.Click
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_percentagem(txt_SMSpinReserve, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_SpinReserve.inc")
    End Sub

    ''' <summary>
    ''' Variable O&amp;M costs for wind, dams, pumping and run-of-river, with one file each. Wind
    ''' goes first through the helper without _sem_aviso, and the other three use the _sem_aviso
    ''' variant.
    ''' </summary>
    Private Sub btn_SaveVariableCosts_Click(sender As Object, e As EventArgs) Handles btn_SaveVariableCosts.Click
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(txt_WindVariableOMcosts, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_WindVariableCosts.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_DamsVariableOMcosts, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_HydroVariableCosts.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_PumpingVariableOMcosts, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_PumpingVariableCosts.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_RunofriverVariableOMcosts, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_RORVariableCosts.inc")
    End Sub

    ''' <summary>
    ''' Installed capacity for the same four technologies, in the same order and with the same
    ''' helper split as the variable cost save.
    ''' </summary>
    Private Sub btn_SaveRenewableCapacity_Click(sender As Object, e As EventArgs) Handles btn_SaveRenewableCapacity.Click
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(txt_WindCapacity, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_WindCapacity.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_DamsCapacity, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_HydroCapacity.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_PumpingCapacity, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_PumpingCapacity.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_RunofriverCapacity, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_RORCapacity.inc")
    End Sub

    ''' <summary>
    ''' Writes six boxes to six files: dam maximum and initial levels, pumping maximum, minimum and
    ''' initial levels, and also the pumping costs box into SM_PumpingCosts.inc.
    ''' </summary>
    Private Sub btn_SMReservoirsLevels_Click(sender As Object, e As EventArgs) Handles btn_SMReservoirsLevels.Click
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(txt_DamsMaxReservoirLevel, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_HydroMaxReservoirLevel.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_DamsInicialReservoirLevel, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_HydroInitialReservoirLevel.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_PumpingMaxReservoirLevel, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_PumpingMaxReservoirLevel.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_PumpingMinimumReservoirLevel, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_PumpingMinReservoirLevel.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_PumpingInicialReservoirLevel, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_PumpingInitialReservoirLevel.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_Pumpingcosts, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_PumpingCosts.inc")
    End Sub

    ''' <summary>
    ''' Inflow grid save using the _virgula_por_ponto helper and the shared "." and " " strings.
    ''' </summary>
    Private Sub btn_SaveInflows_Click(sender As Object, e As EventArgs) Handles btn_SaveInflows.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_Inflows.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMInflows)
    End Sub

    ''' <summary>
    ''' Wind availability grid save with the same helper and arguments as the inflow save.
    ''' </summary>
    Private Sub btn_SaveWindAvailability_Click(sender As Object, e As EventArgs) Handles btn_SaveWindAvailability.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_WindAvailability.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMWindAvailability)
    End Sub

    ''' <summary>
    ''' This handler is wired to the run-of-river button and writes dgv_SMHydroAvailability to
    ''' SM_HydroAvailability.inc.
    ''' </summary>
    Private Sub btn_SaveRunOfRiverAvailability_Click(sender As Object, e As EventArgs) Handles btn_SaveRunOfRiverAvailability.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_HydroAvailability.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMHydroAvailability)
    End Sub

    ''' <summary>
    ''' Demand grid save with the same helper pattern as the other time series grids.
    ''' </summary>
    Private Sub btn_SaveDemand_Click(sender As Object, e As EventArgs) Handles btn_SaveDemand.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_Demand.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMDemand)
    End Sub

    ''' <summary>
    ''' SRP grid save, the last of the grid saves that go through the _virgula_por_ponto helper.
    ''' </summary>
    Private Sub btn_SaveSRP_Click(sender As Object, e As EventArgs) Handles btn_SaveSRP.Click
        Dim caminho As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_SRP.inc"
        Dim substituir As String = "."
        Dim substituir_por As String = " "
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(caminho, substituir, substituir_por, dgv_SMSRP)
    End Sub

    ''' <summary>
    ''' Clearing a coal or gas grid leaves the combined grid and all saved files untouched. They
    ''' change only when one of the pair's Save buttons runs again, and the rebuild then takes the
    ''' cleared grid as it stands.
    ''' </summary>
    Private Sub btn_CoalHotStartupClear_Click(sender As Object, e As EventArgs) Handles btn_CoalHotStartupClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_SMCoalHotStartup)
    End Sub

    ''' <summary>
    ''' Clears only the coal shutdown grid. The combined shutdown cost grid keeps its rows until the
    ''' next coal or gas shutdown save.
    ''' </summary>
    Private Sub btn_CoalShutdownClear_Click(sender As Object, e As EventArgs) Handles btn_CoalShutdownClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_SMCoalShutdown)
    End Sub

    Private Sub btn_CoalColdStartupClear_Click(sender As Object, e As EventArgs) Handles btn_CoalColdStartupClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_SMCoalColdStartup)
    End Sub

    ''' <summary>
    ''' Gas-side clears follow the same rule as the coal-side ones: only the named grid is cleared.
    ''' </summary>
    Private Sub btn_GasHotStartupClear_Click(sender As Object, e As EventArgs) Handles btn_GasHotStartupClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_SMGasHotStartup)
    End Sub

    Private Sub btn_GasColdStartupClear_Click(sender As Object, e As EventArgs) Handles btn_GasColdStartupClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_SMGasColdStartup)
    End Sub

    Private Sub btn_GasShutdownClear_Click(sender As Object, e As EventArgs) Handles btn_GasShutdownClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_SMGasShutdown)
    End Sub

    ''' <summary>
    ''' Writes six fuel coefficient boxes, A to C for coal and then A to C for gas, one file each.
    ''' Only the coal A call uses the helper without _sem_aviso.
    ''' </summary>
    Private Sub btn_FuelCoefficientsSave_Click(sender As Object, e As EventArgs) Handles btn_FuelCoefficientsSave.Click
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(txt_SMCoalFuelCoeficientA, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_CoalFuelCoeficientA.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_SMCoalFuelCoeficientB, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_CoalFuelCoeficientB.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_SMCoalFuelCoeficientC, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_CoalFuelCoeficientC.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_SMGasFuelCoeficientA, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_GasFuelCoeficientA.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_SMGasFuelCoeficientB, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_GasFuelCoeficientB.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_SMGasFuelCoeficientC, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\SM_GasFuelCoeficientC.inc")
    End Sub

End Class
