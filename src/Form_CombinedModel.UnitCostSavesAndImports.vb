' Keeps the combined-model form's unit lists, per-unit cost grids and model settings in step, and
' writes them to .inc files under the user's Documents\gamsdir\projdir folder. Leaving a cell in
' the new gas units grid rebuilds the six new-gas cost grids so they hold one row per listed unit
' and keep values already typed. A radio button switches the coal and gas coefficients between a
' fixed read-only set and user entry, and opens or locks the gas fuel cost grids to match. Other
' handlers clear grids, import demand and SRP tables from a workbook, or pass a control and a
' fixed path to the DgvtoTxt writers. Units should therefore be listed before their costs are
' typed and saved, because the cost grids follow the unit list.
Partial Public Class Form_CombinedModel
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs whenever focus leaves any cell of dgv_CMNGas, even if nothing was edited, so the
    ''' rebuild below happens often and the row order of all six grids always follows the order of
    ''' units in dgv_CMNGas.
    ''' </summary>
    Private Sub dgv_CMNGas_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_CMNGas.CellLeave

        ' Clearing first keeps exactly one row per unit. Without it, every cell leave would append
        ' another full copy of the unit list. The costs, capacities, lifetimes and fuel costs already
        ' typed into these grids are read first, and each unit that stays gets its own back.
        Dim investimento = Datagridview_ValuesByName(Me.dgv_CMNGasInvestmentcosts), vom = Datagridview_ValuesByName(Me.dgv_CMNGasVOMcosts), fom = Datagridview_ValuesByName(Me.dgv_CMNGasFOMcosts)
        ' All six lookups must finish before the first Rows.Clear below runs, because a cleared
        ' grid has nothing left to read and every unit would come back with an empty value.
        Dim modular = Datagridview_ValuesByName(Me.dgv_CMGasModularCapacity), vida = Datagridview_ValuesByName(Me.dgv_CMNGasLifetime), combustivel = Datagridview_ValuesByName(Me.dgv_CMNGasFuelCost)
        Me.dgv_CMNGasInvestmentcosts.Rows.Clear()
        Me.dgv_CMNGasVOMcosts.Rows.Clear()
        Me.dgv_CMNGasFOMcosts.Rows.Clear()
        Me.dgv_CMGasModularCapacity.Rows.Clear()
        Me.dgv_CMNGasLifetime.Rows.Clear()
        Me.dgv_CMNGasFuelCost.Rows.Clear()

        ' Rows.Count counts the grid's new-row placeholder when adding rows is allowed. That row
        ' is skipped, so with 3 named units each of the six grids gets 3 rows.
        For i As Integer = 0 To dgv_CMNGas.Rows.Count - 1
            ' The placeholder row has no committed unit name, so adding it would give each of the
            ' six grids a row with an empty name.
            If dgv_CMNGas.Rows(i).IsNewRow Then Continue For

            ' The unit name goes in the first cell of each new row, with the value typed for that
            ' unit before; a new unit's value cell starts empty until the user fills it in.
            Me.dgv_CMNGasInvestmentcosts.Rows.Add(Me.dgv_CMNGas.Rows(i).Cells(0).Value, investimento(Me.dgv_CMNGas.Rows(i).Cells(0).Value))
            Me.dgv_CMNGasVOMcosts.Rows.Add(Me.dgv_CMNGas.Rows(i).Cells(0).Value, vom(Me.dgv_CMNGas.Rows(i).Cells(0).Value))
            Me.dgv_CMNGasFOMcosts.Rows.Add(Me.dgv_CMNGas.Rows(i).Cells(0).Value, fom(Me.dgv_CMNGas.Rows(i).Cells(0).Value))
            Me.dgv_CMGasModularCapacity.Rows.Add(Me.dgv_CMNGas.Rows(i).Cells(0).Value, modular(Me.dgv_CMNGas.Rows(i).Cells(0).Value))
            Me.dgv_CMNGasLifetime.Rows.Add(Me.dgv_CMNGas.Rows(i).Cells(0).Value, vida(Me.dgv_CMNGas.Rows(i).Cells(0).Value))
            ' The fuel cost grid is rebuilt here even while the coefficient radio button has
            ' disabled it, because Enabled blocks only user input, so its rows already match the
            ' unit list when it is enabled again.
            Me.dgv_CMNGasFuelCost.Rows.Add(Me.dgv_CMNGas.Rows(i).Cells(0).Value, combustivel(Me.dgv_CMNGas.Rows(i).Cells(0).Value))

        Next

    End Sub

    ''' <summary>
    ''' Each Clear handler passes one grid to the shared DatagridviewClear helper and writes no
    ''' file; the matching Save handler further down writes this grid to
    ''' CM_ExistentRunofriverVOMCosts.inc.
    ''' </summary>
    Private Sub btn_CMERunofriverVOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMERunofriverVOMCostsClear.Click

        Call DatagridviewClear.Datagridview_ColumnClear(Me.dgv_CMERunofriverVOMCosts)

    End Sub

    ''' <summary>
    ''' Pairs with btn_CMEHydroVOMCostsSave_Click, which writes the same dgv_CMELargeHydroVOMCosts
    ''' grid to CM_ExistentHydroVOMCosts.inc.
    ''' </summary>
    Private Sub btn_CMEHydroVOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMEHydroVOMCostsClear.Click

        Call DatagridviewClear.Datagridview_ColumnClear(Me.dgv_CMELargeHydroVOMCosts)

    End Sub

    ''' <summary>
    ''' Pairs with btn_CMEPumpingVOMCostsSave_Click, which writes this grid to
    ''' CM_ExistentPumpingVOMCosts.inc.
    ''' </summary>
    Private Sub btn_CMEPumpingVOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMEPumpingVOMCostsClear.Click

        Call DatagridviewClear.Datagridview_ColumnClear(Me.dgv_CMEPumpingVOMCosts)

    End Sub

    ''' <summary>
    ''' Pairs with btn_CMEWindVOMCostsSave_Click, which writes this grid to
    ''' CM_ExistentWindVOMCosts.inc.
    ''' </summary>
    Private Sub btn_CMEWindVOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMEWindVOMCostsClear.Click

        Call DatagridviewClear.Datagridview_ColumnClear(Me.dgv_CMEWindVOMCosts)

    End Sub


    ''' <summary>
    ''' CheckedChanged fires both when this button becomes checked and when another choice in its
    ''' group unchecks it, so both branches set the same controls and each state fully overrides the
    ''' other: checked shows fixed read-only coefficients and opens the gas fuel cost grids,
    ''' unchecked blanks the coefficients for typing and locks those grids.
    ''' </summary>
    Private Sub rbtn_CMOriginalConsiderations_CheckedChanged(sender As Object, e As EventArgs) Handles rbtn_CMOriginalConsiderations.CheckedChanged

        If rbtn_CMOriginalConsiderations.Checked = True Then

            ' These twelve strings use a dot as the decimal separator whatever the machine's
            ' regional settings are, so any code converting these text boxes to numbers must use
            ' that same convention.
            Me.txt_CMCoalFuelCoeficientA.Text = "0.10329"
            Me.txt_CMCoalFuelCoeficientB.Text = "-0.21190"
            Me.txt_CMCoalFuelCoeficientC.Text = "0.12299"

            Me.txt_CMGasFuelCoeficientA.Text = "411.17"
            Me.txt_CMGasFuelCoeficientB.Text = "-678.06"
            Me.txt_CMGasFuelCoeficientC.Text = "442.11"

            Me.txt_CMCoalEmissionsCoeficientA.Text = "1.8236"
            Me.txt_CMCoalEmissionsCoeficientB.Text = "-3.8525"
            Me.txt_CMCoalEmissionsCoeficientC.Text = "2.8936"

            Me.txt_CMGasEmissionsCoeficientA.Text = "0.8978"
            Me.txt_CMGasEmissionsCoeficientB.Text = "-1.4806"
            Me.txt_CMGasEmissionsCoeficientC.Text = "0.9654"

            ' ReadOnly stops the user from editing the fixed values while this option is chosen;
            ' code can still change the text, as the else branch does.
            Me.txt_CMCoalFuelCoeficientA.ReadOnly = True
            Me.txt_CMCoalFuelCoeficientB.ReadOnly = True
            Me.txt_CMCoalFuelCoeficientC.ReadOnly = True

            Me.txt_CMGasFuelCoeficientA.ReadOnly = True
            Me.txt_CMGasFuelCoeficientB.ReadOnly = True
            Me.txt_CMGasFuelCoeficientC.ReadOnly = True

            Me.txt_CMCoalEmissionsCoeficientA.ReadOnly = True
            Me.txt_CMCoalEmissionsCoeficientB.ReadOnly = True
            Me.txt_CMCoalEmissionsCoeficientC.ReadOnly = True

            Me.txt_CMGasEmissionsCoeficientA.ReadOnly = True
            Me.txt_CMGasEmissionsCoeficientB.ReadOnly = True
            Me.txt_CMGasEmissionsCoeficientC.ReadOnly = True

            ' The coefficient Save button is off in this mode, so the fixed values shown here are
            ' not written through it.
            Me.btn_CMCoefficientsSave.Enabled = False
            Me.btn_CMCoefficientsSave.Enabled = False

            ' The existing and new gas fuel cost grids and their Clear and Save buttons are usable
            ' only in this mode; the else branch disables all six of them.
            Me.dgv_CMEGasFuelCost.Enabled = True
            Me.dgv_CMNGasFuelCost.Enabled = True
            Me.btn_CMEGasFuelCostsClear.Enabled = True
            Me.btn_CMEGasFuelCostsSave.Enabled = True
            Me.btn_CMNGasFuelCostsClear.Enabled = True
            Me.btn_CMNGasFuelCostsSave.Enabled = True

        Else

            ' Setting Text to Nothing leaves every box empty, so nothing typed earlier survives a
            ' switch of mode; checking the option again writes the fixed values back from the
            ' literals above.
            Me.txt_CMCoalFuelCoeficientA.Text = Nothing
            Me.txt_CMCoalFuelCoeficientB.Text = Nothing
            Me.txt_CMCoalFuelCoeficientC.Text = Nothing

            Me.txt_CMGasFuelCoeficientA.Text = Nothing
            Me.txt_CMGasFuelCoeficientB.Text = Nothing
            Me.txt_CMGasFuelCoeficientC.Text = Nothing

            Me.txt_CMCoalEmissionsCoeficientA.Text = Nothing
            Me.txt_CMCoalEmissionsCoeficientB.Text = Nothing
            Me.txt_CMCoalEmissionsCoeficientC.Text = Nothing

            Me.txt_CMGasEmissionsCoeficientA.Text = Nothing
            Me.txt_CMGasEmissionsCoeficientB.Text = Nothing
            Me.txt_CMGasEmissionsCoeficientC.Text = Nothing

            ' Unlocking all twelve boxes lets the user type their own coefficients once the fixed
            ' set is deselected.
            Me.txt_CMCoalFuelCoeficientA.ReadOnly = False
            Me.txt_CMCoalFuelCoeficientB.ReadOnly = False
            Me.txt_CMCoalFuelCoeficientC.ReadOnly = False

            Me.txt_CMGasFuelCoeficientA.ReadOnly = False
            Me.txt_CMGasFuelCoeficientB.ReadOnly = False
            Me.txt_CMGasFuelCoeficientC.ReadOnly = False

            Me.txt_CMCoalEmissionsCoeficientA.ReadOnly = False
            Me.txt_CMCoalEmissionsCoeficientB.ReadOnly = False
            Me.txt_CMCoalEmissionsCoeficientC.ReadOnly = False

            Me.txt_CMGasEmissionsCoeficientA.ReadOnly = False
            Me.txt_CMGasEmissionsCoeficientB.ReadOnly = False
            Me.txt_CMGasEmissionsCoeficientC.ReadOnly = False

            ' Only in this branch can the coefficients be saved, so anything written through
            ' btn_CMCoefficientsSave comes from user-typed values.
            Me.btn_CMCoefficientsSave.Enabled = True


            ' Disabled grids keep their rows and values; they are only blocked from input, and the
            ' CellLeave handler above still rebuilds dgv_CMNGasFuelCost while it is disabled.
            Me.dgv_CMEGasFuelCost.Enabled = False
            Me.dgv_CMNGasFuelCost.Enabled = False
            Me.btn_CMEGasFuelCostsClear.Enabled = False
            Me.btn_CMEGasFuelCostsSave.Enabled = False
            Me.btn_CMNGasFuelCostsClear.Enabled = False
            Me.btn_CMNGasFuelCostsSave.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Pairs with btn_CMEGasFuelCostsSave, which this form enables and disables together with this
    ''' button and the grid.
    ''' </summary>
    Private Sub btn_CMEGasFuelCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMEGasFuelCostsClear.Click

        Call DatagridviewClear.Datagridview_ColumnClear(Me.dgv_CMEGasFuelCost)

    End Sub


    ''' <summary>
    ''' Acts on the same grid that dgv_CMNGas_CellLeave rebuilds; the next rebuild brings back
    ''' whatever values remain in it after clearing.
    ''' </summary>
    Private Sub btn_CMNGasFuelCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNGasFuelCostsClear.Click

        Call DatagridviewClear.Datagridview_ColumnClear(Me.dgv_CMNGasFuelCost)

    End Sub

    ''' <summary>
    ''' Clears the new coal lifetime grid through the shared helper; no file is written here.
    ''' </summary>
    Private Sub btn_CMNCoalLifetimeClear_Click(sender As Object, e As EventArgs) Handles btn_CMNCoalLifetimeClear.Click

        Call DatagridviewClear.Datagridview_ColumnClear(Me.dgv_CMNCoalLifetime)

    End Sub

    ''' <summary>
    ''' The new gas lifetime grid is also rebuilt by dgv_CMNGas_CellLeave, so its unit names come
    ''' back from dgv_CMNGas on the next cell leave.
    ''' </summary>
    Private Sub btn_CMNGasLifetimeClear_Click(sender As Object, e As EventArgs) Handles btn_CMNGasLifetimeClear.Click

        Call DatagridviewClear.Datagridview_ColumnClear(Me.dgv_CMNGasLifetime)

    End Sub


    Private Sub btn_CMReferenceMarginCalculation_Click(sender As Object, e As EventArgs) Handles btn_CMReferenceMarginCalculation.Click

        ' MsgBox is modal, so the reference margin form opens only after the user closes the
        ' notice; Show is modeless and uses the Visual Basic default form instance, so both forms
        ' stay usable and repeat clicks reuse that instance while it is open.
        MsgBox("For the Reference Margin calculation, data for a reference year must be used", MsgBoxStyle.Information, "Info.")

        Form_ReferenceMarginCombinedModel.Show()

    End Sub

    Private Sub Combo_CMHorizonTime_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_CMHorizonTime.SelectedIndexChanged

        ' Run-of-river and wind availability use the helper that takes only the combo, while
        ' demand and SRP also get the horizon start and end numerics; this handler listens only to
        ' the combo, so changing those numerics alone does not reach the grids.
        Call HorizonTime.HorizonTime_change(dgv_CMRoRAvailability, Me.Combo_CMHorizonTime)
        Call HorizonTime.HorizonTime_change(dgv_CMWindAvailability, Me.Combo_CMHorizonTime)

        Call HorizonTime.HorizonTime3_change(dgv_CMDemand, Me.Combo_CMHorizonTime, Me.NumericCMHorizonStart, Me.NumericCMHorizonEnd)
        Call HorizonTime.HorizonTime3_change(dgv_CMSRP, Me.Combo_CMHorizonTime, Me.NumericCMHorizonStart, Me.NumericCMHorizonEnd)

    End Sub

    Private Sub btn_CombinedModelHorizonTime_Click(sender As Object, e As EventArgs) Handles btn_CombinedModelHorizonTime.Click

        ' Writes the four horizon settings to separate .inc files: start and end numerics, the
        ' selected combo item, the subset text and the correction years grid. GetFolderPath
        ' returns the Documents path without a trailing separator, which is why each suffix starts
        ' with a backslash.
        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_numericupdown(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                      "\gamsdir\projdir\CM_HorizonTime.inc", Me.NumericCMHorizonStart, Me.NumericCMHorizonEnd)
        Call DgvtoTxt.Guardar_combobox_TXT_sem_opendialog_sem_aviso(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                      "\gamsdir\projdir\CM_UCstep.inc", Me.Combo_CMHorizonTime)
        ' This writer takes the text box first and the path second, the reverse of the other calls
        ' in this handler.
        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(Me.txt_CMSubset, System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                      "\gamsdir\projdir\CM_SubSet(t).inc")
        ' Correction years use the multiple-column writer without the _virgula_por_ponto suffix,
        ' unlike the cost and capacity saves below, while still passing "." and " ".
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                      "\gamsdir\projdir\CM_CorrectionYears.inc", ".", " ", Me.dgv_CMCorrYears)


    End Sub

    Private Sub btn_CMExistentUnitsSave_Click(sender As Object, e As EventArgs) Handles btn_CMExistentUnitsSave.Click

        ' Each of the six existing-unit grids goes to its own file; the coal call is the only one
        ' here using the helper name without the _sem_aviso suffix, the other five use the
        ' suffixed one.
        Call DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                "\gamsdir\projdir\CM_ExistentCoalUnits.inc", Me.dgv_CMECoal)
        Call DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                "\gamsdir\projdir\CM_ExistentGasUnits.inc", Me.dgv_CMEGas)
        Call DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                "\gamsdir\projdir\CM_ExistentHydroUnits.inc", Me.dgv_CMEHydro)
        Call DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                "\gamsdir\projdir\CM_ExistentRunofriverUnits.inc", Me.dgv_CMERunofriver)
        Call DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                "\gamsdir\projdir\CM_ExistentPumpingUnits.inc", Me.dgv_CMEPumping)
        Call DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                "\gamsdir\projdir\CM_ExistentWindUnits.inc", Me.dgv_CMEWind)


    End Sub

    Private Sub btn_CMNewUnitsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNewUnitsSave.Click

        ' Same split as the existing units: coal uses the unsuffixed helper, the rest the
        ' _sem_aviso one. CM_NewGasUnits.inc holds the list that CellLeave copies into the gas
        ' cost grids, so the unit names in the gas cost files match it only if both are saved
        ' after the last edit.
        Call DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                "\gamsdir\projdir\CM_NewCoalUnits.inc", Me.dgv_CMNCoal)
        Call DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                "\gamsdir\projdir\CM_NewGasUnits.inc", Me.dgv_CMNGas)
        Call DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                "\gamsdir\projdir\CM_NewHydroUnits.inc", Me.dgv_CMNHydro)
        Call DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                "\gamsdir\projdir\CM_NewRunofriverUnits.inc", Me.dgv_CMNRunofriver)
        Call DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                "\gamsdir\projdir\CM_NewPumpingUnits.inc", Me.dgv_CMNPumping)
        Call DgvtoTxt.Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                "\gamsdir\projdir\CM_NewWindUnits.inc", Me.dgv_CMNWind)

    End Sub

    Private Sub btn_CMNCoalInvestmentCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNCoalInvestmentCostsSave.Click

        ' Every cost, capacity and lifetime save from here on calls the _virgula_por_ponto writer
        ' with "." and " " and one grid, differing only in the grid and the fixed file name under
        ' projdir.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                          "\gamsdir\projdir\CM_NewCoalInvestmentCosts.inc", ".", " ", Me.dgv_CMNCoalInvestmentcosts)


    End Sub

    Private Sub btn_CMNGasInvestmentCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNGasInvestmentCostsSave.Click


        ' dgv_CMNGasInvestmentcosts is rebuilt by dgv_CMNGas_CellLeave, so its rows hold the
        ' current gas units only if the unit list was edited before this save.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                          "\gamsdir\projdir\CM_NewGasInvestmentCosts.inc", ".", " ", Me.dgv_CMNGasInvestmentcosts)

    End Sub

    Private Sub btn_CMNCoalVOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNCoalVOMCostsSave.Click

        ' Writes the new coal variable O&M grid to CM_NewCoalVOMCosts.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                        "\gamsdir\projdir\CM_NewCoalVOMCosts.inc", ".", " ", Me.dgv_CMNCoalVOMcosts)


    End Sub

    Private Sub btn_CMNGasVOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNGasVOMCostsSave.Click


        ' Another grid rebuilt by dgv_CMNGas_CellLeave; save it after the unit list is final so
        ' its names match CM_NewGasUnits.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                          "\gamsdir\projdir\CM_NewGasVOMCosts.inc", ".", " ", Me.dgv_CMNGasVOMcosts)


    End Sub

    Private Sub btn_CMECoalVOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMECoalVOMCostsSave.Click


        ' Existing coal VOM costs go to their own Existent file, separate from the new coal file
        ' above.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                          "\gamsdir\projdir\CM_ExistentCoalVOMCosts.inc", ".", " ", Me.dgv_CMECoalVOMcosts)


    End Sub

    Private Sub btn_CMEGasVOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMEGasVOMCostsSave.Click

        ' Existing gas VOM costs are kept in a hand-filled grid that the new gas CellLeave handler
        ' does not touch.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                          "\gamsdir\projdir\CM_ExistentGasVOMCosts.inc", ".", " ", Me.dgv_CMEGasVOMcosts)


    End Sub

    Private Sub btn_CMNCoalFOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNCoalFOMCostsSave.Click


        ' Writes the new coal fixed O&M grid to CM_NewCoalFOMCosts.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                          "\gamsdir\projdir\CM_NewCoalFOMCosts.inc", ".", " ", Me.dgv_CMNCoalFOMcosts)

    End Sub

    Private Sub btn_CMNGasFOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNGasFOMCostsSave.Click


        ' The new gas FOM grid is also rebuilt from dgv_CMNGas, so its first column always lists
        ' the new gas units.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                          "\gamsdir\projdir\CM_NewGasFOMCosts.inc", ".", " ", Me.dgv_CMNGasFOMcosts)

    End Sub

    Private Sub btn_CMNHydroInvestmentCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNHydroInvestmentCostsSave.Click


        ' The grid read here is dgv_CMNLargeHydroInvestmentCosts, while the file name says Hydro;
        ' the same pairing holds for the hydro VOM and FOM saves below.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                          "\gamsdir\projdir\CM_NewHydroInvestmentCosts.inc", ".", " ", Me.dgv_CMNLargeHydroInvestmentCosts)


    End Sub

    Private Sub btn_CMNRunofriverInvestmentCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNRunofriverInvestmentCostsSave.Click


        ' Run-of-river investment costs go to CM_NewRunofRiverInvestmentCosts.inc with a capital R
        ' in River, as written in the path.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                          "\gamsdir\projdir\CM_NewRunofRiverInvestmentCosts.inc", ".", " ", Me.dgv_CMNRunofriverInvestmentCosts)

    End Sub

    Private Sub btn_CMNPumpingInvestmentCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNPumpingInvestmentCostsSave.Click

        ' Writes the new pumping investment grid to CM_NewPumpingInvestmentCosts.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                          "\gamsdir\projdir\CM_NewPumpingInvestmentCosts.inc", ".", " ", Me.dgv_CMNPumpingInvestmentCosts)

    End Sub

    Private Sub btn_CMNWindInvestmentCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNWindInvestmentCostsSave.Click


        ' Writes the new wind investment grid to CM_NewWindInvestmentCosts.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                            "\gamsdir\projdir\CM_NewWindInvestmentCosts.inc", ".", " ", Me.dgv_CMNWindInvestmentCosts)

    End Sub

    Private Sub btn_CMNHydroVOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNHydroVOMCostsSave.Click


        ' Reads dgv_CMNLargeHydroVOMCosts and writes CM_NewHydroVOMCosts.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                            "\gamsdir\projdir\CM_NewHydroVOMCosts.inc", ".", " ", Me.dgv_CMNLargeHydroVOMCosts)

    End Sub

    Private Sub btn_CMNRunofriverVOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNRunofriverVOMCostsSave.Click

        ' The path spells RunofRiver here and Runofriver in the FOM and lifetime saves; each call
        ' writes exactly the name given.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                            "\gamsdir\projdir\CM_NewRunofRiverVOMCosts.inc", ".", " ", Me.dgv_CMNRunofriverVOMCosts)

    End Sub

    Private Sub btn_CMNPumpingVOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNPumpingVOMCostsSave.Click

        ' Writes the new pumping VOM grid to CM_NewPumpingVOMCosts.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                            "\gamsdir\projdir\CM_NewPumpingVOMCosts.inc", ".", " ", Me.dgv_CMNPumpingVOMCosts)


    End Sub

    Private Sub btn_CMNWindVOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNWindVOMCostsSave.Click

        ' Writes the new wind VOM grid to CM_NewWindVOMCosts.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                           "\gamsdir\projdir\CM_NewWindVOMCosts.inc", ".", " ", Me.dgv_CMNWindVOMCosts)

    End Sub

    Private Sub btn_CMNHydroFOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNHydroFOMCostsSave.Click

        ' Reads dgv_CMNLargeHydroFOMCosts and writes CM_NewHydroFOMCosts.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                             "\gamsdir\projdir\CM_NewHydroFOMCosts.inc", ".", " ", Me.dgv_CMNLargeHydroFOMCosts)

    End Sub

    Private Sub btn_CMNRunofriverFOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNRunofriverFOMCostsSave.Click

        ' Writes the new run-of-river FOM grid to CM_NewRunofriverFOMCosts.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                             "\gamsdir\projdir\CM_NewRunofriverFOMCosts.inc", ".", " ", Me.dgv_CMNRunofriverFOMCosts)

    End Sub

    Private Sub btn_CMNPumpingFOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNPumpingFOMCostsSave.Click

        ' Writes the new pumping FOM grid to CM_NewPumpingFOMCosts.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                             "\gamsdir\projdir\CM_NewPumpingFOMCosts.inc", ".", " ", Me.dgv_CMNPumpingFOMCosts)


    End Sub

    Private Sub btn_CMNWindFOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMNWindFOMCostsSave.Click

        ' Writes the new wind FOM grid to CM_NewWindFOMCosts.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                             "\gamsdir\projdir\CM_NewWindFOMCosts.inc", ".", " ", Me.dgv_CMNWindFOMCosts)

    End Sub


    Private Sub btn_CMEHydroVOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMEHydroVOMCostsSave.Click

        ' The existing large hydro VOM grid cleared by btn_CMEHydroVOMCostsClear is saved here;
        ' clearing alone leaves this file as it was.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                                                       "\gamsdir\projdir\CM_ExistentHydroVOMCosts.inc", ".", " ", Me.dgv_CMELargeHydroVOMCosts)


    End Sub

    Private Sub btn_CMERunofriverVOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMERunofriverVOMCostsSave.Click


        ' Saves the grid that btn_CMERunofriverVOMCostsClear empties.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                                                       "\gamsdir\projdir\CM_ExistentRunofriverVOMCosts.inc", ".", " ", Me.dgv_CMERunofriverVOMCosts)

    End Sub

    Private Sub btn_CMEPumpingVOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMEPumpingVOMCostsSave.Click


        ' Saves the grid that btn_CMEPumpingVOMCostsClear empties.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                                                       "\gamsdir\projdir\CM_ExistentPumpingVOMCosts.inc", ".", " ", Me.dgv_CMEPumpingVOMCosts)

    End Sub

    Private Sub btn_CMEWindVOMCostsSave_Click(sender As Object, e As EventArgs) Handles btn_CMEWindVOMCostsSave.Click


        ' Saves the grid that btn_CMEWindVOMCostsClear empties.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                                                       "\gamsdir\projdir\CM_ExistentWindVOMCosts.inc", ".", " ", Me.dgv_CMEWindVOMCosts)

    End Sub

    Private Sub btn_CMEHydroInstalledCapacitySave_Click(sender As Object, e As EventArgs) Handles btn_CMEHydroInstalledCapacitySave.Click

        ' Installed capacity file names carry no Existent or New prefix, although the buttons sit
        ' with the existing-unit controls.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                                                       "\gamsdir\projdir\CM_HydroInstalledCapacity.inc", ".", " ", Me.dgv_CMHydroInstalledCapacity)

    End Sub

    Private Sub btn_CMERunofriverInstalledCapacitySave_Click(sender As Object, e As EventArgs) Handles btn_CMERunofriverInstalledCapacitySave.Click

        ' Writes the run-of-river installed capacity grid to CM_RunofRiverInstalledCapacity.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                                                       "\gamsdir\projdir\CM_RunofRiverInstalledCapacity.inc", ".", " ", Me.dgv_CMRunofRiverInstalledCapacity)
    End Sub

    Private Sub btn_CMEPumpingInstalledCapacitySave_Click(sender As Object, e As EventArgs) Handles btn_CMEPumpingInstalledCapacitySave.Click

        ' Writes the pumping installed capacity grid to CM_PumpingInstalledCapacity.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                                                       "\gamsdir\projdir\CM_PumpingInstalledCapacity.inc", ".", " ", Me.dgv_CMPumpingInstalledCapacity)
    End Sub

    Private Sub btn_CMEWindInstalledCapacitySave_Click(sender As Object, e As EventArgs) Handles btn_CMEWindInstalledCapacitySave.Click

        ' Writes the wind installed capacity grid to CM_WindInstalledCapacity.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                                                       "\gamsdir\projdir\CM_WindInstalledCapacity.inc", ".", " ", Me.dgv_CMWindInstalledCapacity)
    End Sub

    Private Sub btn_CMNHydroLifetimeSave_Click(sender As Object, e As EventArgs) Handles btn_CMNHydroLifetimeSave.Click

        ' The grid is the new hydro lifetime grid, but the file name has no New prefix, unlike the
        ' new-unit cost files.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                                                       "\gamsdir\projdir\CM_HydroLifetime.inc", ".", " ", Me.dgv_CMNHydroLifetime)

    End Sub

    Private Sub btn_CMNRunofriverLifetimeSave_Click(sender As Object, e As EventArgs) Handles btn_CMNRunofriverLifetimeSave.Click


        ' Writes the new run-of-river lifetime grid to CM_RunofriverLifetime.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                                                       "\gamsdir\projdir\CM_RunofriverLifetime.inc", ".", " ", Me.dgv_CMNRunofriverLifetime)

    End Sub

    Private Sub btn_CMNPumpingLifetimeSave_Click(sender As Object, e As EventArgs) Handles btn_CMNPumpingLifetimeSave.Click

        ' Writes the new pumping lifetime grid to CM_PumpingLifetime.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                                                       "\gamsdir\projdir\CM_PumpingLifetime.inc", ".", " ", Me.dgv_CMNPumpingLifetime)

    End Sub

    Private Sub btn_CMNWindLifetimeSave_Click(sender As Object, e As EventArgs) Handles btn_CMNWindLifetimeSave.Click

        ' Writes the new wind lifetime grid to CM_WindLifetime.inc.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                                                       "\gamsdir\projdir\CM_WindLifetime.inc", ".", " ", Me.dgv_CMNWindLifetime)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Button2 saves the SRP installed power grid with the same writer and separators as the
        ' cost grids.
        Call DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) &
                                                                                       "\gamsdir\projdir\CM_SRPInstalledPower.inc", ".", " ", Me.dgv_CMSRPInstalledPower)

    End Sub

    Private Sub btn_CMDemandImport_Click(sender As Object, e As EventArgs) Handles btn_CMDemandImport.Click

        ' Clearing the columns first removes those left by a previous import. The headers are then
        ' set by position, so the Folha1$ sheet must yield at least four columns, or Columns(3)
        ' throws an ArgumentOutOfRangeException.
        dgv_CMDemand.Columns.Clear()
        ExceltoDatagrid.EXCEL_TO_DATAGRIDVIEW1(dgv_CMDemand, "Folha1$", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\Modelo_Combinado.xlsx")
        dgv_CMDemand.Columns(0).HeaderText = "Year"
        dgv_CMDemand.Columns(1).HeaderText = "Trimester"
        dgv_CMDemand.Columns(2).HeaderText = "Hour"
        dgv_CMDemand.Columns(3).HeaderText = "MWh"

    End Sub

    Private Sub btn_CMSRPImport_Click(sender As Object, e As EventArgs) Handles btn_CMSRPImport.Click

        dgv_CMSRP.Columns.Clear()
        ' SRP is read from the Folha2$ sheet of the same workbook as demand and gets the same four
        ' headers by position, so it needs at least four columns as well.
        ExceltoDatagrid.EXCEL_TO_DATAGRIDVIEW1(dgv_CMSRP, "Folha2$", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\Modelo_Combinado.xlsx")
        dgv_CMSRP.Columns(0).HeaderText = "Year"
        dgv_CMSRP.Columns(1).HeaderText = "Trimester"
        dgv_CMSRP.Columns(2).HeaderText = "Hour"
        dgv_CMSRP.Columns(3).HeaderText = "MWh"

    End Sub

End Class
