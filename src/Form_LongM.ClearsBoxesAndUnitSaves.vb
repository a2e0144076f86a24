' Event handlers for the Form_LongM form that edit its grids and text boxes, check what is typed,
' and write the entered data to .inc files. Row-removal buttons drop ticked rows, and clear
' buttons empty the demand grids or hand other grids to DatagridviewClear. Key-press handlers let
' only digits, backspace and, in most boxes, a dot reach the boxes. Save buttons send each grid or
' text box to a DgvtoTxt method with a fixed file name in a gamsdir\projdir folder under the
' user's Documents folder. Each save click rewrites its own group of files, whatever state the
' other tabs are in.
Option Explicit On
Imports System.Math

Partial Public Class Form_LongM
    Inherits System.Windows.Forms.Form

    'Remove rows from existing units datagridview
    Private Sub btn_LMExistentunitsRemoveRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMExistentunitsRemoveRow.Click
        ' Walks the rows from the last index down to 0 so that removing a row never shifts a row
        ' still to be visited. With 5 rows where rows 1 and 3 are ticked, row 3 goes first and row
        ' 1 keeps its index, so both are removed.
        For i As Integer = dgv_LMExistentThermalUnits.Rows.Count - 1 To 0 Step -1
            Dim row As DataGridViewRow = dgv_LMExistentThermalUnits.Rows(i)
            ' Column 0 holds the selection flag, and a row is removed only when that value passes
            ' this test and the nested test that it equals True. Unticked rows stay in place.
            If row.Cells(0).Value <> vbNull Then
                If row.Cells(0).Value = True Then
                    dgv_LMExistentThermalUnits.Rows.Remove(row)
                End If
            End If
        Next

    End Sub
    'Clear demand monthly datagridviwes values
    Private Sub btn_LMMonthlyDemandClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMMonthlyDemandClear.Click
        Dim i As Integer
        Dim rowsNumber As Integer
        Dim columnsNumber As Integer
        Dim j As Integer
        Dim msg1 As MsgBoxResult
        ' The user must confirm before anything is erased. Answering No reaches the empty Else
        ' branch, so both demand grids keep their values.
        msg1 = MsgBox("All entry data will be removed. Do you wish to continue?", vbYesNo)
        If msg1 = vbYes Then
            ' The upper bound is Rows.Count - 1 and the loop includes it, so every row is visited,
            ' including the grid's new-entry row if it shows one.
            rowsNumber = dgv_LMDemand.Rows.Count - 1
            For i = 0 To rowsNumber
                columnsNumber = dgv_LMDemand.Columns.Count - 1
                ' Column indices start at 1, so column 0 is kept in every row and only the data
                ' cells are set to Nothing. In a grid of 12 rows and 5 columns, columns 1 to 4 of
                ' all 12 rows are emptied and column 0 is left as it was.
                For j = 1 To columnsNumber
                    dgv_LMDemand.Rows(i).Cells(j).Value = Nothing
                Next
            Next
            ' The annual grid is emptied the same way, again keeping its column 0, so it does not
            ' go on showing totals of monthly values that were just erased.
            rowsNumber = dgv_LMAnnualDemand.Rows.Count - 1
            For i = 0 To rowsNumber
                columnsNumber = dgv_LMAnnualDemand.Columns.Count - 1
                For j = 1 To columnsNumber
                    dgv_LMAnnualDemand.Rows(i).Cells(j).Value = Nothing
                Next
            Next
        Else

        End If
    End Sub
    'Validations monthly demand datagridview(only number criteria)
    Private Sub dgv_LMDemand_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMDemand.CellEndEdit
        ' After each cell edit, any value that IsNumeric rejects is replaced by an empty string,
        ' so text such as "abc" never stays in the grid. Accepted values keep the form the user
        ' typed.
        If Not IsNumeric(dgv_LMDemand.Item(e.ColumnIndex, e.RowIndex).Value) Then
            dgv_LMDemand.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub
    Private Sub dgv_LMDemand_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgv_LMDemand.KeyPress
    End Sub
    'After validation, an automatic sum is done in the Annual demand Datagridview
    Private Sub dgv_LMDemand_RowValidated(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMDemand.RowValidated
    End Sub
    ''' <summary>
    ''' Validated is raised once, when focus leaves the whole grid and validation passes, not after
    ''' each cell. The annual grid is therefore brought up to date through Sum.RowsSum only at that
    ''' point, from the monthly grid that is passed first.
    ''' </summary>
    Private Sub dgv_LMDemand_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_LMDemand.Validated
        Sum.RowsSum(dgv_LMDemand, dgv_LMAnnualDemand)
    End Sub
    'Remove rows from new units datagridview
    Private Sub btn_LMNewunitsRemoveRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMNewunitsRemoveRow.Click
        ' Same backward removal as for the existing units grid: only rows whose column 0 passes
        ' both checks and is True are removed, and walking backwards keeps the indices still to be
        ' visited valid.
        For i As Integer = dgv_LMNewThermalUnits.Rows.Count - 1 To 0 Step -1
            Dim row As DataGridViewRow = dgv_LMNewThermalUnits.Rows(i)
            If row.Cells(0).Value <> vbNull Then
                If row.Cells(0).Value = True Then
                    dgv_LMNewThermalUnits.Rows.Remove(row)
                End If
            End If
        Next
    End Sub
    'Validation radiobuttons Emissions
    Private Sub rdb_LMEmissionsVariations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_LMEmissionsVariations.Click
        ' The handler acts only when the click leaves this radio button checked, and it then asks
        ' the user to confirm before the emissions value box is opened for input.
        If rdb_LMEmissionsVariations.Checked = True Then
            Dim msg As MsgBoxResult
            msg = MsgBox("This action will allow you to obtain the minimum cost for the selected emissions amount entered. Do you wish to proceed?", vbOKCancel)
            Select Case msg
                ' On OK the cancel option is unchecked by hand and the emissions value box is
                ' enabled, so a value can be typed and later saved by the general save button.
                Case vbOK
                    rdb_LMEmissionsVCancel.Checked = False
                    txt_LMEmissionsChoice.Enabled = True
                Case vbCancel
                    ' On Cancel the choice is undone: this button is unchecked, the cancel option
                    ' is checked and the value box is disabled again. Any text already in the box
                    ' is left as it is.
                    rdb_LMEmissionsVariations.Checked = False
                    rdb_LMEmissionsVCancel.Checked = True
                    txt_LMEmissionsChoice.Enabled = False
                    rdb_LMEmissionsVariations.Checked = False
            End Select
        End If
    End Sub
    Private Sub rdb_LMEmissionsVCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_LMEmissionsVCancel.Click
        ' Choosing the cancel option empties and disables the emissions value box and unchecks the
        ' variations button. A later general save then writes the box in its emptied state.
        txt_LMEmissionsChoice.Clear()
        txt_LMEmissionsChoice.Enabled = False
        rdb_LMEmissionsVariations.Checked = False
    End Sub


    '------------------------------------------------------------------------------Clear datagridviews (Not in core objf)-------------------------------------------------------------------------------
    Private Sub btn_LMPeackLoadMHoursClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMPeackLoadMHoursClear.Click
        ' Clearing is delegated to DatagridviewClear.Datagridview_ColumnClear with this button's
        ' grid. Unlike the monthly demand clear, no confirmation is asked. The same single call
        ' pattern holds for every clear button down to the SRP grid.
        DatagridviewClear.Datagridview_ColumnClear(dgv_LMPeakLoad)
    End Sub

    Private Sub btn_LMMonthAvailabilityClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMMonthAvailabilityClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_LMMonthAvailability)
    End Sub

    Private Sub btn_LMlifetimeYearsClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMlifetimeYearsClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_LMlifetimeYears)
    End Sub

    Private Sub btn_LMSRPInstalledPowerClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMSRPInstalledPowerClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_LMSRPInstalledPower)
    End Sub

    Private Sub btn_LMModularCapacityClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMModularCapacityClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_LMModularCapacity)
    End Sub

    Private Sub btn_LMInflowsClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMInflowsClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_LMInflows)
    End Sub

    '------------------------------------------------------------------------------Clear datagridviews (In core objf)-------------------------------------------------------------------------------------
    Private Sub btn_LMNewUnitsFixedCostsClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMNewUnitsFixedCostsClear.Click
        ' Same delegation as above for the grids under this section heading. Each button passes
        ' only its own grid, so clearing one table leaves the others untouched.
        DatagridviewClear.Datagridview_ColumnClear(dgv_LMFOeMCosts)
    End Sub

    Private Sub btn_LMNewUnitsInvestmentCostsClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMNewUnitsInvestmentCostsClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_LMInvestmentCosts)
    End Sub

    Private Sub btn_LMAllInstalledCapacityClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMAllInstalledCapacityClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_LMAllInstalledCapacity)
    End Sub

    Private Sub btn_LMAllUnitsFuelCostsClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMAllUnitsFuelCostsClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_LMFuelCosts)
    End Sub

    Private Sub btn_LMAllUnitsCo2CostsClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMAllUnitsCo2CostsClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_LMCO2Costs)
    End Sub

    Private Sub btn_LMAllUnitsVariableCostsClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMAllUnitsVariableCostsClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_LMVOeMCosts)
    End Sub

    Private Sub btn_LMMonthlySRPClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMMonthlySRPClear.Click
        DatagridviewClear.Datagridview_ColumnClear(dgv_LMSRP)
    End Sub

    '-----------------------------------------------------SAVE-------------------------------------------------------


    Private Sub btn_LMAllUnitsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMAllUnitsSave.Click
        ' Writes eight single-column unit lists, each grid to its own .inc file. Only this first
        ' call uses the method without the _sem_aviso suffix, and the seven after it use the
        ' _sem_aviso variant. Any existing files are written again with the same names on each
        ' click.
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_AllUnits.inc", dgv_LMAllUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_AllUnitsExPumping.inc", dgv_LMExpumpingUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_AllPumpingUnits.inc", dgv_LMPumpUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_AllHydroUnitsReservoir.inc", dgv_LMAllHydroUnitsReservoir)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_AllNewHydroUnits.inc", dgv_LMAllNewHydroUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_NewUnits.inc", dgv_LMNewUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_AllExistentHydroUnits.inc", dgv_LMAllExistentHydroUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_ExistentUnits.inc", dgv_LMExistentUnits)
    End Sub

    Private Sub btn_LMModularCapacitySave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMModularCapacitySave.Click
        ' This grid is written as several columns through the _virgula_por_ponto variant. It
        ' passes the strings "." and " " in the same places as the pumping costs and correction
        ' years saves further down.
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_ModularCapacity.inc", ".", " ", dgv_LMModularCapacity)
    End Sub

    Private Sub btn_LMRenewablePotentialSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMRenewablePotentialSave.Click
        ' Each of the three potential text boxes goes to its own file. As in the other save
        ' handlers, only the first call uses the variant without _sem_aviso.
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(TextBox20, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_HydroPotential.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(TextBox21, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_OnshorePotential.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(TextBox22, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_OffshorePotential.inc")
    End Sub

    Private Sub TextBox20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox20.KeyPress
        ' Key codes 48 to 57 are the digits 0 to 9, 46 is the dot and 8 is backspace, so the box
        ' accepts only these. Any other key is marked handled, which keeps it out of the box, and
        ' a message is shown. Pasted text does not go through this check.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub TextBox21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox21.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub TextBox22_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox22.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btn_LMOtherConsiderationsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMOtherConsiderationsSave.Click
        ' The two minimum-share boxes are saved through the _percentagem variants. Their key
        ' filters accept whole digits only, without a dot.
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_percentagem(TextBox12, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_MinRunofRiverInstalledPower.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso_percentagem(TextBox13, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_MinRenewableProduction.inc")
        Dim i As Integer
        ' When TextBox2 holds text, that text is copied into column 1 of every pumping-cost row.
        ' An empty box leaves the cells as they were, so values typed straight into the grid are
        ' kept.
        If TextBox2.Text <> Nothing Then
            For i = 0 To dgv_LMPumpingCosts.RowCount - 1
                dgv_LMPumpingCosts.Rows(i).Cells(1).Value = TextBox2.Text
            Next

        End If

        ' The save runs after the copy loop, so the file holds the value just filled in. Changing
        ' the order would write the grid's previous contents.
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_PumpingCosts.inc", ".", " ", dgv_LMPumpingCosts)
    End Sub
    Private Sub TextBox12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress
        ' This filter has no dot, so only digits 0 to 9 and backspace (8) are accepted. A value
        ' such as 12.5 cannot be typed, only 12 or 13.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub TextBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        ' Same digits-only filter as TextBox12, matching the other box that is saved through a
        ' _percentagem variant.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        ' TextBox2 accepts a dot, so decimal pumping costs such as 3.75 can be typed before they
        ' are copied into the grid.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btn_LMReservoirLevelSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMReservoirLevelSave.Click
        ' The six reservoir boxes, maximum, minimum and initial for both hydro and pumping, each
        ' write one file. All six boxes use the digits-and-dot key filter below.
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(TextBox16, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_MaxHydroReservoir.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(TextBox17, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_MinHydroReservoir.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(TextBox3, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_InitialReserveHydro.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(TextBox18, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_MaxPumpingReservoir.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(TextBox19, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_MinPumpingReservoir.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(TextBox4, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_InitialReservePumping.inc")
    End Sub

    Private Sub TextBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox16.KeyPress
        ' Same filter as the potential boxes: digits 48 to 57, dot 46 and backspace 8 are
        ' accepted, and anything else is blocked with a message.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub TextBox17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox17.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub TextBox18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox18.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub TextBox19_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox19.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btn_LMGeneralSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMGeneralSave.Click
        ' The discount rate goes through the _percentagem variant, and its key filter allows no
        ' dot. The emissions value box is saved whether or not it is currently enabled.
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_percentagem(txt_LMDiscountRate, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_DiscountRate.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_LMEmissionsCost, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_EmissionsAllowanceCosts.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_LMEmissionsChoice, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_EmissionsValue.inc")
    End Sub

    Private Sub txt_LMDiscountRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LMDiscountRate.KeyPress
        ' Whole digits only for the discount rate, so 7 can be typed but 7.5 cannot.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub txt_LMEmissionsCost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LMEmissionsCost.KeyPress
        ' The emissions cost accepts a dot as well as digits, so values with decimals can be
        ' entered.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub txt_LMEmissionsChoice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LMEmissionsChoice.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btn_LMHorizontimeSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMHorizontimeSave.Click
        ' The start and end NumericUpDown controls are passed together to a single call, so both
        ' horizon bounds land in one file. The text box and the correction-years grid that follow
        ' each write their own files.
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_numericupdown(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_HorizonTime.inc", NumericLMHorizonStart, NumericLMHorizonEnd)
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_LMSubt, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_SubiT.inc")
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_CorrectionYears.inc", ".", " ", dgv_LMCorrYears)
    End Sub

    Private Sub btn_LMNewUnitsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMNewUnitsSave.Click
        ' The thermal grid uses the _thermal variant, and the hydro, pump, wind and reservoir
        ' grids use _sem_aviso. Rows removed earlier with the remove-row button are no longer in
        ' the grid when it is saved.
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_thermal(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_NewThermalUnits.inc", dgv_LMNewThermalUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_NewHydroUnits.inc", dgv_LMNewHydroUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_NewPumpUnits.inc", dgv_LMNewPumpUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_NewWindUnits.inc", dgv_LMNewWindUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_NewHydroUnitsReservoir.inc", dgv_LMNewHydroUnitsReservoir)
    End Sub

    Private Sub btn_LMExistentUnitsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMExistentUnitsSave.Click
        ' Mirrors the new-units save for the existing-units grids, with thermal first through the
        ' _thermal variant. Rows removed with the existing-units remove button are left out of the
        ' saved file.
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_thermal(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_ExistentThermalUnits.inc", dgv_LMExistentThermalUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_ExistentHydroUnits.inc", dgv_LMExistentHydroUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_ExistentPumpUnits.inc", dgv_LMExistentPumpUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_ExistentWindUnits.inc", dgv_LMExistentWindUnits)
        DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LM_ExistentHydroUnitsReservoir.inc", dgv_LMExistentHydroUnitsReservoir)
    End Sub

End Class
