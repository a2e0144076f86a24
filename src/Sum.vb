' Totals ten categories of values across the columns of one grid and writes those totals into a
' second grid. Each of the first ten rows of the source grid is summed over every column except
' the first. Its total goes into column 1 of the same row index in the target grid.
Imports System.Windows.Forms

Module Sum

    Public Sub RowsSum(ByVal dgv As DataGridView, ByVal dgv2 As DataGridView)
        Try
            Dim generationsum As Double
            Dim SRPsum As Double
            Dim thermalsum As Double
            Dim waterlinkssum As Double
            Dim hydrosum As Double
            Dim windsum As Double
            Dim NGCsum As Double
            Dim PREHsum As Double
            Dim SCHsum As Double
            Dim demandsum As Double

            Try
                For i = 1 To dgv.ColumnCount - 1
                    ' An empty cell adds the string "0,0", which is converted to Double under the
                    ' current culture; IIf evaluates both branches, so the cell value is read
                    ' either way.
                    generationsum += IIf(dgv.Rows(0).Cells(i).Value <> Nothing, dgv.Rows(0).Cells(i).Value, "0,0")
                    thermalsum += IIf(dgv.Rows(1).Cells(i).Value <> Nothing, dgv.Rows(1).Cells(i).Value, "0,0")
                    SRPsum += IIf(dgv.Rows(2).Cells(i).Value <> Nothing, dgv.Rows(2).Cells(i).Value, "0,0")
                    waterlinkssum += IIf(dgv.Rows(3).Cells(i).Value <> Nothing, dgv.Rows(3).Cells(i).Value, "0,0")
                    hydrosum += IIf(dgv.Rows(4).Cells(i).Value <> Nothing, dgv.Rows(4).Cells(i).Value, "0,0")
                    windsum += IIf(dgv.Rows(5).Cells(i).Value <> Nothing, dgv.Rows(5).Cells(i).Value, "0,0")
                    NGCsum += IIf(dgv.Rows(6).Cells(i).Value <> Nothing, dgv.Rows(6).Cells(i).Value, "0,0")
                    PREHsum += IIf(dgv.Rows(7).Cells(i).Value <> Nothing, dgv.Rows(7).Cells(i).Value, "0,0")
                    SCHsum += IIf(dgv.Rows(8).Cells(i).Value <> Nothing, dgv.Rows(8).Cells(i).Value, "0,0")
                    demandsum += IIf(dgv.Rows(9).Cells(i).Value <> Nothing, dgv.Rows(9).Cells(i).Value, "0,0")
                Next


                ' Totals are written only after the loop ends, so an exception while summing
                ' leaves dgv2 untouched, while one during writing leaves earlier rows updated; the
                ' empty Catch hides both.
                dgv2.Rows(0).Cells(1).Value = generationsum
                dgv2.Rows(1).Cells(1).Value = thermalsum
                dgv2.Rows(2).Cells(1).Value = SRPsum
                dgv2.Rows(3).Cells(1).Value = waterlinkssum
                dgv2.Rows(4).Cells(1).Value = hydrosum
                dgv2.Rows(5).Cells(1).Value = windsum
                dgv2.Rows(6).Cells(1).Value = NGCsum
                dgv2.Rows(7).Cells(1).Value = PREHsum
                dgv2.Rows(8).Cells(1).Value = SCHsum
                dgv2.Rows(9).Cells(1).Value = demandsum
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub


End Module
