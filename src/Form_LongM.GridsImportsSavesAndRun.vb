' Form handlers for a long-term model. They load its input grids from fixed sheets of one Excel
' workbook, Modelo_Longo_Prazo.xlsx, in <Documents>\gamsdir\projdir. Each grid is cleaned so
' non-numeric edits are blanked, and Ctrl+V pastes into it. Save buttons write each grid to a
' fixed .inc file in that same folder. A run button starts one of eight model scripts, chosen from
' two radio-button groups. The grids and that folder are the only state the handlers share, so the
' expected order is import or type, then save, then run, because running saves nothing itself.
Partial Public Class Form_LongM
    Inherits System.Windows.Forms.Form

#Region "Save All Longterm model files"

    ''' <summary>
    ''' Writes dgv_LMlifetimeYears to LM_UnitsLiftime.inc in the project folder, with no file
    ''' dialog. The path is a literal, so every click targets the same file. Keep the file name
    ''' spelled exactly as it is, because nothing here checks it against anything that later opens
    ''' it.
    ''' </summary>
    Private Sub btn_LMlifetimeYearsSave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMlifetimeYearsSave.Click

        ' GetFolderPath returns the Documents folder without a trailing separator, so the literal
        ' starts with a backslash. For example, D:\Docs becomes
        ' D:\Docs\gamsdir\projdir\LM_UnitsLiftime.inc.
        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_UnitsLiftime.inc"
        ' Every writer call in this class gets "." as decimalpoint and a single space as
        ' separatorpoint. Each handler declares its own copies, so changing one affects only that
        ' handler's file.
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        ' This is the virgula_por_ponto writer, used by eight of the fifteen file writes in this
        ' class. A new grid should reuse the writer of the existing handler whose file layout it
        ' has to match.
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMlifetimeYears)

    End Sub

    ''' <summary>
    ''' One click writes two files in sequence: LM_AnnualPeakLoad.inc from dgv_LMPeakLoad, then
    ''' LM_MonthHours.inc from dgv_LMMonthHours. The second write is reached only if the first call
    ''' returns normally, so an exception there leaves the month-hours file as it was.
    ''' </summary>
    Private Sub btn_LMPeackLoadMHoursSave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMPeackLoadMHoursSave.Click

        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_AnnualPeakLoad.inc"
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMPeakLoad)

        ' The second file has its own path, decimal and separator locals, holding the same "." and
        ' space as the first write.
        Dim file_path_save2 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_MonthHours.inc"
        Dim decimalpoint2 As String = "."
        Dim separatorpoint2 As String = " "

        ' This is the only call to the sem_aviso writer in this class. Month hours are therefore
        ' saved by a different routine than the peak-load grid saved just above.
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso(file_path_save2, decimalpoint2, separatorpoint2, Me.dgv_LMMonthHours)

    End Sub

    ''' <summary>
    ''' Saves dgv_LMSRPInstalledPower to LM_SRPInstalledPower.inc with the same writer and arguments
    ''' as the lifetime grid. That grid has a numeric-cell check and a paste handler further down.
    ''' </summary>
    Private Sub btn_LMSRPInstalledPowerSave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMSRPInstalledPowerSave.Click

        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_SRPInstalledPower.inc"
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMSRPInstalledPower)

    End Sub

    ''' <summary>
    ''' Saves dgv_LMInvestmentCosts to LM_InvestmentCosts.inc. Nothing in this class imports that
    ''' grid, so its contents come only from typing or pasting.
    ''' </summary>
    Private Sub btn_LMNewUnitsInvestmentCostsSave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMNewUnitsInvestmentCostsSave.Click

        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_InvestmentCosts.inc"
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMInvestmentCosts)

    End Sub

    ''' <summary>
    ''' Saves dgv_LMFOeMCosts to LM_FixedOperationMaintenanceCosts.inc. The grid name and the file
    ''' name differ, so search by the file name when tracing where this data ends up.
    ''' </summary>
    Private Sub btn_LMNewUnitsFixedCostsSave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMNewUnitsFixedCostsSave.Click

        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_FixedOperationMaintenanceCosts.inc"
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMFOeMCosts)

    End Sub

    ''' <summary>
    ''' Saves dgv_LMVOeMCosts to LM_VariableOperationMaintenanceCosts.inc, again through the
    ''' virgula_por_ponto writer.
    ''' </summary>
    Private Sub btn_LMAllUnitsVariableCostsSave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMAllUnitsVariableCostsSave.Click

        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_VariableOperationMaintenanceCosts.inc"
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMVOeMCosts)

    End Sub

    ''' <summary>
    ''' Saves dgv_LMCO2Costs to LM_EmissionsCosts.inc. The file name does not mention CO2, so match
    ''' on this handler when renaming either side.
    ''' </summary>
    Private Sub btn_LMAllUnitsCo2CostsSave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMAllUnitsCo2CostsSave.Click

        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_EmissionsCosts.inc"
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMCO2Costs)

    End Sub

    ''' <summary>
    ''' Saves dgv_LMAnnualDemand, which the demand import fills from sheet Folha7$, to
    ''' LM_AnnualDemand.inc.
    ''' </summary>
    Private Sub btn_LMAnnualDemandSave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMAnnualDemandSave.Click

        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_AnnualDemand.inc"
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMAnnualDemand)

    End Sub

    ''' <summary>
    ''' The installed-capacity grid goes through Guardar_dgvdoubleset_TXT_sem_opendialog, unlike the
    ''' other handlers in this region. It is the same writer used for inflows, fuel costs,
    ''' availability, monthly demand and SRP.
    ''' </summary>
    Private Sub btn_LMAllInstalledCapacitySave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMAllInstalledCapacitySave.Click

        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_AllInstalledCapacity.inc"
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        DgvtoTxt.Guardar_dgvdoubleset_TXT_sem_opendialog(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMAllInstalledCapacity)

    End Sub

#End Region

#Region "RUN GAMS"

    ''' <summary>
    ''' Chooses one of eight model scripts from two groups of radio buttons. The wind group holds
    ''' rb_LMWindVariationCancel, rb_LMOnshoreOffshore, rb_LMOnshore and rb_LMOffshore; the
    ''' emissions group holds rdb_LMEmissionsVCancel and rdb_LMEmissionsVariations. The chosen
    ''' script's full path in the project folder goes to Gams.ExecutarGAMS. No grid is saved first,
    ''' so the .inc files on disk are whatever the save buttons last wrote.
    ''' </summary>
    Private Sub btn_LMGamsRun_click(sender As System.Object, e As System.EventArgs) Handles btn_LMGamsRun.Click

        ' The eight branches cover every pairing of the four wind buttons with the two emissions
        ' buttons, tested in order; the first true pair wins. Example: rb_LMOnshore with
        ' rdb_LMEmissionsVCancel fails the first five tests and runs
        ' LongTermModel_WindVariations_Onshore_GraphicalInterface.gms. If no pair is true, for
        ' instance because a group has nothing checked, the chain ends without running anything or
        ' telling the user.
        If rb_LMWindVariationCancel.Checked = True And rdb_LMEmissionsVCancel.Checked = True Then
            'LongTermModel_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LongTermModel_GraphicalInterface.gms")
        ElseIf rb_LMWindVariationCancel.Checked = True And rdb_LMEmissionsVariations.Checked = True Then
            'LongTermModel_Co2Variations_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LongTermModel_Co2Variations_GraphicalInterface.gms")
        ElseIf rb_LMOnshoreOffshore.Checked = True And rdb_LMEmissionsVariations.Checked = True Then
            'LongTermModel_WindVariations_CO2_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LongTermModel_WindVariations_CO2_GraphicalInterface.gms")
        ElseIf rb_LMOnshore.Checked = True And rdb_LMEmissionsVariations.Checked = True Then
            'LongTermModel_WindVariations_Onshore_CO2_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LongTermModel_WindVariations_Onshore_CO2_GraphicalInterface.gms")
        ElseIf rb_LMOffshore.Checked = True And rdb_LMEmissionsVariations.Checked = True Then
            'LongTermModel_WindVariations_Offshore_CO2_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LongTermModel_WindVariations_Offshore_CO2_GraphicalInterface.gms")
        ElseIf rb_LMOnshore.Checked = True And rdb_LMEmissionsVCancel.Checked = True Then
            'LongTermModel_WindVariations_Onshore_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LongTermModel_WindVariations_Onshore_GraphicalInterface.gms")
        ElseIf rb_LMOffshore.Checked = True And rdb_LMEmissionsVCancel.Checked = True Then
            'LongTermModel_WindVariations_Offshore_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LongTermModel_WindVariations_Offshore_GraphicalInterface.gms")
        ElseIf rb_LMOnshoreOffshore.Checked = True And rdb_LMEmissionsVCancel.Checked = True Then
            'LongTermModel_WindVariations_GraphicalInterface.gms
            Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LongTermModel_WindVariations_GraphicalInterface.gms")
        End If

    End Sub

#End Region

#Region "Defenir dgvs apenas aceitam numeros e padrao control+v"

    ''' <summary>
    ''' Runs when editing of a cell ends, and blanks the cell if IsNumeric rejects its value. "abc"
    ''' becomes an empty string, while "250" is kept. IsNumeric parses with the current culture, so
    ''' whether a value such as "1,5" survives depends on the machine's regional settings. Every
    ''' CellEndEdit handler below repeats this rule for its own grid.
    ''' </summary>
    Private Sub dgv_LMModularCapacity_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMModularCapacity.CellEndEdit

        ' The cell is read from the named grid by e.ColumnIndex and e.RowIndex, not from sender.
        ' This handler therefore only works for dgv_LMModularCapacity.
        If IsNumeric(dgv_LMModularCapacity.Item(e.ColumnIndex, e.RowIndex).Value) = False Then

            ' Assigning Value after the edit has ended does not open a new edit, so this handler
            ' does not fire again for its own change.
            dgv_LMModularCapacity.Item(e.ColumnIndex, e.RowIndex).Value = ""

        End If


    End Sub

    ''' <summary>
    ''' e.Control only tests that Ctrl is held, so Ctrl+Shift+V and Ctrl+Alt+V also start the paste.
    ''' Every KeyDown handler below uses the same test.
    ''' </summary>
    Private Sub dgv_LMModularCapacity_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMModularCapacity.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMModularCapacity)

        End If

    End Sub

    ''' <summary>
    ''' Same numeric rule, applied to dgv_LMInflows. That grid is filled from sheet Folha1$ and
    ''' saved to LM_inflows.inc.
    ''' </summary>
    Private Sub dgv_LMInflows_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMInflows.CellEndEdit

        If IsNumeric(dgv_LMInflows.Item(e.ColumnIndex, e.RowIndex).Value) = False Then

            dgv_LMInflows.Item(e.ColumnIndex, e.RowIndex).Value = ""

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V paste for dgv_LMInflows, tested the same way as for the modular-capacity grid.
    ''' </summary>
    Private Sub dgv_LMInflows_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMInflows.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMInflows)

        End If

    End Sub

    ''' <summary>
    ''' Same numeric rule for dgv_LMPeakLoad. That grid has no import here and is saved to
    ''' LM_AnnualPeakLoad.inc.
    ''' </summary>
    Private Sub dgv_LMPeakLoad_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMPeakLoad.CellEndEdit

        If IsNumeric(dgv_LMPeakLoad.Item(e.ColumnIndex, e.RowIndex).Value) = False Then

            dgv_LMPeakLoad.Item(e.ColumnIndex, e.RowIndex).Value = ""

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V paste for dgv_LMPeakLoad.
    ''' </summary>
    Private Sub dgv_LMPeakLoad_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMPeakLoad.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMPeakLoad)

        End If

    End Sub

    ''' <summary>
    ''' Same numeric rule for dgv_LMMonthAvailability. Its first column, labelled Month on import,
    ''' is also checked, so month names typed there are blanked.
    ''' </summary>
    Private Sub dgv_LMMonthAvailability_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMMonthAvailability.CellEndEdit

        If IsNumeric(dgv_LMMonthAvailability.Item(e.ColumnIndex, e.RowIndex).Value) = False Then

            dgv_LMMonthAvailability.Item(e.ColumnIndex, e.RowIndex).Value = ""

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V paste for dgv_LMMonthAvailability.
    ''' </summary>
    Private Sub dgv_LMMonthAvailability_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMMonthAvailability.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMMonthAvailability)

        End If

    End Sub

    ''' <summary>
    ''' Same numeric rule for dgv_LMlifetimeYears, the grid saved to LM_UnitsLiftime.inc.
    ''' </summary>
    Private Sub dgv_LMlifetimeYears_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMlifetimeYears.CellEndEdit

        If IsNumeric(dgv_LMlifetimeYears.Item(e.ColumnIndex, e.RowIndex).Value) = False Then

            dgv_LMlifetimeYears.Item(e.ColumnIndex, e.RowIndex).Value = ""

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V paste for dgv_LMlifetimeYears.
    ''' </summary>
    Private Sub dgv_LMlifetimeYears_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMlifetimeYears.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMlifetimeYears)

        End If

    End Sub

    ''' <summary>
    ''' Same numeric rule for dgv_LMSRPInstalledPower.
    ''' </summary>
    Private Sub dgv_LMSRPInstalledPower_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMSRPInstalledPower.CellEndEdit

        If IsNumeric(dgv_LMSRPInstalledPower.Item(e.ColumnIndex, e.RowIndex).Value) = False Then

            dgv_LMSRPInstalledPower.Item(e.ColumnIndex, e.RowIndex).Value = ""

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V paste for dgv_LMSRPInstalledPower.
    ''' </summary>
    Private Sub dgv_LMSRPInstalledPower_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMSRPInstalledPower.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMSRPInstalledPower)

        End If

    End Sub

    ''' <summary>
    ''' Same numeric rule for dgv_LMInvestmentCosts.
    ''' </summary>
    Private Sub dgv_LMInvestmentCosts_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMInvestmentCosts.CellEndEdit

        If IsNumeric(dgv_LMInvestmentCosts.Item(e.ColumnIndex, e.RowIndex).Value) = False Then

            dgv_LMInvestmentCosts.Item(e.ColumnIndex, e.RowIndex).Value = ""

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V paste for dgv_LMInvestmentCosts.
    ''' </summary>
    Private Sub dgv_LMInvestmentCosts_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMInvestmentCosts.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMInvestmentCosts)

        End If

    End Sub

    ''' <summary>
    ''' Same numeric rule for dgv_LMFOeMCosts, saved to LM_FixedOperationMaintenanceCosts.inc.
    ''' </summary>
    Private Sub dgv_LMFOeMCosts_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMFOeMCosts.CellEndEdit

        If IsNumeric(dgv_LMFOeMCosts.Item(e.ColumnIndex, e.RowIndex).Value) = False Then

            dgv_LMFOeMCosts.Item(e.ColumnIndex, e.RowIndex).Value = ""

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V paste for dgv_LMFOeMCosts.
    ''' </summary>
    Private Sub dgv_LMFOeMCosts_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMFOeMCosts.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMFOeMCosts)

        End If

    End Sub


    ''' <summary>
    ''' Same numeric rule for dgv_LMAllInstalledCapacity, filled from sheet Folha3$.
    ''' </summary>
    Private Sub dgv_LMAllInstalledCapacity_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMAllInstalledCapacity.CellEndEdit

        If IsNumeric(dgv_LMAllInstalledCapacity.Item(e.ColumnIndex, e.RowIndex).Value) = False Then

            dgv_LMAllInstalledCapacity.Item(e.ColumnIndex, e.RowIndex).Value = ""

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V paste for dgv_LMAllInstalledCapacity.
    ''' </summary>
    Private Sub dgv_LMAllInstalledCapacity_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMAllInstalledCapacity.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMAllInstalledCapacity)

        End If

    End Sub

    ''' <summary>
    ''' Same numeric rule for dgv_LMVOeMCosts.
    ''' </summary>
    Private Sub dgv_LMVOeMCosts_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMVOeMCosts.CellEndEdit

        If IsNumeric(dgv_LMVOeMCosts.Item(e.ColumnIndex, e.RowIndex).Value) = False Then

            dgv_LMVOeMCosts.Item(e.ColumnIndex, e.RowIndex).Value = ""

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V paste for dgv_LMVOeMCosts.
    ''' </summary>
    Private Sub dgv_LMVOeMCosts_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMVOeMCosts.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMVOeMCosts)

        End If

    End Sub

    ''' <summary>
    ''' Same numeric rule for dgv_LMCO2Costs, saved to LM_EmissionsCosts.inc.
    ''' </summary>
    Private Sub dgv_LMCO2Costs_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMCO2Costs.CellEndEdit

        If IsNumeric(dgv_LMCO2Costs.Item(e.ColumnIndex, e.RowIndex).Value) = False Then

            dgv_LMCO2Costs.Item(e.ColumnIndex, e.RowIndex).Value = ""

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V paste for dgv_LMCO2Costs.
    ''' </summary>
    Private Sub dgv_LMCO2Costs_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMCO2Costs.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMCO2Costs)

        End If

    End Sub

    ''' <summary>
    ''' Same numeric rule for dgv_LMFuelCosts, filled from sheet Folha4$.
    ''' </summary>
    Private Sub dgv_LMFuelCosts_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMFuelCosts.CellEndEdit

        If IsNumeric(dgv_LMFuelCosts.Item(e.ColumnIndex, e.RowIndex).Value) = False Then

            dgv_LMFuelCosts.Item(e.ColumnIndex, e.RowIndex).Value = ""

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V paste for dgv_LMFuelCosts.
    ''' </summary>
    Private Sub dgv_LMFuelCosts_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMFuelCosts.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMFuelCosts)

        End If

    End Sub

    ''' <summary>
    ''' Unlike the other grids in this region, dgv_LMDemand gets only the paste handler here. No
    ''' CellEndEdit handler in this region blanks its non-numeric cells.
    ''' </summary>
    Private Sub dgv_LMDemand_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMDemand.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMDemand)

        End If

    End Sub

    ''' <summary>
    ''' Same numeric rule for dgv_LMSRP, filled from sheet Folha6$ and saved to LM_SRP.inc.
    ''' </summary>
    Private Sub dgv_LMSRP_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_LMSRP.CellEndEdit

        If IsNumeric(dgv_LMSRP.Item(e.ColumnIndex, e.RowIndex).Value) = False Then

            dgv_LMSRP.Item(e.ColumnIndex, e.RowIndex).Value = ""

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+V paste for dgv_LMSRP.
    ''' </summary>
    Private Sub dgv_LMSRP_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_LMSRP.KeyDown

        If e.Control = True And e.KeyCode = Keys.V Then

            CopyPaste.pastefromclipboardtodatagridview(Me.dgv_LMSRP)

        End If

    End Sub


#End Region

#Region "Import data from the Excel file"

    ''' <summary>
    ''' Reloads dgv_LMInflows from sheet Folha1$ of the workbook in the project folder, then labels
    ''' the columns Year and January to December. The labels index columns 0 to 12, so the sheet
    ''' must yield at least 13 columns; otherwise Columns(n) throws ArgumentOutOfRangeException
    ''' after the grid has already been cleared.
    ''' </summary>
    Private Sub btn_LMInflowsImport_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMInflowsImport.Click

        dgv_LMInflows.Columns.Clear()
        ExceltoDatagrid.EXCEL_TO_DATAGRIDVIEW1(dgv_LMInflows, "Folha1$", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\Modelo_Longo_Prazo.xlsx")
        ' Headers are set by position, so they label the sheet's columns in sheet order. A sheet
        ' with its columns reordered gets the wrong labels without any error.
        dgv_LMInflows.Columns(0).HeaderText = "Year"
        dgv_LMInflows.Columns(1).HeaderText = "January"
        dgv_LMInflows.Columns(2).HeaderText = "February"
        dgv_LMInflows.Columns(3).HeaderText = "March"
        dgv_LMInflows.Columns(4).HeaderText = "April"
        dgv_LMInflows.Columns(5).HeaderText = "May"
        dgv_LMInflows.Columns(6).HeaderText = "June"
        dgv_LMInflows.Columns(7).HeaderText = "July"
        dgv_LMInflows.Columns(8).HeaderText = "August"
        dgv_LMInflows.Columns(9).HeaderText = "September"
        dgv_LMInflows.Columns(10).HeaderText = "October"
        dgv_LMInflows.Columns(11).HeaderText = "November"
        dgv_LMInflows.Columns(12).HeaderText = "December"

    End Sub

    ''' <summary>
    ''' Reloads dgv_LMMonthAvailability from sheet Folha2$ and labels 17 columns, indexes 0 to 16,
    ''' with Month followed by the plant names. The sheet must yield at least 17 columns for every
    ''' label line to succeed.
    ''' </summary>
    Private Sub btn_LMMonthlyAvailabilityImport_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMMonthlyAvailabilityImport.Click

        dgv_LMMonthAvailability.Columns.Clear()
        ' This is the only import in this class that also clears the rows before loading.
        dgv_LMMonthAvailability.Rows.Clear()
        ExceltoDatagrid.EXCEL_TO_DATAGRIDVIEW1(dgv_LMMonthAvailability, "Folha2$", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\Modelo_Longo_Prazo.xlsx")
        dgv_LMMonthAvailability.Columns(0).HeaderText = "Month"
        dgv_LMMonthAvailability.Columns(1).HeaderText = "coal_a"
        dgv_LMMonthAvailability.Columns(2).HeaderText = "coal_b"
        dgv_LMMonthAvailability.Columns(3).HeaderText = "coal_c"
        dgv_LMMonthAvailability.Columns(4).HeaderText = "ccgt_a"
        dgv_LMMonthAvailability.Columns(5).HeaderText = "ccgt_b"
        dgv_LMMonthAvailability.Columns(6).HeaderText = "coal"
        dgv_LMMonthAvailability.Columns(7).HeaderText = "ccgt"
        dgv_LMMonthAvailability.Columns(8).HeaderText = "Onshore"
        dgv_LMMonthAvailability.Columns(9).HeaderText = "Offshore"
        dgv_LMMonthAvailability.Columns(10).HeaderText = "Wind"
        dgv_LMMonthAvailability.Columns(11).HeaderText = "nlhydro"
        dgv_LMMonthAvailability.Columns(12).HeaderText = "elhydro"
        dgv_LMMonthAvailability.Columns(13).HeaderText = "nlhydro_fa"
        dgv_LMMonthAvailability.Columns(14).HeaderText = "elhydro_fa"
        dgv_LMMonthAvailability.Columns(15).HeaderText = "nlhydro_pumping"
        dgv_LMMonthAvailability.Columns(16).HeaderText = "elhydro_pumping"

    End Sub

    ''' <summary>
    ''' Reloads dgv_LMAllInstalledCapacity from sheet Folha3$ and labels 7 columns, Year and six
    ''' plant types. This is a shorter set than the availability and fuel-cost grids, so the sheet
    ''' needs at least 7 columns.
    ''' </summary>
    Private Sub btn_LMInstalledCapacityImport_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMInstalledCapacityImport.Click

        dgv_LMAllInstalledCapacity.Columns.Clear()
        ExceltoDatagrid.EXCEL_TO_DATAGRIDVIEW1(dgv_LMAllInstalledCapacity, "Folha3$", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\Modelo_Longo_Prazo.xlsx")
        dgv_LMAllInstalledCapacity.Columns(0).HeaderText = "Year"
        dgv_LMAllInstalledCapacity.Columns(1).HeaderText = "coal"
        dgv_LMAllInstalledCapacity.Columns(2).HeaderText = "ccgt"
        dgv_LMAllInstalledCapacity.Columns(3).HeaderText = "elhydro"
        dgv_LMAllInstalledCapacity.Columns(4).HeaderText = "elhydro_fa"
        dgv_LMAllInstalledCapacity.Columns(5).HeaderText = "elhydro_pumping"
        dgv_LMAllInstalledCapacity.Columns(6).HeaderText = "Wind"

    End Sub

    ''' <summary>
    ''' Reloads dgv_LMFuelCosts from sheet Folha4$ with the same 17 labels as the availability grid,
    ''' except that column 0 is Year instead of Month.
    ''' </summary>
    Private Sub btn_LMFuelCostsImport_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMFuelCostsImport.Click

        dgv_LMFuelCosts.Columns.Clear()
        ExceltoDatagrid.EXCEL_TO_DATAGRIDVIEW1(dgv_LMFuelCosts, "Folha4$", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\Modelo_Longo_Prazo.xlsx")
        dgv_LMFuelCosts.Columns(0).HeaderText = "Year"
        dgv_LMFuelCosts.Columns(1).HeaderText = "coal_a"
        dgv_LMFuelCosts.Columns(2).HeaderText = "coal_b"
        dgv_LMFuelCosts.Columns(3).HeaderText = "coal_c"
        dgv_LMFuelCosts.Columns(4).HeaderText = "ccgt_a"
        dgv_LMFuelCosts.Columns(5).HeaderText = "ccgt_b"
        dgv_LMFuelCosts.Columns(6).HeaderText = "coal"
        dgv_LMFuelCosts.Columns(7).HeaderText = "ccgt"
        dgv_LMFuelCosts.Columns(8).HeaderText = "Onshore"
        dgv_LMFuelCosts.Columns(9).HeaderText = "Offshore"
        dgv_LMFuelCosts.Columns(10).HeaderText = "Wind"
        dgv_LMFuelCosts.Columns(11).HeaderText = "nlhydro"
        dgv_LMFuelCosts.Columns(12).HeaderText = "elhydro"
        dgv_LMFuelCosts.Columns(13).HeaderText = "nlhydro_fa"
        dgv_LMFuelCosts.Columns(14).HeaderText = "elhydro_fa"
        dgv_LMFuelCosts.Columns(15).HeaderText = "nlhydro_pumping"
        dgv_LMFuelCosts.Columns(16).HeaderText = "elhydro_pumping"

    End Sub

    ''' <summary>
    ''' One click fills two grids: dgv_LMDemand from Folha5$ with 13 columns, then
    ''' dgv_LMAnnualDemand from Folha7$ with 2 columns. If the first load or its labelling throws,
    ''' the annual-demand grid is left untouched.
    ''' </summary>
    Private Sub btn_LMDemandImport_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMDemandImport.Click

        dgv_LMDemand.Columns.Clear()
        ExceltoDatagrid.EXCEL_TO_DATAGRIDVIEW1(dgv_LMDemand, "Folha5$", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\Modelo_Longo_Prazo.xlsx")
        dgv_LMDemand.Columns(0).HeaderText = "Year"
        dgv_LMDemand.Columns(1).HeaderText = "January"
        dgv_LMDemand.Columns(2).HeaderText = "February"
        dgv_LMDemand.Columns(3).HeaderText = "March"
        dgv_LMDemand.Columns(4).HeaderText = "April"
        dgv_LMDemand.Columns(5).HeaderText = "May"
        dgv_LMDemand.Columns(6).HeaderText = "June"
        dgv_LMDemand.Columns(7).HeaderText = "July"
        dgv_LMDemand.Columns(8).HeaderText = "August"
        dgv_LMDemand.Columns(9).HeaderText = "September"
        dgv_LMDemand.Columns(10).HeaderText = "October"
        dgv_LMDemand.Columns(11).HeaderText = "November"
        dgv_LMDemand.Columns(12).HeaderText = "December"

        ' Sheet Folha7$ belongs to this button, while Folha6$ belongs to the SRP import below.
        ' Sheet numbers therefore do not follow the order of the buttons.
        dgv_LMAnnualDemand.Columns.Clear()
        ExceltoDatagrid.EXCEL_TO_DATAGRIDVIEW1(dgv_LMAnnualDemand, "Folha7$", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\Modelo_Longo_Prazo.xlsx")
        dgv_LMAnnualDemand.Columns(0).HeaderText = "Year"
        dgv_LMAnnualDemand.Columns(1).HeaderText = "MW"

    End Sub

    ''' <summary>
    ''' Reloads dgv_LMSRP from sheet Folha6$ and labels it Year plus twelve months. Like inflows and
    ''' demand, this needs at least 13 columns.
    ''' </summary>
    Private Sub btn_LMSRPImport_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMSRPImport.Click

        dgv_LMSRP.Columns.Clear()
        ExceltoDatagrid.EXCEL_TO_DATAGRIDVIEW1(dgv_LMSRP, "Folha6$", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\Modelo_Longo_Prazo.xlsx")
        dgv_LMSRP.Columns(0).HeaderText = "Year"
        dgv_LMSRP.Columns(1).HeaderText = "January"
        dgv_LMSRP.Columns(2).HeaderText = "February"
        dgv_LMSRP.Columns(3).HeaderText = "March"
        dgv_LMSRP.Columns(4).HeaderText = "April"
        dgv_LMSRP.Columns(5).HeaderText = "May"
        dgv_LMSRP.Columns(6).HeaderText = "June"
        dgv_LMSRP.Columns(7).HeaderText = "July"
        dgv_LMSRP.Columns(8).HeaderText = "August"
        dgv_LMSRP.Columns(9).HeaderText = "September"
        dgv_LMSRP.Columns(10).HeaderText = "October"
        dgv_LMSRP.Columns(11).HeaderText = "November"
        dgv_LMSRP.Columns(12).HeaderText = "December"

    End Sub

#End Region

#Region "Save data in txt on the program work folder"

    ''' <summary>
    ''' Saves dgv_LMInflows to LM_inflows.inc with the doubleset writer and the same "." and space
    ''' arguments as every other save. Click it after the Folha1$ import or after edits, because the
    ''' run button writes nothing.
    ''' </summary>
    Private Sub btn_LMInflowsSave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMInflowsSave.Click

        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_inflows.inc"
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        DgvtoTxt.Guardar_dgvdoubleset_TXT_sem_opendialog(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMInflows)

    End Sub

    ''' <summary>
    ''' Saves dgv_LMFuelCosts to LM_FuelCosts.inc through the doubleset writer.
    ''' </summary>
    Private Sub btn_LMAllUnitsFuelCostsSave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMAllUnitsFuelCostsSave.Click

        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_FuelCosts.inc"
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        DgvtoTxt.Guardar_dgvdoubleset_TXT_sem_opendialog(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMFuelCosts)

    End Sub

    ''' <summary>
    ''' Saves dgv_LMMonthAvailability to LM_MonthAvailability.inc through the doubleset writer.
    ''' </summary>
    Private Sub btn_LMMonthAvailabilitySave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMMonthAvailabilitySave.Click

        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_MonthAvailability.inc"
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        DgvtoTxt.Guardar_dgvdoubleset_TXT_sem_opendialog(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMMonthAvailability)

    End Sub

    ''' <summary>
    ''' Saves dgv_LMDemand to LM_MonthlyDemand.inc. The annual grid loaded by the same import is
    ''' saved separately, by btn_LMAnnualDemandSave, to LM_AnnualDemand.inc.
    ''' </summary>
    Private Sub btn_LMMonthlyDemandSave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMMonthlyDemandSave.Click

        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_MonthlyDemand.inc"
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        DgvtoTxt.Guardar_dgvdoubleset_TXT_sem_opendialog(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMDemand)

    End Sub

    ''' <summary>
    ''' Saves dgv_LMSRP to LM_SRP.inc. This is a different file from LM_SRPInstalledPower.inc, which
    ''' is written from its own grid.
    ''' </summary>
    Private Sub btn_LMMonthlySRPSave_Click(sender As System.Object, e As System.EventArgs) Handles btn_LMMonthlySRPSave.Click

        Dim file_path_save As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_SRP.inc"
        Dim decimalpoint As String = "."
        Dim separatorpoint As String = " "

        DgvtoTxt.Guardar_dgvdoubleset_TXT_sem_opendialog(file_path_save, decimalpoint, separatorpoint, Me.dgv_LMSRP)

    End Sub

#End Region

End Class
