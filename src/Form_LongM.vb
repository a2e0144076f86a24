' Windows Forms screen that collects the inputs for the long-term model and keeps its grids in
' step with the planning horizon set by the two numeric controls NumericLMHorizonStart and
' NumericLMHorizonEnd. On load it locks label columns, fills the fixed month-hour table, seeds the
' fixed unit-set names and builds one row per horizon year, using the imported horizon helpers for
' most grids. Changing the end year rebuilds the correction-year table in place and passes the
' other yearly and monthly grids to the end-change helpers. Both back buttons ask for confirmation
' before returning to the main menu and closing this form.
Imports System.Data.SqlClient
Imports System.Math
Imports Aplicação_gráfica.changetextfunctions
Imports Aplicação_gráfica.HorizonTime
Imports Aplicação_gráfica.LongM_Validation
Imports Aplicação_gráfica.freezecolumns


Partial Public Class Form_LongM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows a fixed help message about naming the existing-units set; it reads and changes no form
    ''' state.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MsgBox("Please choose a name (per technology) to add to the existent units set. For example ''coal'' for all your existent coal thermal power units", MsgBoxStyle.Information, "Info")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MsgBox("Please choose a name (per technology) to add to the new units set. For example ''coal_a'' for all your new coal thermal power units", MsgBoxStyle.Information, "Info")
    End Sub

    ''' <summary>
    ''' Only OK leaves the form; the main menu is shown before this form closes, so the application
    ''' keeps a visible window.
    ''' </summary>
    Private Sub btn_LMtab1back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_LMtab1back.Click
        Select Case MsgBox("All inserted data will be lost. Do you want to proceed to MainMenu?", MsgBoxStyle.OkCancel, "Return MainMenu")

            Case MsgBoxResult.Ok
                Form_MainMenu.Show()
                Me.Close()

            Case MsgBoxResult.Cancel
                Me.Focus()

        End Select

    End Sub

    ''' <summary>
    ''' Sets up every grid for the horizon currently in the numeric controls; later end-year changes
    ''' adjust these grids and do not rebuild them.
    ''' </summary>
    Private Sub Form_LongM_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        TextBox17.Visible = False
        Label55.Visible = False
        btn_LMInflowsImport.Visible = False
        TextBox1.ReadOnly = True
        dgv_LMAllUnits.ReadOnly = True
        dgv_LMAnnualDemand.ReadOnly = True
        btn_LMAllUnitsSave.Enabled = False

        ' Column 0 of these grids holds the row label (a unit name or a year), so only the value
        ' columns stay editable.
        dgv_LMAllExistentHydroUnits.Columns(0).ReadOnly = True
        dgv_LMFOeMCosts.Columns(0).ReadOnly = True
        dgv_LMVOeMCosts.Columns(0).ReadOnly = True
        dgv_LMCO2Costs.Columns(0).ReadOnly = True
        dgv_LMFuelCosts.Columns(0).ReadOnly = True
        dgv_LMlifetimeYears.Columns(0).ReadOnly = True
        dgv_LMModularCapacity.Columns(0).ReadOnly = True
        dgv_LMInvestmentCosts.Columns(0).ReadOnly = True

        ' Each month's hours are its day count times 24, e.g. 31 × 24 = 744 and 28 × 24 = 672, so
        ' February is fixed at a non-leap year.
        dgv_LMMonthHours.ReadOnly = True
        dgv_LMMonthHours.Rows.Add("January", "744")
        dgv_LMMonthHours.Rows.Add("February", "672")
        dgv_LMMonthHours.Rows.Add("March", "744")
        dgv_LMMonthHours.Rows.Add("April", "720")
        dgv_LMMonthHours.Rows.Add("May", "744")
        dgv_LMMonthHours.Rows.Add("June", "720")
        dgv_LMMonthHours.Rows.Add("July", "744")
        dgv_LMMonthHours.Rows.Add("August", "744")
        dgv_LMMonthHours.Rows.Add("September", "720")
        dgv_LMMonthHours.Rows.Add("October", "744")
        dgv_LMMonthHours.Rows.Add("November", "720")
        dgv_LMMonthHours.Rows.Add("December", "744")

        txt_LMEmissionsChoice.Enabled = False

        ' NumericUpDown.Value is a Decimal; it is held here as a String and converted back to a
        ' number by the subtraction and the For bounds below.
        Dim lm_horizon_start As String = NumericLMHorizonStart.Value
        Dim lm_horizon_end As String = NumericLMHorizonEnd.Value
        Dim lm_horizon_years As Integer = 0

        ' The horizon counts both ends, e.g. 2020 to 2030 gives 2030 − 2020 + 1 = 11 years.
        lm_horizon_years = lm_horizon_end - lm_horizon_start + 1
        TextBox1.Text = lm_horizon_years

        txt_LMReferenceMargin.ReadOnly = True
        ' Copies the margin result from the default instance of the reference-margin form; if that
        ' box has not been filled, this box is left empty.
        txt_LMReferenceMargin.Text = Form_ReferenceMargin.txt_LMReferenceMarginSolution.Text

        dgv_LMCorrYears.Rows.Clear()
        dgv_LMCorrYears.ReadOnly = True

        '''''' HORIZON TIME CHANGE ''''''
        Call horizon_time_change(dgv_LMPeakLoad, NumericLMHorizonStart, NumericLMHorizonEnd)

        Call horizon_time_change(dgv_LMSRPInstalledPower, NumericLMHorizonStart, NumericLMHorizonEnd)

        Call horizon_time_change(dgv_LMAnnualDemand, NumericLMHorizonStart, NumericLMHorizonEnd)

        ' Built inline with only a Year column and one row per horizon year; the value columns are
        ' added elsewhere.
        With dgv_LMAllInstalledCapacity
            .Columns.Clear()
            .Columns.Add("Years", "Year")
            For i As Integer = lm_horizon_start To lm_horizon_end
                dgv_LMAllInstalledCapacity.Rows.Add(CStr(i))
            Next
        End With

        With dgv_LMFuelCosts
            .Columns.Clear()
            .Columns.Add("Years", "Year")
            ' Columns.Clear dropped the column that was locked earlier in Load, so the new Year
            ' column has to be made read-only again here.
            .Columns(0).ReadOnly = True
            For i As Integer = lm_horizon_start To lm_horizon_end
                dgv_LMFuelCosts.Rows.Add(CStr(i))
            Next
        End With

        ' The monthly grids use the monthly variant of the horizon helper with the same start and
        ' end bounds.
        Call monthlyhorizon_time_change(dgv_LMInflows, NumericLMHorizonStart, NumericLMHorizonEnd)

        Call monthlyhorizon_time_change(dgv_LMDemand, NumericLMHorizonStart, NumericLMHorizonEnd)

        Call monthlyhorizon_time_change(dgv_LMSRP, NumericLMHorizonStart, NumericLMHorizonEnd)

        ' The correction index is the year's position in the horizon, e.g. with start 2020 the
        ' year 2023 gets 2023 − 2020 + 1 = 4.
        With dgv_LMCorrYears
            .Columns.Clear()
            .Columns.Add("Years", "Year")
            .Columns.Add("CorrectionIndex", "Correction Index")
            Dim correctionyear_horizonstart As Integer = lm_horizon_start
            For i As Integer = lm_horizon_start To lm_horizon_end
                dgv_LMCorrYears.Rows.Add(i, (i - correctionyear_horizonstart + 1))
            Next
        End With


        ' The unit-set names are fixed labels, and the grids they fill are made read-only so those
        ' names cannot be edited.
        dgv_LMNewPumpUnits.Rows.Add("nlhydro_pumping")
        dgv_LMExistentPumpUnits.Rows.Add("elhydro_pumping")
        dgv_LMNewPumpUnits.ReadOnly = True
        dgv_LMExistentPumpUnits.ReadOnly = True

        dgv_LMAllHydroUnitsReservoir.Rows.Add("nlhydro")
        dgv_LMAllHydroUnitsReservoir.Rows.Add("elhydro")
        dgv_LMPumpUnits.Rows.Add("nlhydro_pumping")
        dgv_LMPumpUnits.Rows.Add("elhydro_pumping")
        dgv_LMNewHydroUnitsReservoir.Rows.Add("nlhydro")
        dgv_LMExistentHydroUnitsReservoir.Rows.Add("elhydro")
        dgv_LMNewHydroUnits.Rows.Add("nlhydro")
        dgv_LMNewHydroUnits.Rows.Add("nlhydro_fa")
        dgv_LMNewHydroUnits.ReadOnly = True
        dgv_LMExistentHydroUnits.Rows.Add("elhydro")
        dgv_LMExistentHydroUnits.Rows.Add("elhydro_fa")
        dgv_LMExistentHydroUnits.ReadOnly = True

        dgv_LMExistentWindUnits.Rows.Add("Wind")
        dgv_LMNewWindUnits.Rows.Add("Onshore")
        dgv_LMNewWindUnits.Rows.Add("Offshore")

        dgv_LMNewWindUnits.ReadOnly = True
        dgv_LMExistentWindUnits.ReadOnly = True

        ' The cancel options start selected, and the wind option panel starts hidden, until the
        ' user picks a variation.
        rdb_LMEmissionsVCancel.Checked = True

        dgv_LMPumpingCosts.Rows.Add("nlhydro_pumping")
        dgv_LMPumpingCosts.Rows.Add("elhydro_pumping")

        rb_LMWindVariationCancel.Checked = True
        rb_LMOffshore.Checked = False
        rb_LMOnshore.Checked = False
        rb_LMOnshoreOffshore.Checked = False
        Panel22.Visible = False

        ' These widths need the horizon helper above to have left at least two columns in each
        ' grid, or indexing column 1 fails.
        dgv_LMPeakLoad.Columns(0).Width = 112
        dgv_LMPeakLoad.Columns(1).Width = 112

        dgv_LMSRPInstalledPower.Columns(0).Width = 110
        dgv_LMSRPInstalledPower.Columns(1).Width = 113

        ' Import buttons start hidden; nothing in this file shows them again.
        btn_LMDemandImport.Visible = False
        btn_LMSRPImport.Visible = False
        btn_LMInstalledCapacityImport.Visible = False
        btn_LMFuelCostsImport.Visible = False
        btn_LMMonthlyAvailabilityImport.Visible = False

    End Sub

    Private Sub btn_LMtab2back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_LMtab2back.Click
        Select Case MsgBox("All inserted data will be lost. Do you want to proceed to MainMenu?", MsgBoxStyle.OkCancel, "Return MainMenu")

            Case MsgBoxResult.Ok
                Form_MainMenu.Show()
                Me.Close()

            Case MsgBoxResult.Cancel
                Me.Focus()

        End Select

    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MsgBox("Production of small renewable power units. Large hydropower and wind power units are not considered", MsgBoxStyle.Information, "Info")
    End Sub

    ''' <summary>
    ''' Rebuilds the year count and the correction table from both bounds, then passes only the end
    ''' control to the helpers for the other grids.
    ''' </summary>
    Private Sub NumericLMHorizonEnd_ValueChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles NumericLMHorizonEnd.ValueChanged

        Dim lm_horizon_start As Integer = Convert.ToInt32(NumericLMHorizonStart.Value)
        Dim lm_horizon_end As Integer = Convert.ToInt32(NumericLMHorizonEnd.Value)

        ' Rows are cleared before the columns are replaced, so no old year rows remain under the
        ' new headers.
        dgv_LMCorrYears.Rows.Clear()
        Dim lm_horizon_years As Integer = 0
        ' If the end year is set below the start, the count goes to zero or below, e.g. 2030 to
        ' 2028 gives −1, and the loop below adds no rows.
        lm_horizon_years = lm_horizon_end - lm_horizon_start + 1
        TextBox1.Text = lm_horizon_years

        With dgv_LMCorrYears
            .Columns.Clear()
            .Columns.Add("Years", "Year")
            .Columns.Add("CorrectionIndex", "Correction Index")
            Dim correctionyear_horizonstart As Integer = lm_horizon_start
            For i = lm_horizon_start To lm_horizon_end
                dgv_LMCorrYears.Rows.Add(i, (i - correctionyear_horizonstart + 1))
            Next
        End With

        ''''''' HORIZON TIME CHANGE '''''''''

        Call numericend_change(dgv_LMAnnualDemand, NumericLMHorizonEnd)

        ' Peak load and installed small-renewable power are yearly grids, and the last three calls
        ' handle the monthly grids with the monthly end helper.
        Call numericend_change(dgv_LMPeakLoad, NumericLMHorizonEnd)

        Call numericend_change(dgv_LMSRPInstalledPower, NumericLMHorizonEnd)

        Call monthlynumericend_change(dgv_LMInflows, NumericLMHorizonEnd)

        Call monthlynumericend_change(dgv_LMDemand, NumericLMHorizonEnd)

        Call monthlynumericend_change(dgv_LMSRP, NumericLMHorizonEnd)
    End Sub

End Class
