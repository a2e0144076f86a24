' Rebuilds a set of target grids on the form by copying unit names out of eight source grids: new
' and existing thermal, hydro, wind and pump units. Each target grid is cleared and seeded with
' one group through Rows.Add. Further groups are then placed with Rows.Insert at an index counted
' back from the end, and that index moves one step further back for each later group. Two grids
' get one column per unit instead of rows, taking their headers from row lists built earlier in
' the same handler, so those lists must be filled before the column steps run. The handler ends by
' listing new thermal units in the modular capacity grid.
Imports System.Data.OleDb

Partial Public Class Form_LongM
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Thermal unit names are read from column 1 of their grids; every other kind is read from
    ''' column 0.
    ''' </summary>
    Private Sub btn_LMAllUnitsValidate_Click(sender As Object, e As EventArgs) Handles btn_LMAllUnitsValidate.Click

        ' Shown on every click, before any grid is touched.
        MsgBox("Please, pay attention that consideration of new power units or any alteration to those already inserted requires new validation.", MsgBoxStyle.Information)


        ' Group order here is new thermal, new hydro, new wind and new pump, then existing
        ' thermal, hydro, wind and pump; the k-th inserted group goes to RowCount - k.
        dgv_LMAllUnits.Rows.Clear()
        ' This loop runs to RowCount - 1 and covers every source row, while the other loops into
        ' this grid stop at RowCount - 2 and so leave out each source grid's last row.
        For linha = 0 To dgv_LMNewThermalUnits.RowCount - 1

            dgv_LMAllUnits.Rows.Add(dgv_LMNewThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMNewHydroUnits.RowCount - 2

            ' RowCount - 1 is re-read on each pass. With a trailing new-row entry counted in
            ' RowCount, each hydro name therefore lands just before that entry, after all rows
            ' added so far. If the grid holds no rows the index is -1 and Insert throws; no Try
            ' covers these loops, so the handler would stop there.
            dgv_LMAllUnits.Rows.Insert(dgv_LMAllUnits.RowCount - 1, dgv_LMNewHydroUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMNewWindUnits.RowCount - 2

            ' Earlier groups stay in place while the offset grows, so each group lands before the
            ' trailing rows of the previous ones. With a new-row entry: T1,T2 give [T1,T2,*] and
            ' H1,H2 give [T1,T2,H1,H2,*]. W1 then goes to index 5 - 2 = 3, giving
            ' [T1,T2,H1,W1,H2,*], and W2 goes to 6 - 2 = 4, giving [T1,T2,H1,W1,W2,H2,*].
            dgv_LMAllUnits.Rows.Insert(dgv_LMAllUnits.RowCount - 2, dgv_LMNewWindUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMNewPumpUnits.RowCount - 2

            dgv_LMAllUnits.Rows.Insert(dgv_LMAllUnits.RowCount - 3, dgv_LMNewPumpUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentThermalUnits.RowCount - 2

            dgv_LMAllUnits.Rows.Insert(dgv_LMAllUnits.RowCount - 4, dgv_LMExistentThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMExistentHydroUnits.RowCount - 2

            dgv_LMAllUnits.Rows.Insert(dgv_LMAllUnits.RowCount - 5, dgv_LMExistentHydroUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentWindUnits.RowCount - 2

            dgv_LMAllUnits.Rows.Insert(dgv_LMAllUnits.RowCount - 6, dgv_LMExistentWindUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentPumpUnits.RowCount - 2

            dgv_LMAllUnits.Rows.Insert(dgv_LMAllUnits.RowCount - 7, dgv_LMExistentPumpUnits.Rows(linha).Cells(0).Value)

        Next

        ' New units only, with insert offsets starting at 2, so the first hydro row already goes
        ' before the last thermal row; for example [T1,T2,*] with RowCount 3 puts H1 at index 1,
        ' giving [T1,H1,T2,*]. This grid is cleared and refilled the same way further down, and
        ' that later fill is what remains.
        dgv_LMNewUnits.Rows.Clear()
        For linha = 0 To dgv_LMNewThermalUnits.RowCount - 1

            dgv_LMNewUnits.Rows.Add(dgv_LMNewThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMNewHydroUnits.RowCount - 1

            dgv_LMNewUnits.Rows.Insert(dgv_LMNewUnits.RowCount - 2, dgv_LMNewHydroUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMNewWindUnits.RowCount - 1

            dgv_LMNewUnits.Rows.Insert(dgv_LMNewUnits.RowCount - 3, dgv_LMNewWindUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMNewPumpUnits.RowCount - 1

            dgv_LMNewUnits.Rows.Insert(dgv_LMNewUnits.RowCount - 4, dgv_LMNewPumpUnits.Rows(linha).Cells(0).Value)

        Next

        ' Existing units only, with every loop skipping its source's last row. The column step for
        ' dgv_LMAllInstalledCapacity reads this grid, so it must be filled before that step.
        dgv_LMExistentUnits.Rows.Clear()
        For linha = 0 To dgv_LMExistentThermalUnits.RowCount - 2

            dgv_LMExistentUnits.Rows.Add(dgv_LMExistentThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMExistentHydroUnits.RowCount - 2

            dgv_LMExistentUnits.Rows.Insert(dgv_LMExistentUnits.RowCount - 1, dgv_LMExistentHydroUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentWindUnits.RowCount - 2

            dgv_LMExistentUnits.Rows.Insert(dgv_LMExistentUnits.RowCount - 2, dgv_LMExistentWindUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentPumpUnits.RowCount - 2

            dgv_LMExistentUnits.Rows.Insert(dgv_LMExistentUnits.RowCount - 3, dgv_LMExistentPumpUnits.Rows(linha).Cells(0).Value)

        Next

        ' All eight groups, each loop covering every source row. Unlike dgv_LMAllUnits, the group
        ' order is new thermal, hydro and wind, then existing thermal, hydro and wind, then new
        ' pump and existing pump, with offsets 1 to 7.
        dgv_LMVOeMCosts.Rows.Clear()
        For linha = 0 To dgv_LMNewThermalUnits.RowCount - 1

            dgv_LMVOeMCosts.Rows.Add(dgv_LMNewThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMNewHydroUnits.RowCount - 1

            dgv_LMVOeMCosts.Rows.Insert(dgv_LMVOeMCosts.RowCount - 1, dgv_LMNewHydroUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMNewWindUnits.RowCount - 1

            dgv_LMVOeMCosts.Rows.Insert(dgv_LMVOeMCosts.RowCount - 2, dgv_LMNewWindUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentThermalUnits.RowCount - 1

            dgv_LMVOeMCosts.Rows.Insert(dgv_LMVOeMCosts.RowCount - 3, dgv_LMExistentThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMExistentHydroUnits.RowCount - 1

            dgv_LMVOeMCosts.Rows.Insert(dgv_LMVOeMCosts.RowCount - 4, dgv_LMExistentHydroUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentWindUnits.RowCount - 1

            dgv_LMVOeMCosts.Rows.Insert(dgv_LMVOeMCosts.RowCount - 5, dgv_LMExistentWindUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMNewPumpUnits.RowCount - 1

            dgv_LMVOeMCosts.Rows.Insert(dgv_LMVOeMCosts.RowCount - 6, dgv_LMNewPumpUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentPumpUnits.RowCount - 1

            dgv_LMVOeMCosts.Rows.Insert(dgv_LMVOeMCosts.RowCount - 7, dgv_LMExistentPumpUnits.Rows(linha).Cells(0).Value)

        Next

        'CO2 Costs

        dgv_LMCO2Costs.Rows.Clear()
        ' Same sources, group order and offsets as the dgv_LMVOeMCosts fill above, so both grids
        ' list units in the same order; change them together.
        For linha = 0 To dgv_LMNewThermalUnits.RowCount - 1

            dgv_LMCO2Costs.Rows.Add(dgv_LMNewThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMNewHydroUnits.RowCount - 1

            dgv_LMCO2Costs.Rows.Insert(dgv_LMCO2Costs.RowCount - 1, dgv_LMNewHydroUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMNewWindUnits.RowCount - 1

            dgv_LMCO2Costs.Rows.Insert(dgv_LMCO2Costs.RowCount - 2, dgv_LMNewWindUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentThermalUnits.RowCount - 1

            dgv_LMCO2Costs.Rows.Insert(dgv_LMCO2Costs.RowCount - 3, dgv_LMExistentThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMExistentHydroUnits.RowCount - 1

            dgv_LMCO2Costs.Rows.Insert(dgv_LMCO2Costs.RowCount - 4, dgv_LMExistentHydroUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentWindUnits.RowCount - 1

            dgv_LMCO2Costs.Rows.Insert(dgv_LMCO2Costs.RowCount - 5, dgv_LMExistentWindUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMNewPumpUnits.RowCount - 1

            dgv_LMCO2Costs.Rows.Insert(dgv_LMCO2Costs.RowCount - 6, dgv_LMNewPumpUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentPumpUnits.RowCount - 1

            dgv_LMCO2Costs.Rows.Insert(dgv_LMCO2Costs.RowCount - 7, dgv_LMExistentPumpUnits.Rows(linha).Cells(0).Value)

        Next

        'Variables to calculate the modular flat costs calculations
        dgv_LMAllNewHydroUnits.Rows.Clear()
        ' Combines new hydro and new pump units. Pump names go at RowCount - 1, which places them
        ' after the hydro rows when a trailing new-row entry is present.
        For linha = 0 To dgv_LMNewHydroUnits.RowCount - 1

            dgv_LMAllNewHydroUnits.Rows.Add(dgv_LMNewHydroUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMNewPumpUnits.RowCount - 1

            dgv_LMAllNewHydroUnits.Rows.Insert(dgv_LMAllNewHydroUnits.RowCount - 1, dgv_LMNewPumpUnits.Rows(linha).Cells(0).Value)

        Next
        'Variables to calculate the modular flat costs calculations
        dgv_LMNewUnits.Rows.Clear()
        ' Second fill of dgv_LMNewUnits, with the same steps as the first; it replaces that
        ' earlier content.
        For linha = 0 To dgv_LMNewThermalUnits.RowCount - 1

            dgv_LMNewUnits.Rows.Add(dgv_LMNewThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMNewHydroUnits.RowCount - 1

            dgv_LMNewUnits.Rows.Insert(dgv_LMNewUnits.RowCount - 2, dgv_LMNewHydroUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMNewWindUnits.RowCount - 1

            dgv_LMNewUnits.Rows.Insert(dgv_LMNewUnits.RowCount - 3, dgv_LMNewWindUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMNewPumpUnits.RowCount - 1

            dgv_LMNewUnits.Rows.Insert(dgv_LMNewUnits.RowCount - 4, dgv_LMNewPumpUnits.Rows(linha).Cells(0).Value)

        Next

        'Variables to calculate the modular flat costs calculations
        dgv_LMAllExistentHydroUnits.Rows.Clear()
        ' Combines existing hydro and existing pump units, using the same pattern as the new-unit
        ' version above.
        For linha = 0 To dgv_LMExistentHydroUnits.RowCount - 1

            dgv_LMAllExistentHydroUnits.Rows.Add(dgv_LMExistentHydroUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentPumpUnits.RowCount - 1

            dgv_LMAllExistentHydroUnits.Rows.Insert(dgv_LMAllExistentHydroUnits.RowCount - 1, dgv_LMExistentPumpUnits.Rows(linha).Cells(0).Value)

        Next

        'Variables to calculate the modular flat costs calculations
        dgv_LMExpumpingUnits.Rows.Clear()
        ' Six groups: new and existing thermal, hydro and wind, with no pump units. Offsets run
        ' from 1 to 5 in the same order as the first six groups of dgv_LMVOeMCosts.
        For linha = 0 To dgv_LMNewThermalUnits.RowCount - 1

            dgv_LMExpumpingUnits.Rows.Add(dgv_LMNewThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMNewHydroUnits.RowCount - 1

            dgv_LMExpumpingUnits.Rows.Insert(dgv_LMExpumpingUnits.RowCount - 1, dgv_LMNewHydroUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMNewWindUnits.RowCount - 1

            dgv_LMExpumpingUnits.Rows.Insert(dgv_LMExpumpingUnits.RowCount - 2, dgv_LMNewWindUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentThermalUnits.RowCount - 1

            dgv_LMExpumpingUnits.Rows.Insert(dgv_LMExpumpingUnits.RowCount - 3, dgv_LMExistentThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMExistentHydroUnits.RowCount - 1

            dgv_LMExpumpingUnits.Rows.Insert(dgv_LMExpumpingUnits.RowCount - 4, dgv_LMExistentHydroUnits.Rows(linha).Cells(0).Value)

        Next

        For linha = 0 To dgv_LMExistentWindUnits.RowCount - 1

            dgv_LMExpumpingUnits.Rows.Insert(dgv_LMExpumpingUnits.RowCount - 5, dgv_LMExistentWindUnits.Rows(linha).Cells(0).Value)

        Next

        'Fixed Costs - Investment

        dgv_LMInvestmentCosts.Rows.Clear()
        ' New units only. It uses Rows.Count with the same offsets 2 to 4 as dgv_LMNewUnits, so
        ' rows come out in the same order as that grid.
        For linha = 0 To dgv_LMNewThermalUnits.RowCount - 1

            dgv_LMInvestmentCosts.Rows.Add(dgv_LMNewThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMNewHydroUnits.RowCount - 1


            dgv_LMInvestmentCosts.Rows.Insert(dgv_LMInvestmentCosts.Rows.Count - 2, dgv_LMNewHydroUnits.Rows(linha).Cells(0).Value)
        Next

        For linha = 0 To dgv_LMNewWindUnits.RowCount - 1


            dgv_LMInvestmentCosts.Rows.Insert(dgv_LMInvestmentCosts.Rows.Count - 3, dgv_LMNewWindUnits.Rows(linha).Cells(0).Value)
        Next

        For linha = 0 To dgv_LMNewPumpUnits.RowCount - 1


            dgv_LMInvestmentCosts.Rows.Insert(dgv_LMInvestmentCosts.Rows.Count - 4, dgv_LMNewPumpUnits.Rows(linha).Cells(0).Value)
        Next

        'Fixed costs - FOeM
        dgv_LMFOeMCosts.Rows.Clear()
        ' Same sources, offsets and resulting order as the investment grid above.
        For linha = 0 To dgv_LMNewThermalUnits.RowCount - 1

            dgv_LMFOeMCosts.Rows.Add(dgv_LMNewThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMNewHydroUnits.RowCount - 1


            dgv_LMFOeMCosts.Rows.Insert(dgv_LMFOeMCosts.Rows.Count - 2, dgv_LMNewHydroUnits.Rows(linha).Cells(0).Value)
        Next

        For linha = 0 To dgv_LMNewWindUnits.RowCount - 1


            dgv_LMFOeMCosts.Rows.Insert(dgv_LMFOeMCosts.Rows.Count - 3, dgv_LMNewWindUnits.Rows(linha).Cells(0).Value)
        Next

        For linha = 0 To dgv_LMNewPumpUnits.RowCount - 1


            dgv_LMFOeMCosts.Rows.Insert(dgv_LMFOeMCosts.Rows.Count - 4, dgv_LMNewPumpUnits.Rows(linha).Cells(0).Value)
        Next

        'Technologies Lifetime
        dgv_LMlifetimeYears.Rows.Clear()
        ' Same sources, offsets and resulting order as the investment grid, so lifetime rows line
        ' up with the fixed-cost rows.
        For linha = 0 To dgv_LMNewThermalUnits.RowCount - 1

            dgv_LMlifetimeYears.Rows.Add(dgv_LMNewThermalUnits.Rows(linha).Cells(1).Value)

        Next

        For linha = 0 To dgv_LMNewHydroUnits.RowCount - 1


            dgv_LMlifetimeYears.Rows.Insert(dgv_LMlifetimeYears.Rows.Count - 2, dgv_LMNewHydroUnits.Rows(linha).Cells(0).Value)
        Next

        For linha = 0 To dgv_LMNewWindUnits.RowCount - 1


            dgv_LMlifetimeYears.Rows.Insert(dgv_LMlifetimeYears.Rows.Count - 3, dgv_LMNewWindUnits.Rows(linha).Cells(0).Value)
        Next

        For linha = 0 To dgv_LMNewPumpUnits.RowCount - 1


            dgv_LMlifetimeYears.Rows.Insert(dgv_LMlifetimeYears.Rows.Count - 4, dgv_LMNewPumpUnits.Rows(linha).Cells(0).Value)
        Next

        ' Any exception while adding columns is caught and discarded. Columns added before the
        ' failure stay, and the handler moves on to the fuel-cost grid.
        Try
            With dgv_LMAllInstalledCapacity

                'Insert the columns of the technologies

                For coluna = 0 To dgv_LMExistentUnits.Rows.Count - 1
                    ' Skipping coluna 0 and reading row coluna - 1 yields Rows.Count - 1 columns,
                    ' headed by rows 0 through Rows.Count - 2. For example, 4 rows give 3 columns
                    ' headed by rows 0, 1 and 2, and the last row never becomes a header.
                    If coluna > 0 Then

                        ' The name expression uses the last row's value and RowCount - 1, and
                        ' neither depends on coluna, so every column added here gets the same name
                        ' and only the header text differs. Columns are not cleared first, so each
                        ' click appends another set after the existing ones.
                        dgv_LMAllInstalledCapacity.Columns.Add(dgv_LMExistentUnits.Rows(dgv_LMExistentUnits.RowCount - 1).Cells(0).Value & (dgv_LMExistentUnits.RowCount - 1), dgv_LMExistentUnits.Rows(coluna - 1).Cells(0).Value)

                    End If

                Next

            End With

        Catch ex As Exception


        End Try

        ' Exceptions here are also swallowed, so the save button below is still enabled if adding
        ' fuel-cost columns fails.
        Try
            With dgv_LMFuelCosts

                'Insert the columns of the technologies

                For coluna = 0 To dgv_LMAllUnits.Rows.Count - 1
                    If coluna > 0 Then

                        ' Same scheme as the installed-capacity columns, giving one column per row
                        ' of dgv_LMAllUnits except its last.
                        dgv_LMFuelCosts.Columns.Add(dgv_LMAllUnits.Rows(dgv_LMAllUnits.RowCount - 1).Cells(0).Value & (dgv_LMAllUnits.RowCount - 1), dgv_LMAllUnits.Rows(coluna - 1).Cells(0).Value)

                    End If

                Next

            End With

        Catch ex As Exception


        End Try


        ' Reached only if none of the uncovered row loops above threw.
        btn_LMAllUnitsSave.Enabled = True

        'Variable for simulation / results table - modular capacity
        dgv_LMModularCapacity.Rows.Clear()
        ' Only new thermal units are listed here, added in source order with no inserts, so this
        ' grid's row order matches the source grid.
        For linha = 0 To dgv_LMNewThermalUnits.RowCount - 1

            dgv_LMModularCapacity.Rows.Add(dgv_LMNewThermalUnits.Rows(linha).Cells(1).Value)

        Next

    End Sub
   
End Class
