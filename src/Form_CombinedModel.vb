Imports Aplicação_gráfica.Datagridview_information_processing_CM
Partial Public Class Form_CombinedModel
    Inherits System.Windows.Forms.Form


#Region "Units' Validation"


#Region "Existent Units"

    Private Sub btn_CMExistentUnitsValidation_Click(sender As Object, e As EventArgs) Handles btn_CMExistentUnitsValidation.Click
        ' MsgBox is modal, so the tables below are rebuilt only after the user closes the notice.
        ' Every run discards whatever was typed into the cost tables, which is why the notice asks
        ' for revalidation after any unit change.
        MsgBox("Please, pay attention that consideration of new power units or any alteration to those already inserted requires new validation.", MsgBoxStyle.Information)
        ' "Existent power units' Validation" Button turns the Datagridviews available for data entry.


        '======================================================= VOM Costs Copy ===============================================================

        '===== Coal =====
        dgv_CMECoalVOMcosts.Rows.Clear()
        ' Clearing first keeps repeated validation from stacking duplicate rows. The loop stops
        ' one row short of the end, so the grid's trailing row (the new-row entry line when user
        ' row addition is on) is not copied. With 4 rows, p runs 0 to 2 and three names are
        ' copied; with 0 or 1 rows nothing is added. Only the name cell is filled, and the other
        ' columns start empty.
        For p = 0 To dgv_CMECoal.RowCount - 2
            dgv_CMECoalVOMcosts.Rows.Add(dgv_CMECoal.Rows(p).Cells(0).Value)
        Next

        '===== Gas =====
        dgv_CMEGasVOMcosts.Rows.Clear()
        For p = 0 To dgv_CMEGas.RowCount - 2
            dgv_CMEGasVOMcosts.Rows.Add(dgv_CMEGas.Rows(p).Cells(0).Value)
        Next

        '===== Gas (Fuel Cost) =====
        dgv_CMEGasFuelCost.Rows.Clear()
        ' Gas units are copied into both the VOM and the fuel cost tables, so both keep one row
        ' per unit in the same order.
        For p = 0 To dgv_CMEGas.RowCount - 2
            dgv_CMEGasFuelCost.Rows.Add(dgv_CMEGas.Rows(p).Cells(0).Value)
        Next

        '===== Large Hydro =====
        dgv_CMELargeHydroVOMCosts.Rows.Clear()
        For p = 0 To dgv_CMEHydro.RowCount - 2
            dgv_CMELargeHydroVOMCosts.Rows.Add(dgv_CMEHydro.Rows(p).Cells(0).Value)
        Next

        '===== Run-of-river =====
        dgv_CMERunofriverVOMCosts.Rows.Clear()
        For p = 0 To dgv_CMERunofriver.RowCount - 2
            dgv_CMERunofriverVOMCosts.Rows.Add(dgv_CMERunofriver.Rows(p).Cells(0).Value)
        Next

        '===== Pumping =====
        dgv_CMEPumpingVOMCosts.Rows.Clear()
        For p = 0 To dgv_CMEPumping.RowCount - 2
            dgv_CMEPumpingVOMCosts.Rows.Add(dgv_CMEPumping.Rows(p).Cells(0).Value)
        Next

        '===== Wind =====
        dgv_CMEWindVOMCosts.Rows.Clear()
        For p = 0 To dgv_CMEWind.RowCount - 2
            dgv_CMEWindVOMCosts.Rows.Add(dgv_CMEWind.Rows(p).Cells(0).Value)
        Next



        '===================================================== Horizon-Time Change ============================================================
        HorizonTime.HorizonTime4_change(dgv_CMCoalInstalledCapacity, dgv_CMECoal, NumericCMHorizonStart, NumericCMHorizonEnd)
        ' As with coal above, each capacity table is paired with the existing-unit grid of the
        ' same technology, and all of them share the horizon start and end controls.
        HorizonTime.HorizonTime4_change(dgv_CMGasInstalledCapacity, dgv_CMEGas, NumericCMHorizonStart, NumericCMHorizonEnd)
        HorizonTime.HorizonTime4_change(dgv_CMHydroInstalledCapacity, dgv_CMEHydro, NumericCMHorizonStart, NumericCMHorizonEnd)
        HorizonTime.HorizonTime4_change(dgv_CMRunofRiverInstalledCapacity, dgv_CMERunofriver, NumericCMHorizonStart, NumericCMHorizonEnd)
        HorizonTime.HorizonTime4_change(dgv_CMPumpingInstalledCapacity, dgv_CMEPumping, NumericCMHorizonStart, NumericCMHorizonEnd)
        HorizonTime.HorizonTime4_change(dgv_CMWindInstalledCapacity, dgv_CMEWind, NumericCMHorizonStart, NumericCMHorizonEnd)

    End Sub

#End Region

#Region "New Units"


    Private Sub btn_CMNewUnitsValidation_Click(sender As Object, e As EventArgs) Handles btn_CMNewUnitsValidation.Click
        ' This is the same rebuild as for existing units: each target table is cleared and
        ' refilled with one row per new unit name, dropping earlier entries.
        MsgBox("Please, pay attention that consideration of new power units or any alteration to those already inserted requires new validation.", MsgBoxStyle.Information)

        ' "New power units' Validation" Button clears (eliminates the non-attributed spaces) the Datagridviews available for data entry.

        '======================================================== Investment Costs ==================================================


        '===== Coal =====
        dgv_CMNCoalInvestmentcosts.Rows.Clear()
        ' Row p of every table built here holds the name from row p of the unit grid, so the
        ' tables follow the unit grid's order. Reordering or deleting units only shows up in them
        ' after the next validation.
        For p = 0 To dgv_CMNCoal.RowCount - 2
            dgv_CMNCoalInvestmentcosts.Rows.Add(dgv_CMNCoal.Rows(p).Cells(0).Value)
        Next

        '===== Gas =====
        dgv_CMNGasInvestmentcosts.Rows.Clear()
        For p = 0 To dgv_CMNGas.RowCount - 2
            dgv_CMNGasInvestmentcosts.Rows.Add(dgv_CMNGas.Rows(p).Cells(0).Value)
        Next

        '======================================================== VOM Costs ==================================================

        '===== Coal =====
        dgv_CMNCoalVOMcosts.Rows.Clear()
        For p = 0 To dgv_CMNCoal.RowCount - 2
            dgv_CMNCoalVOMcosts.Rows.Add(dgv_CMNCoal.Rows(p).Cells(0).Value)
        Next

        '===== Gas =====
        dgv_CMNGasVOMcosts.Rows.Clear()
        For p = 0 To dgv_CMNGas.RowCount - 2
            dgv_CMNGasVOMcosts.Rows.Add(dgv_CMNGas.Rows(p).Cells(0).Value)
        Next


        '======================================================= FOM Costs =============================================================

        '===== Coal =====
        dgv_CMNCoalFOMcosts.Rows.Clear()
        For p = 0 To dgv_CMNCoal.RowCount - 2
            dgv_CMNCoalFOMcosts.Rows.Add(dgv_CMNCoal.Rows(p).Cells(0).Value)
        Next

        '===== Gas =====
        dgv_CMNGasFOMcosts.Rows.Clear()
        For p = 0 To dgv_CMNGas.RowCount - 2
            dgv_CMNGasFOMcosts.Rows.Add(dgv_CMNGas.Rows(p).Cells(0).Value)
        Next
        '=============================================== Modular Capacity (Coal & Gas) =================================================

        '===== Coal =====

        dgv_CMCoalModularCapacity.Rows.Clear()
        ' These two tables lack the N of the other new-unit tables in their names, but they are
        ' still filled from the new-unit grids dgv_CMNCoal and dgv_CMNGas.
        For p = 0 To dgv_CMNCoal.RowCount - 2
            dgv_CMCoalModularCapacity.Rows.Add(dgv_CMNCoal.Rows(p).Cells(0).Value)
        Next



        '===== Gas =====

        dgv_CMGasModularCapacity.Rows.Clear()
        For p = 0 To dgv_CMNGas.RowCount - 2
            dgv_CMGasModularCapacity.Rows.Add(dgv_CMNGas.Rows(p).Cells(0).Value)
        Next


        '============================================================ Lifetime (Coal & Gas) 

        '===== Coal =====
        dgv_CMNCoalLifetime.Rows.Clear()
        For p = 0 To dgv_CMNCoal.RowCount - 2
            dgv_CMNCoalLifetime.Rows.Add(dgv_CMNCoal.Rows(p).Cells(0).Value)
        Next

        '===== Gas =====
        dgv_CMNGasLifetime.Rows.Clear()
        For p = 0 To dgv_CMNGas.RowCount - 2
            dgv_CMNGasLifetime.Rows.Add(dgv_CMNGas.Rows(p).Cells(0).Value)
        Next

        '============================================================ Fuel Cost (Gas)

        '===== Gas =====
        dgv_CMNGasFuelCost.Rows.Clear()
        ' A fuel cost table is built only for new gas units; new coal units get no fuel table
        ' here.
        For p = 0 To dgv_CMNGas.RowCount - 2
            dgv_CMNGasFuelCost.Rows.Add(dgv_CMNGas.Rows(p).Cells(0).Value)
        Next


        '======================================================================================================================================================================
        '                               Management of the other Datagridviews : Validation for the other subsystems (not Thermal)
        '=======================================================================================================================================================================

        '========================================================== Investment Costs (All the other subsystems exept the Thermal) ================================================

        '===== Large Hydro =====
        dgv_CMNLargeHydroInvestmentCosts.Rows.Clear()
        ' Hydro, run-of-river, pumping and wind get investment, FOM, VOM and lifetime tables, but
        ' no modular capacity or fuel table.
        For p = 0 To dgv_CMNHydro.RowCount - 2
            dgv_CMNLargeHydroInvestmentCosts.Rows.Add(dgv_CMNHydro.Rows(p).Cells(0).Value)
        Next

        '===== Run-of-river =====
        dgv_CMNRunofriverInvestmentCosts.Rows.Clear()
        For p = 0 To dgv_CMNRunofriver.RowCount - 2
            dgv_CMNRunofriverInvestmentCosts.Rows.Add(dgv_CMNRunofriver.Rows(p).Cells(0).Value)
        Next

        '===== Pumping =====
        dgv_CMNPumpingInvestmentCosts.Rows.Clear()
        For p = 0 To dgv_CMNPumping.RowCount - 2
            dgv_CMNPumpingInvestmentCosts.Rows.Add(dgv_CMNPumping.Rows(p).Cells(0).Value)
        Next

        '===== Wind =====
        dgv_CMNWindInvestmentCosts.Rows.Clear()
        For p = 0 To dgv_CMNWind.RowCount - 2
            dgv_CMNWindInvestmentCosts.Rows.Add(dgv_CMNWind.Rows(p).Cells(0).Value)
        Next


        '================================================================= FOM Costs (Large Hydro, Run-of-river,  pumping & wind) ================================================

        '===== Large Hydro =====
        dgv_CMNLargeHydroFOMCosts.Rows.Clear()
        For p = 0 To dgv_CMNHydro.RowCount - 2
            dgv_CMNLargeHydroFOMCosts.Rows.Add(dgv_CMNHydro.Rows(p).Cells(0).Value)
        Next

        '===== Run-of-river =====
        dgv_CMNRunofriverFOMCosts.Rows.Clear()
        For p = 0 To dgv_CMNRunofriver.RowCount - 2
            dgv_CMNRunofriverFOMCosts.Rows.Add(dgv_CMNRunofriver.Rows(p).Cells(0).Value)
        Next

        '===== Pumping =====
        dgv_CMNPumpingFOMCosts.Rows.Clear()
        For p = 0 To dgv_CMNPumping.RowCount - 2
            dgv_CMNPumpingFOMCosts.Rows.Add(dgv_CMNPumping.Rows(p).Cells(0).Value)
        Next

        '===== Wind =====
        dgv_CMNWindFOMCosts.Rows.Clear()
        For p = 0 To dgv_CMNWind.RowCount - 2
            dgv_CMNWindFOMCosts.Rows.Add(dgv_CMNWind.Rows(p).Cells(0).Value)
        Next

        '================================================================ VOM Costs (Large Hydro, Run-of-river, pumping & wind) ==========================================================

        '===== Large Hydro =====
        dgv_CMNLargeHydroVOMCosts.Rows.Clear()
        For p = 0 To dgv_CMNHydro.RowCount - 2
            dgv_CMNLargeHydroVOMCosts.Rows.Add(dgv_CMNHydro.Rows(p).Cells(0).Value)
        Next

        '===== Run-of river =====
        dgv_CMNRunofriverVOMCosts.Rows.Clear()
        For p = 0 To dgv_CMNRunofriver.RowCount - 2
            dgv_CMNRunofriverVOMCosts.Rows.Add(dgv_CMNRunofriver.Rows(p).Cells(0).Value)
        Next

        '===== Pumping =====
        dgv_CMNPumpingVOMCosts.Rows.Clear()
        For p = 0 To dgv_CMNPumping.RowCount - 2
            dgv_CMNPumpingVOMCosts.Rows.Add(dgv_CMNPumping.Rows(p).Cells(0).Value)
        Next

        '===== Wind =====
        dgv_CMNWindVOMCosts.Rows.Clear()
        For p = 0 To dgv_CMNWind.RowCount - 2
            dgv_CMNWindVOMCosts.Rows.Add(dgv_CMNWind.Rows(p).Cells(0).Value)
        Next

        '================================================================ Lifetime (Large Hydro, Run-of-river, pumping & wind) =======================================================

        '===== Large Hydro =====
        dgv_CMNHydroLifetime.Rows.Clear()
        For p = 0 To dgv_CMNHydro.RowCount - 2
            dgv_CMNHydroLifetime.Rows.Add(dgv_CMNHydro.Rows(p).Cells(0).Value)
        Next

        '===== Run-of-river =====
        dgv_CMNRunofriverLifetime.Rows.Clear()
        For p = 0 To dgv_CMNRunofriver.RowCount - 2
            dgv_CMNRunofriverLifetime.Rows.Add(dgv_CMNRunofriver.Rows(p).Cells(0).Value)
        Next

        '===== Pumping =====
        dgv_CMNPumpingLifetime.Rows.Clear()
        For p = 0 To dgv_CMNPumping.RowCount - 2
            dgv_CMNPumpingLifetime.Rows.Add(dgv_CMNPumping.Rows(p).Cells(0).Value)
        Next

        '===== Wind =====
        dgv_CMNWindLifetime.Rows.Clear()
        For p = 0 To dgv_CMNWind.RowCount - 2
            dgv_CMNWindLifetime.Rows.Add(dgv_CMNWind.Rows(p).Cells(0).Value)
        Next


    End Sub

#End Region

#Region "Units' Validation Clear"

    ''' <summary>
    ''' Each clear button is wired through its Handles clause, not its method name; here the handled
    ''' control is btn_CMNCoalInvestmentCostsClear.
    ''' </summary>
    Private Sub btn_CMCoalInvestmentCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNCoalInvestmentCostsClear.Click
        ' "Coal Investment Costs Clear" button clears the Datagridview inside it's name (btn_CMCoalInvestmentCostsClear= dgv_CMNCoalInvestmentcosts

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNCoalInvestmentcosts)

    End Sub
    Private Sub btn_CMGasInvestmentCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNGasInvestmentCostsClear.Click
        ' "Gas Investment Costs Clear" button clears the Datagridview inside it's name (btn_CMGasInvestmentCostsClear= dgv_CMNGasInvestmentcosts

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNGasInvestmentcosts)

    End Sub
    '===============================================================================================================================
    Private Sub btn_CMHydroInvestmentCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNHydroInvestmentCostsClear.Click
        ' "Large hydro Investment Costs Clear" button clears the Datagridview inside it's name (btn_CMHydroInvestmentCostsClear= dgv_CMNLargeHydroInvestmentCosts

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNLargeHydroInvestmentCosts)

    End Sub

    Private Sub btn_CMRunofriverInvestmentCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNRunofriverInvestmentCostsClear.Click
        ' "Run-of-river Investment Costs Clear" button clears the Datagridview inside it's name (btn_CMRunofriverInvestmentCostsClear= dgv_CMNRunofriverInvestmentCosts

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNRunofriverInvestmentCosts)

    End Sub

    Private Sub btn_CMPumpingInvestmentCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNPumpingInvestmentCostsClear.Click
        ' "Pumping Investment Costs Clear" button clears the Datagridview inside it's name (btn_CMPumpingInvestmentCostsClear= dgv_CMNPumpingInvestmentCosts

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNPumpingInvestmentCosts)

    End Sub

    Private Sub btn_CMWindInvestmentCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNWindInvestmentCostsClear.Click
        ' "Wind Investment Costs Clear" button clears the Datagridview inside it's name (btn_CMWindInvestmentCostsClear= dgv_CMNWindInvestmentCosts

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNWindInvestmentCosts)

    End Sub

    '========================================================================================================================================================
    Private Sub btn_CMCoalOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNCoalFOMCostsClear.Click
        ' "Coal FOM Costs Clear" button clears the Datagridview inside it's name (btn_CMCoalOMCostsClear= dgv_CMNCoalFOMcosts

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNCoalFOMcosts)

    End Sub

    Private Sub btn_CMGasOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNGasFOMCostsClear.Click
        ' "Gas FOM Costs Clear" button clears the Datagridview inside it's name (btn_CMGasOMCostsClear= dgv_CMNGasFOMcosts

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNGasFOMcosts)

    End Sub
    '==========================================================================================================================================================
    Private Sub btn_CMHydroFOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNHydroFOMCostsClear.Click
        ' "Large hydro FOM Costs Clear" button clears the Datagridview inside it's name (btn_CMHydroFOMCostsClear= dgv_CMNLargeHydroFOMCosts)

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNLargeHydroFOMCosts)
    End Sub

    Private Sub btn_CMRunofriverFOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNRunofriverFOMCostsClear.Click
        ' "run-of-river hydro FOM Costs Clear" button clears the Datagridview inside it's name (btn_CMRunofriverFOMCostsClear= dgv_CMNRunofriverFOMCosts)

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNRunofriverFOMCosts)
    End Sub

    Private Sub btn_CMPumpingFOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNPumpingFOMCostsClear.Click
        ' "pumped storage hydro FOM Costs Clear" button clears the Datagridview inside it's name (btn_CMPumpingFOMCostsClear= dgv_CMNPumpingFOMCosts)

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNPumpingFOMCosts)
    End Sub

    Private Sub btn_CMWindFOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNWindFOMCostsClear.Click
        ' "Wind FOM Costs Clear" button clears the Datagridview inside it's name (btn_CMWindFOMCostsClear= dgv_CMNWindFOMCosts)

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNWindFOMCosts)
    End Sub

    '=============================================================================================================================================================

    Private Sub btn_CMHydroVOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNHydroVOMCostsClear.Click
        ' "Large hydro VOM Costs Clear" button clears the Datagridview inside it's name (btn_CMHydroVOMCostsClear= dgv_CMNLargeHydroVOMCosts)

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNLargeHydroVOMCosts)
    End Sub

    Private Sub btn_CMPumpingVOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNPumpingVOMCostsClear.Click
        ' "pumped storage hydro VOM Costs Clear" button clears the Datagridview inside it's name (btn_CMPumpingVOMCostsClear= dgv_CMNPumpingVOMCosts)

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNPumpingVOMCosts)
    End Sub


    Private Sub btn_CMRunofriverVOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNRunofriverVOMCostsClear.Click
        ' "Run-of-river hydro VOM Costs Clear" button clears the Datagridview inside it's name (btn_CMRunofriverVOMCostsClear= dgv_CMNRunofriverVOMCosts)

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNRunofriverVOMCosts)
    End Sub


    Private Sub btn_CMWindVOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNWindVOMCostsClear.Click
        ' "Wind VOM Costs Clear" button clears the Datagridview inside it's name (btn_CMWindVOMCostsClear= dgv_CMNWindVOMCosts)

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNWindVOMCosts)

    End Sub
#Region "VOM Costs"


    Private Sub btn_CMCoalVOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNCoalVOMCostsClear.Click
        ' "Coal new units VOM Costs Clear" button clears the Datagridview inside it's name (btn_CMCoalVOMCostsClear= dgv_CMNCoalVOMcosts

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNCoalVOMcosts)
    End Sub

    Private Sub btn_CMGasVOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMNGasVOMCostsClear.Click
        ' "Gas new units VOM Costs Clear" button clears the Datagridview inside it's name (btn_CMGasVOMCostsClear= dgv_CMNGasVOMcosts

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMNGasVOMcosts)
    End Sub

#End Region
    ''' <summary>
    ''' The existing-unit VOM tables cleared here are the ones the existing-units validation and the
    ''' CellLeave handlers rebuild, so a later validation or cell leave refills their name rows.
    ''' </summary>
    Private Sub btn_CMECoalVOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMECoalVOMCostsClear.Click
        ' "Coal existent units VOM Costs Clear" button clears the Datagridview inside it's name (btn_CMECoalVOMCostsClear = dgv_CMECoalVOMcosts

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMECoalVOMcosts)
    End Sub

    Private Sub btn_CMEGasVOMCostsClear_Click(sender As Object, e As EventArgs) Handles btn_CMEGasVOMCostsClear.Click
        ' "Gas existent units VOM Costs Clear" button clears the Datagridview inside it's name (btn_CMEGasVOMCostsClear= dgv_CMEGasVOMcosts

        DatagridviewClear.Datagridview_ColumnClear(dgv_CMEGasVOMcosts)
    End Sub

#End Region

#Region "VOM cost copies"

    ''' <summary>
    ''' This runs each time the user leaves any cell of the existing coal grid, so the VOM table is
    ''' rebuilt on every move; each unit that stays keeps the VOM value entered for it.
    ''' </summary>
    Private Sub dgv_CMECoal_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_CMECoal.CellLeave
        ' delimits the rows in which dgv_CMECoalVOMcosts will be added
        With dgv_CMECoal
            Dim vom = Datagridview_ValuesByName(dgv_CMECoalVOMcosts)
            'Clear rows'contents to update them constantly and dynamically
            dgv_CMECoalVOMcosts.Rows.Clear()
            ' Unlike the validation button, this loop runs to the last row but skips the new-row
            ' entry line, so the VOM table gets one row per unit and no row for that placeholder.
            For i = 0 To dgv_CMECoal.Rows.Count - 1
                If Not dgv_CMECoal.Rows(i).IsNewRow Then dgv_CMECoalVOMcosts.Rows.Add(dgv_CMECoal.Rows(i).Cells(0).Value, vom(dgv_CMECoal.Rows(i).Cells(0).Value))


            Next
        End With

    End Sub


    Private Sub dgv_CMEGas_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_CMEGas.CellLeave
        ' delimits the rows in which dgv_CMEGasVOMcosts will be added
        With dgv_CMEGas

            Dim vom = Datagridview_ValuesByName(dgv_CMEGasVOMcosts), combustivel = Datagridview_ValuesByName(dgv_CMEGasFuelCost)
            'Clear rows'contents to update them constantly and dynamically
            dgv_CMEGasVOMcosts.Rows.Clear()
            ' Both gas tables are cleared and refilled together, so they keep one row per unit
            ' of the grid, without the new-row entry line.
            dgv_CMEGasFuelCost.Rows.Clear()
            For i = 0 To dgv_CMEGas.Rows.Count - 1
                If dgv_CMEGas.Rows(i).IsNewRow Then Continue For
                dgv_CMEGasVOMcosts.Rows.Add(dgv_CMEGas.Rows(i).Cells(0).Value, vom(dgv_CMEGas.Rows(i).Cells(0).Value))
                dgv_CMEGasFuelCost.Rows.Add(dgv_CMEGas.Rows(i).Cells(0).Value, combustivel(dgv_CMEGas.Rows(i).Cells(0).Value))
            Next
        End With

    End Sub
#End Region


#Region "VOM cost copies"


    Private Sub dgv_CMNCoal_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_CMNCoal.CellLeave

    End Sub


#End Region

#End Region

End Class
