' Keeps the long-term model's input grids in step with the planning horizon and the unit lists.
' Changing the horizon start rebuilds the year and correction-index table, passes the new start to
' HorizonTime for six annual and monthly grids, and copies it into txt_LMSubt. Leaving TabPage1
' rebuilds the monthly availability, installed capacity and fuel cost grids. Their rows are the
' month names or the horizon years, and each later unit row adds one column headed by that unit's
' first cell. A button shows a notice and then opens Form_ReferenceMargin.
Partial Public Class Form_LongM
    Inherits System.Windows.Forms.Form

    Private Sub NumericLMHorizonStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericLMHorizonStart.ValueChanged

        ' The values pass through String and are converted back to numbers implicitly in the
        ' subtraction and in the For bounds.
        Dim HorStart As String = NumericLMHorizonStart.Value
        Dim HorEnd As String = NumericLMHorizonEnd.Value
        Dim k As Integer
        Dim NYears As Integer = 0

        dgv_LMCorrYears.Rows.Clear()

        ' Years are counted inclusively: start 2020 and end 2024 give 5. If the end is before the
        ' start, the count is zero or negative and the loop below adds no rows.
        NYears = HorEnd - HorStart + 1
        TextBox1.Text = NYears

        Dim FirstYear As Integer

        With dgv_LMCorrYears
            dgv_LMCorrYears.Columns.Clear()
            dgv_LMCorrYears.Columns.Add("Years", "Year")
            dgv_LMCorrYears.Columns.Add("CorrectionIndex", "Correction Index")

            FirstYear = HorStart

            For k = HorStart To HorEnd
                ' The correction index is the 1-based position in the horizon, so 2020..2024 gives
                ' rows (2020,1) through (2024,5).
                dgv_LMCorrYears.Rows.Add(k, k - FirstYear + 1)
            Next
        End With

        ' Annual grids and monthly grids go to different HorizonTime helpers, and each helper is
        ' given the start control.
        HorizonTime.numericstart_change(dgv_LMAnnualDemand, NumericLMHorizonStart)
        HorizonTime.numericstart_change(dgv_LMPeakLoad, NumericLMHorizonStart)
        HorizonTime.numericstart_change(dgv_LMSRPInstalledPower, NumericLMHorizonStart)
        HorizonTime.monthlynumericstart_change(dgv_LMInflows, NumericLMHorizonStart)
        HorizonTime.monthlynumericstart_change(dgv_LMDemand, NumericLMHorizonStart)
        HorizonTime.monthlynumericstart_change(dgv_LMSRP, NumericLMHorizonStart)

        Me.txt_LMSubt.Text = NumericLMHorizonStart.Value

    End Sub

    Private Sub btn_LMReferenceMargin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LMReferenceMargin.Click

        MsgBox("For the Reference Margin calculation, data for a reference year must be used", MsgBoxStyle.Information, "Info.")
        ' The notice is modal, so the reference margin form opens only after the notice is
        ' dismissed.
        Form_ReferenceMargin.Show()

    End Sub

    Private Sub TabPage1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Leave

        Dim j As Integer
        Dim t As Integer

        ' Each grid is rebuilt in its own Try with an empty Catch. An exception in one grid leaves
        ' that grid partly built, but the later grids are still rebuilt.
        Try
            '//dgv_LMMonthAvailability//

            With dgv_LMMonthAvailability
                dgv_LMMonthAvailability.Columns.Clear()

                ' Pass j=0 adds the Month column and twelve month rows. Each later j adds a column
                ' headed by the first cell of unit row j-1, so the last unit row gets no column,
                ' and an empty unit grid leaves this grid empty.
                For j = 0 To dgv_LMAllUnits.Rows.Count - 1

                    If j = 0 Then
                        .Columns.Add("Month", "Month")

                        .Rows.Add({"January"})
                        .Rows.Add({"February"})
                        .Rows.Add({"March"})
                        .Rows.Add({"April"})
                        .Rows.Add({"May"})
                        .Rows.Add({"June"})
                        .Rows.Add({"July"})
                        .Rows.Add({"August"})
                        .Rows.Add({"September"})
                        .Rows.Add({"October"})
                        .Rows.Add({"November"})
                        .Rows.Add({"December"})
                    ElseIf j > 0 Then
                        ' The subtraction binds before &, so the column name is the last row's
                        ' first cell followed by RowCount - 1, and that name is the same for every
                        ' added column.
                        dgv_LMMonthAvailability.Columns.Add(dgv_LMAllUnits.Rows(dgv_LMAllUnits.RowCount - 1).Cells(0).Value & dgv_LMAllUnits.RowCount - 1, dgv_LMAllUnits.Rows(j - 1).Cells(0).Value)
                    End If

                Next

            End With

        Catch ex As Exception

        End Try

        Dim i As Integer
        Dim newstringyearsstart As String
        Dim newstringyearsend As String

        newstringyearsstart = NumericLMHorizonStart.Value
        newstringyearsend = NumericLMHorizonEnd.Value

        Try

            '//dgv_LMAllInstalledCapacity//

            With dgv_LMAllInstalledCapacity
                dgv_LMAllInstalledCapacity.Columns.Clear()

                ' The same pattern runs over existing units. With a 2020–2022 horizon and three
                ' unit rows, this gives Year rows 2020, 2021 and 2022 and columns for unit rows 0
                ' and 1.
                For i = 0 To dgv_LMExistentUnits.Rows.Count - 1

                    If i = 0 Then
                        With dgv_LMAllInstalledCapacity
                            dgv_LMAllInstalledCapacity.Columns.Add("Years", "Year")

                            For t = newstringyearsstart To newstringyearsend
                                dgv_LMAllInstalledCapacity.Rows.Add(New String() {t})
                            Next
                        End With

                    ElseIf i > 0 Then
                        dgv_LMAllInstalledCapacity.Columns.Add(dgv_LMExistentUnits.Rows(dgv_LMExistentUnits.RowCount - 1).Cells(0).Value & dgv_LMExistentUnits.RowCount - 1, dgv_LMExistentUnits.Rows(i - 1).Cells(0).Value)
                    End If

                Next

            End With

        Catch ex As Exception

        End Try

        Try

            '//dgv_LMFuelCosts//

            With dgv_LMFuelCosts
                dgv_LMFuelCosts.Columns.Clear()

                ' This grid takes its columns from all units, as the availability grid does, but
                ' has one row per horizon year, as the capacity grid does.
                For x = 0 To dgv_LMAllUnits.Rows.Count - 1

                    If x = 0 Then
                        With dgv_LMFuelCosts
                            dgv_LMFuelCosts.Columns.Add("Years", "Year")

                            For t = newstringyearsstart To newstringyearsend
                                dgv_LMFuelCosts.Rows.Add(New String() {t})
                            Next
                        End With

                    ElseIf x > 0 Then

                        dgv_LMFuelCosts.Columns.Add(dgv_LMAllUnits.Rows(dgv_LMAllUnits.RowCount - 1).Cells(0).Value & dgv_LMAllUnits.RowCount - 1, dgv_LMAllUnits.Rows(x - 1).Cells(0).Value)

                    End If
                Next
            End With

        Catch ex As Exception

        End Try

    End Sub

End Class
