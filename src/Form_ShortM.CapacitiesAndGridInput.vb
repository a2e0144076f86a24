' Holds the input handlers of the Form_ShortM screen that collect coefficient, capacity, cost and
' time-series data and write it to .inc files under the user's Documents folder in
' gamsdir\projdir. Coefficient text boxes accept only digit, minus, dot and backspace keystrokes,
' and a pair of radio buttons either fills them with fixed presets and locks them or empties them
' for manual entry. Each data grid replaces a non-numeric edited cell with an empty string, and
' most grids paste from the clipboard on Ctrl+V through the CopyPaste helpers. Saving coal or gas
' capacity (maximum or minimum) writes that grid and then rebuilds a combined thermal grid from
' both grids, coal rows first, and writes that as well. The combined file is therefore built from
' whatever both grids hold at save time, not from earlier saved files.
Partial Public Class Form_ShortM
    Inherits System.Windows.Forms.Form

#Region "1"
    ''' <summary>
    ''' Writes the six emission coefficient text boxes, coal A, B, C then gas A, B, C, each to its
    ''' own .inc file in the same folder. Nothing here checks that a box is filled, so an empty box
    ''' is handed to the helper as it is.
    ''' </summary>
    Private Sub btn_EmissionsCoefficientsSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_EmissionsCoefficientsSave.Click
        ' Only this first write uses Guardar_textbox_TXT_sem_opendialog, and the other five use
        ' the _sem_aviso variant. Reordering these calls changes which file goes through the first
        ' helper.
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(txt_SMCoalEmissionsCoeficientA, Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_CoalEmissionsCoeficientA.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_SMCoalEmissionsCoeficientB, Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_CoalEmissionsCoeficientB.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_SMCoalEmissionsCoeficientC, Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_CoalEmissionsCoeficientC.inc")

        ' The gas paths follow the coal pattern with Gas in place of Coal, so the file name and
        ' text box letter must match pair by pair.
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_SMGasEmissionsCoeficientA, Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_GasEmissionsCoeficientA.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_SMGasEmissionsCoeficientB, Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_GasEmissionsCoeficientB.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_SMGasEmissionsCoeficientC, Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_GasEmissionsCoeficientC.inc")
    End Sub
    ''' <summary>
    ''' CheckedChanged fires both when this radio button becomes checked and when it becomes
    ''' unchecked, so one handler covers both states through the If and Else branches.
    ''' </summary>
    Private Sub rbtn_SMEmissionsOriginalConsiderations_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtn_SMEmissionsOriginalConsiderations.CheckedChanged
        If rbtn_SMEmissionsOriginalConsiderations.Checked = True Then
            ' The presets are set in code, so the KeyPress filters below never run for them. Each
            ' value still uses only characters those filters accept, for example "-3.8525".
            txt_SMCoalEmissionsCoeficientA.Text = "1.8236"
            txt_SMCoalEmissionsCoeficientB.Text = "-3.8525"
            txt_SMCoalEmissionsCoeficientC.Text = "2.8936"
            txt_SMGasEmissionsCoeficientA.Text = "0.8978"
            txt_SMGasEmissionsCoeficientB.Text = "-1.4806"
            txt_SMGasEmissionsCoeficientC.Text = "0.9654"
            ' ReadOnly only blocks typing. The Else branch can still clear these boxes in code
            ' while they are locked.
            txt_SMCoalEmissionsCoeficientA.ReadOnly = True
            txt_SMCoalEmissionsCoeficientB.ReadOnly = True
            txt_SMCoalEmissionsCoeficientC.ReadOnly = True
            txt_SMGasEmissionsCoeficientA.ReadOnly = True
            txt_SMGasEmissionsCoeficientB.ReadOnly = True
            txt_SMGasEmissionsCoeficientC.ReadOnly = True
            ' The save button stays disabled while the presets are shown, so from this state
            ' btn_EmissionsCoefficientsSave cannot write them.
            btn_EmissionsCoefficientsSave.Enabled = False
        Else
            ' Runs when the radio button is unchecked. All six boxes are emptied so that entry
            ' starts from blank fields rather than from the presets.
            txt_SMCoalEmissionsCoeficientA.Text = Nothing
            txt_SMCoalEmissionsCoeficientB.Text = Nothing
            txt_SMCoalEmissionsCoeficientC.Text = Nothing
            txt_SMGasEmissionsCoeficientA.Text = Nothing
            txt_SMGasEmissionsCoeficientB.Text = Nothing
            txt_SMGasEmissionsCoeficientC.Text = Nothing
            txt_SMCoalEmissionsCoeficientA.ReadOnly = False
            txt_SMCoalEmissionsCoeficientB.ReadOnly = False
            txt_SMCoalEmissionsCoeficientC.ReadOnly = False
            txt_SMGasEmissionsCoeficientA.ReadOnly = False
            txt_SMGasEmissionsCoeficientB.ReadOnly = False
            txt_SMGasEmissionsCoeficientC.ReadOnly = False
            ' This is the only place in the file that re-enables the emissions save button.
            btn_EmissionsCoefficientsSave.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Mirrors the emissions handler for the six fuel coefficient boxes and
    ''' btn_FuelCoefficientsSave, with its own preset strings.
    ''' </summary>
    Private Sub rbtn_SMFuelOriginalConsiderations_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtn_SMFuelOriginalConsiderations.CheckedChanged
        If rbtn_SMFuelOriginalConsiderations.Checked = True Then
            ' Each preset goes into the box of the same fuel and letter. No code compares them, so
            ' swapping two lines would silently swap the coefficients.
            txt_SMCoalFuelCoeficientA.Text = "0.10329"
            txt_SMCoalFuelCoeficientB.Text = "-0.21190"
            txt_SMCoalFuelCoeficientC.Text = "0.12299"
            txt_SMGasFuelCoeficientA.Text = "411.17"
            txt_SMGasFuelCoeficientB.Text = "-678.06"
            txt_SMGasFuelCoeficientC.Text = "442.11"
            txt_SMCoalFuelCoeficientA.ReadOnly = True
            txt_SMCoalFuelCoeficientB.ReadOnly = True
            txt_SMCoalFuelCoeficientC.ReadOnly = True
            txt_SMGasFuelCoeficientA.ReadOnly = True
            txt_SMGasFuelCoeficientB.ReadOnly = True
            txt_SMGasFuelCoeficientC.ReadOnly = True
            ' Disabled for the same reason as the emissions save button: preset values are not
            ' saved through this button.
            btn_FuelCoefficientsSave.Enabled = False
        Else
            ' Clearing and unlocking happen together, so a box is never left empty and read-only.
            txt_SMCoalFuelCoeficientA.Text = Nothing
            txt_SMCoalFuelCoeficientB.Text = Nothing
            txt_SMCoalFuelCoeficientC.Text = Nothing
            txt_SMGasFuelCoeficientA.Text = Nothing
            txt_SMGasFuelCoeficientB.Text = Nothing
            txt_SMGasFuelCoeficientC.Text = Nothing
            txt_SMCoalFuelCoeficientA.ReadOnly = False
            txt_SMCoalFuelCoeficientB.ReadOnly = False
            txt_SMCoalFuelCoeficientC.ReadOnly = False
            txt_SMGasFuelCoeficientA.ReadOnly = False
            txt_SMGasFuelCoeficientB.ReadOnly = False
            txt_SMGasFuelCoeficientC.ReadOnly = False
            btn_FuelCoefficientsSave.Enabled = True
        End If
    End Sub

#Region "1.1"
    ''' <summary>
    ''' The keystroke filter allows ASCII 48–57 ('0' to '9'), 45 to 46 ('-' and '.'), and 8
    ''' (backspace). For example, '7' gives 55 and passes, and ',' gives 44 and is blocked.
    ''' </summary>
    Private Sub txt_SMCoalFuelCoeficientA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_SMCoalFuelCoeficientA.KeyPress
        ' In a single-line If, both statements after Else belong to Else. A blocked key therefore
        ' sets Handled and shows one message box per keystroke. Enter (13) and space (32) are
        ' blocked too. Only single keystrokes are judged, not the shape of the text that results.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then e.Handled = False Else e.Handled = True : MsgBox("Only numbers are allowed", MsgBoxStyle.Information, Nothing)
    End Sub
    ''' <summary>
    ''' Same filter as above. Changing the allowed characters means editing all twelve coefficient
    ''' KeyPress handlers in this file alike.
    ''' </summary>
    Private Sub txt_SMCoalFuelCoeficientB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_SMCoalFuelCoeficientB.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then e.Handled = False Else e.Handled = True : MsgBox("Only numbers are allowed", MsgBoxStyle.Information, Nothing)
    End Sub
    Private Sub txt_SMCoalFuelCoeficientC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_SMCoalFuelCoeficientC.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then e.Handled = False Else e.Handled = True : MsgBox("Only numbers are allowed", MsgBoxStyle.Information, Nothing)
    End Sub
    ''' <summary>
    ''' The emission boxes share the fuel boxes' filter, so the presets and typed values follow the
    ''' same character rules.
    ''' </summary>
    Private Sub txt_SMCoalEmissionsCoeficientA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_SMCoalEmissionsCoeficientA.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then e.Handled = False Else e.Handled = True : MsgBox("Only numbers are allowed", MsgBoxStyle.Information, Nothing)
    End Sub
    Private Sub txt_SMCoalEmissionsCoeficientB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_SMCoalEmissionsCoeficientB.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then e.Handled = False Else e.Handled = True : MsgBox("Only numbers are allowed", MsgBoxStyle.Information, Nothing)
    End Sub
    Private Sub txt_SMCoalEmissionsCoeficientC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_SMCoalEmissionsCoeficientC.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then e.Handled = False Else e.Handled = True : MsgBox("Only numbers are allowed", MsgBoxStyle.Information, Nothing)
    End Sub
    ''' <summary>
    ''' The gas fuel boxes use the same filter. A preset such as "411.17" passes it character by
    ''' character.
    ''' </summary>
    Private Sub txt_SMGasFuelCoeficientA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_SMGasFuelCoeficientA.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then e.Handled = False Else e.Handled = True : MsgBox("Only numbers are allowed", MsgBoxStyle.Information, Nothing)
    End Sub
    Private Sub txt_SMGasFuelCoeficientB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_SMGasFuelCoeficientB.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then e.Handled = False Else e.Handled = True : MsgBox("Only numbers are allowed", MsgBoxStyle.Information, Nothing)
    End Sub
    Private Sub txt_SMGasFuelCoeficientC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_SMGasFuelCoeficientC.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then e.Handled = False Else e.Handled = True : MsgBox("Only numbers are allowed", MsgBoxStyle.Information, Nothing)
    End Sub
    ''' <summary>
    ''' Same filter for the gas emission boxes. The message box text is the same for every box.
    ''' </summary>
    Private Sub txt_SMGasEmissionsCoeficientA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_SMGasEmissionsCoeficientA.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then e.Handled = False Else e.Handled = True : MsgBox("Only numbers are allowed", MsgBoxStyle.Information, Nothing)
    End Sub
    Private Sub txt_SMGasEmissionsCoeficientB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_SMGasEmissionsCoeficientB.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then e.Handled = False Else e.Handled = True : MsgBox("Only numbers are allowed", MsgBoxStyle.Information, Nothing)
    End Sub
    Private Sub txt_SMGasEmissionsCoeficientC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_SMGasEmissionsCoeficientC.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then e.Handled = False Else e.Handled = True : MsgBox("Only numbers are allowed", MsgBoxStyle.Information, Nothing)
    End Sub
#End Region
#End Region

#Region "2"
    ''' <summary>
    ''' Ctrl+V on the coal capacity grid calls pastefromclipboardtodatagridview_column, while the
    ''' gas grid and the later grids call pastefromclipboardtodatagridview. Shift and Alt are not
    ''' checked, so Ctrl+Shift+V also pastes.
    ''' </summary>
    Private Sub dgv_SMCoalUnitsCapacity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMCoalUnitsCapacity.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview_column(dgv_SMCoalUnitsCapacity)
    End Sub
    Private Sub dgv_SMGasUnitsCapacity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMGasUnitsCapacity.KeyDown
        ' Gas capacity uses the same paste helper as the cost and time-series grids, not the
        ' _column one used for coal.
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMGasUnitsCapacity)
    End Sub
    ''' <summary>
    ''' After an edit, only the cell at e.ColumnIndex, e.RowIndex is checked with IsNumeric. A value
    ''' that fails, such as "12a", becomes "" rather than the previous value, so the earlier number
    ''' is lost.
    ''' </summary>
    Private Sub dgv_SMCoalUnitsCapacity_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMCoalUnitsCapacity.CellEndEdit
        If IsNumeric(dgv_SMCoalUnitsCapacity(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMCoalUnitsCapacity(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    ''' <summary>
    ''' Same rule for the gas capacity grid. A numeric value is left unchanged, with no rounding or
    ''' reformatting.
    ''' </summary>
    Private Sub dgv_SMGasUnitsCapacity_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMGasUnitsCapacity.CellEndEdit
        If IsNumeric(dgv_SMGasUnitsCapacity(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMGasUnitsCapacity(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    ''' <summary>
    ''' The minimum capacity grids use the same edit check. They have no Ctrl+V handler in this
    ''' file.
    ''' </summary>
    Private Sub dgv_SMCoalUnitsMinCapacity_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMCoalUnitsMinCapacity.CellEndEdit
        If IsNumeric(dgv_SMCoalUnitsMinCapacity(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMCoalUnitsMinCapacity(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    ''' <summary>
    ''' A rejected entry leaves "" in the cell, and that is what the minimum capacity save later
    ''' copies into the combined grid.
    ''' </summary>
    Private Sub dgv_SMGasUnitsMinCapacity_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMGasUnitsMinCapacity.CellEndEdit
        If IsNumeric(dgv_SMGasUnitsMinCapacity(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMGasUnitsMinCapacity(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
#End Region

#Region "3"
    ''' <summary>
    ''' The body names dgv_SMFuelCosts directly instead of using sender. Renaming the grid means
    ''' changing both the Handles clause and these references.
    ''' </summary>
    Private Sub dgv_SMFuelCosts_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMFuelCosts.CellEndEdit
        If IsNumeric(dgv_SMFuelCosts(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMFuelCosts(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    ''' <summary>
    ''' Each grid from here on pairs this paste handler with the numeric edit check above it.
    ''' </summary>
    Private Sub dgv_SMFuelCosts_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMFuelCosts.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMFuelCosts)
    End Sub
#End Region

#Region "4"
#Region "4.1"
    ''' <summary>
    ''' Same numeric edit rule for thermal variable costs.
    ''' </summary>
    Private Sub dgv_SMThermalVariableCosts_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMThermalVariableCosts.CellEndEdit
        If IsNumeric(dgv_SMThermalVariableCosts(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMThermalVariableCosts(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    ''' <summary>
    ''' Ctrl+V paste for thermal variable costs goes through the same CopyPaste helper.
    ''' </summary>
    Private Sub dgv_SMThermalVariableCosts_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMThermalVariableCosts.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMThermalVariableCosts)
    End Sub
#End Region

#Region "4.2"
    ''' <summary>
    ''' Same numeric edit rule for the CO2 emissions grid.
    ''' </summary>
    Private Sub dgv_SMCO2Emissions_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMCO2Emissions.CellEndEdit
        If IsNumeric(dgv_SMCO2Emissions(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMCO2Emissions(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    ''' <summary>
    ''' Ctrl+V paste for the CO2 grid.
    ''' </summary>
    Private Sub dgv_SMCO2Emissions_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMCO2Emissions.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMCO2Emissions)
    End Sub
#End Region

#Region "4.3"
    ''' <summary>
    ''' The coal hot start, cold start and shutdown grids each have their own pair of handlers.
    ''' Changing the rule means editing all three.
    ''' </summary>
    Private Sub dgv_SMCoalHotStartup_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMCoalHotStartup.CellEndEdit
        If IsNumeric(dgv_SMCoalHotStartup(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMCoalHotStartup(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    Private Sub dgv_SMCoalHotStartup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMCoalHotStartup.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMCoalHotStartup)
    End Sub
    ''' <summary>
    ''' Same check for coal cold start cells.
    ''' </summary>
    Private Sub dgv_SMCoalColdStartup_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMCoalColdStartup.CellEndEdit
        If IsNumeric(dgv_SMCoalColdStartup(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMCoalColdStartup(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    Private Sub dgv_SMCoalColdStartup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMCoalColdStartup.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMCoalColdStartup)
    End Sub
    ''' <summary>
    ''' Same check for coal shutdown cells.
    ''' </summary>
    Private Sub dgv_SMCoalShutdown_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMCoalShutdown.CellEndEdit
        If IsNumeric(dgv_SMCoalShutdown(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMCoalShutdown(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    Private Sub dgv_SMCoalShutdown_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMCoalShutdown.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMCoalShutdown)
    End Sub
#End Region

#Region "4.4"
    ''' <summary>
    ''' The gas start and shutdown grids repeat the coal set, one pair of handlers each.
    ''' </summary>
    Private Sub dgv_SMGasHotStartup_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMGasHotStartup.CellEndEdit
        If IsNumeric(dgv_SMGasHotStartup(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMGasHotStartup(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    Private Sub dgv_SMGasHotStartup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMGasHotStartup.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMGasHotStartup)
    End Sub
    Private Sub dgv_SMGasColdStartup_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMGasColdStartup.CellEndEdit
        If IsNumeric(dgv_SMGasColdStartup(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMGasColdStartup(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    Private Sub dgv_SMGasColdStartup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMGasColdStartup.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMGasColdStartup)
    End Sub
    ''' <summary>
    ''' Same check for gas shutdown cells.
    ''' </summary>
    Private Sub dgv_SMGasShutdown_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMGasShutdown.CellEndEdit
        If IsNumeric(dgv_SMGasShutdown(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMGasShutdown(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    Private Sub dgv_SMGasShutdown_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMGasShutdown.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMGasShutdown)
    End Sub
#End Region

#Region "4.5"
    ''' <summary>
    ''' The inflow grid follows the same edit and paste pattern.
    ''' </summary>
    Private Sub dgv_SMInflows_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMInflows.CellEndEdit
        If IsNumeric(dgv_SMInflows(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMInflows(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    Private Sub dgv_SMInflows_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMInflows.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMInflows)
    End Sub
#End Region

#Region "4.6"
    ''' <summary>
    ''' The wind availability cells only need to pass IsNumeric. No range is enforced here.
    ''' </summary>
    Private Sub dgv_SMWindAvailability_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMWindAvailability.CellEndEdit
        If IsNumeric(dgv_SMWindAvailability(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMWindAvailability(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    Private Sub dgv_SMWindAvailability_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMWindAvailability.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMWindAvailability)
    End Sub
    ''' <summary>
    ''' Hydro availability uses the same IsNumeric-only check, with no bounds.
    ''' </summary>
    Private Sub dgv_SMHydroAvailability_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMHydroAvailability.CellEndEdit
        If IsNumeric(dgv_SMHydroAvailability(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMHydroAvailability(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    Private Sub dgv_SMHydroAvailability_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMHydroAvailability.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMHydroAvailability)
    End Sub
#End Region

#Region "4.7"
    ''' <summary>
    ''' Demand cells get the same numeric check and paste handling as the other grids.
    ''' </summary>
    Private Sub dgv_SMDemand_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMDemand.CellEndEdit
        If IsNumeric(dgv_SMDemand(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMDemand(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    Private Sub dgv_SMDemand_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMDemand.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMDemand)
    End Sub
#End Region

#Region "4.8"
    ''' <summary>
    ''' dgv_SMSRP follows the same edit and paste pair as the grids above.
    ''' </summary>
    Private Sub dgv_SMSRP_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMSRP.CellEndEdit
        If IsNumeric(dgv_SMSRP(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub Else dgv_SMSRP(e.ColumnIndex, e.RowIndex).Value = ""
    End Sub
    Private Sub dgv_SMSRP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMSRP.KeyDown
        If e.Control = True And e.KeyCode = Keys.V Then CopyPaste.pastefromclipboardtodatagridview(dgv_SMSRP)
    End Sub
#End Region
#End Region

#Region "5"
    ''' <summary>
    ''' Writes the gas capacity grid to its own file first, then rebuilds and writes the combined
    ''' thermal capacity table from both grids.
    ''' </summary>
    Private Sub btn_SaveGasCapacity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SaveGasCapacity.Click
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_GasUnitsCapacity.inc", ".", " ", dgv_SMGasUnitsCapacity)

        ' Clearing first keeps the rebuild from piling up rows. Without it, saving twice with 3
        ' coal and 2 gas rows would leave 10 rows instead of 5.
        dgv_SMAllThermalUnitsCapacity.Rows.Clear()
        ' Coal rows go in first, and only cells 0 and 1 of each row are copied, so any further
        ' columns are dropped. A grid with RowCount 0 adds nothing.
        For index As Integer = 0 To dgv_SMCoalUnitsCapacity.RowCount - 1
            dgv_SMAllThermalUnitsCapacity.Rows.Add(dgv_SMCoalUnitsCapacity.Rows(index).Cells(0).Value, dgv_SMCoalUnitsCapacity.Rows(index).Cells(1).Value)
        Next
        ' Gas rows are appended after the coal rows. With 3 coal and 2 gas rows, combined rows 0–2
        ' come from coal and rows 3–4 from gas.
        For index As Integer = 0 To dgv_SMGasUnitsCapacity.RowCount - 1
            dgv_SMAllThermalUnitsCapacity.Rows.Add(dgv_SMGasUnitsCapacity.Rows(index).Cells(0).Value, dgv_SMGasUnitsCapacity.Rows(index).Cells(1).Value)
        Next
        ' The combined table is built from the grids' current contents, so coal edits that were
        ' never saved still reach SM_ThermalUnitsCapacity.inc when gas is saved.
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_ThermalUnitsCapacity.inc", ".", " ", dgv_SMAllThermalUnitsCapacity)
    End Sub
    Private Sub btn_ClearCoalCapacity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_ClearCoalCapacity.Click
        ' Only the coal capacity grid is cleared here. The combined thermal table is left as
        ' it is until btn_SaveCoalCapacity or btn_SaveGasCapacity rebuilds it.
        DatagridviewClear.Datagridview_ColumnClear(dgv_SMCoalUnitsCapacity)
    End Sub
    ''' <summary>
    ''' Runs the same steps as the gas save, in the same order. The two handlers must stay
    ''' identical, or the combined file will depend on which button was pressed.
    ''' </summary>
    Private Sub btn_SaveCoalCapacity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SaveCoalCapacity.Click
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_CoalUnitsCapacity.inc", ".", " ", dgv_SMCoalUnitsCapacity)

        ' Cleared for the same reason as in the gas save, so repeated saves do not duplicate rows.
        dgv_SMAllThermalUnitsCapacity.Rows.Clear()
        For index As Integer = 0 To dgv_SMCoalUnitsCapacity.RowCount - 1
            dgv_SMAllThermalUnitsCapacity.Rows.Add(dgv_SMCoalUnitsCapacity.Rows(index).Cells(0).Value, dgv_SMCoalUnitsCapacity.Rows(index).Cells(1).Value)
        Next
        For index As Integer = 0 To dgv_SMGasUnitsCapacity.RowCount - 1
            dgv_SMAllThermalUnitsCapacity.Rows.Add(dgv_SMGasUnitsCapacity.Rows(index).Cells(0).Value, dgv_SMGasUnitsCapacity.Rows(index).Cells(1).Value)
        Next
        ' Coal first, then gas, the same as the gas save handler, so row order in the combined
        ' file never depends on the button used.
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_ThermalUnitsCapacity.inc", ".", " ", dgv_SMAllThermalUnitsCapacity)
    End Sub
    ''' <summary>
    ''' Clears the gas grid through DatagridviewClear.Datagridview_ColumnClear. The combined grid
    ''' keeps its rows until the next capacity save.
    ''' </summary>
    Private Sub btn_ClearGasCapacity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_ClearGasCapacity.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_SMGasUnitsCapacity)
    End Sub
    ''' <summary>
    ''' The minimum capacity saves work as the maximum ones: each writes its own grid, then
    ''' rebuilds dgv_SMThermalUnitsMinCapacity from both grids, coal first, and writes it.
    ''' </summary>
    Private Sub btn_SaveCoalMinCapacity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SaveCoalMinCapacity.Click
        ' The coal minimum grid is written before the combined minimum table is touched, so its
        ' file is updated even if the rebuild below fails.
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_CoalUnitsMinCapacity.inc", ".", " ", dgv_SMCoalUnitsMinCapacity)

        ' Cleared for the same reason as the maximum capacity rebuild: without it, rows would
        ' build up with each save.
        dgv_SMThermalUnitsMinCapacity.Rows.Clear()
        For index As Integer = 0 To dgv_SMCoalUnitsMinCapacity.RowCount - 1
            dgv_SMThermalUnitsMinCapacity.Rows.Add(dgv_SMCoalUnitsMinCapacity.Rows(index).Cells(0).Value, dgv_SMCoalUnitsMinCapacity.Rows(index).Cells(1).Value)
        Next
        For index As Integer = 0 To dgv_SMGasUnitsMinCapacity.RowCount - 1
            ' Gas minimum rows follow the coal minimum rows and copy only the first two cells, as
            ' in the maximum capacity rebuild.
            dgv_SMThermalUnitsMinCapacity.Rows.Add(dgv_SMGasUnitsMinCapacity.Rows(index).Cells(0).Value, dgv_SMGasUnitsMinCapacity.Rows(index).Cells(1).Value)
        Next
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_ThermalUnitsMinCapacity.inc", ".", " ", dgv_SMThermalUnitsMinCapacity)
    End Sub
    ''' <summary>
    ''' The gas minimum save repeats the coal minimum steps exactly. Both write the same combined
    ''' minimum file.
    ''' </summary>
    Private Sub btn_SaveGasMinCapacity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SaveGasMinCapacity.Click
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_GasUnitsMinCapacity.inc", ".", " ", dgv_SMGasUnitsMinCapacity)

        ' The rebuild reads both minimum grids as they stand now, so the coal minimum values are
        ' refreshed even when only gas was edited.
        dgv_SMThermalUnitsMinCapacity.Rows.Clear()
        For index As Integer = 0 To dgv_SMCoalUnitsMinCapacity.RowCount - 1
            dgv_SMThermalUnitsMinCapacity.Rows.Add(dgv_SMCoalUnitsMinCapacity.Rows(index).Cells(0).Value, dgv_SMCoalUnitsMinCapacity.Rows(index).Cells(1).Value)
        Next
        For index As Integer = 0 To dgv_SMGasUnitsMinCapacity.RowCount - 1
            dgv_SMThermalUnitsMinCapacity.Rows.Add(dgv_SMGasUnitsMinCapacity.Rows(index).Cells(0).Value, dgv_SMGasUnitsMinCapacity.Rows(index).Cells(1).Value)
        Next
        ' This write uses the _sem_aviso helper variant, the same as the combined maximum capacity
        ' file.
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_ThermalUnitsMinCapacity.inc", ".", " ", dgv_SMThermalUnitsMinCapacity)
    End Sub
    ''' <summary>
    ''' Clears only the coal minimum grid. The combined minimum grid and its file stay as they are
    ''' until the next minimum save.
    ''' </summary>
    Private Sub btn_ClearCoalMinCapacity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_ClearCoalMinCapacity.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_SMCoalUnitsMinCapacity)
    End Sub
    ''' <summary>
    ''' Same for the gas minimum grid, through the same DatagridviewClear helper.
    ''' </summary>
    Private Sub btn_ClearGasMinCapacity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_ClearGasMinCapacity.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_SMGasUnitsMinCapacity)
    End Sub
#End Region

End Class
