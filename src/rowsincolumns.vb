' Rebuilds a grid's columns from another grid's rows, turning each row's first cell into a column
' header.
Imports System.Windows.Forms

Module rowsincolumns
    'It transforms a datagrid rows in datagrid columns
    Public Sub rows_in_columns(ByVal dgvcolumns As DataGridView, ByVal dgvrows As DataGridView)
        Try
            Dim row As New DataGridViewColumn

            ' Removing index 0 Count-1 times keeps only the last column; rows 0 to RowCount-2 each
            ' add one, so four rows add three.
            For i As Integer = 1 To dgvcolumns.Columns.Count - 1
                dgvcolumns.Columns.RemoveAt(0)
            Next

            For i As Integer = 1 To dgvrows.Rows.Count - 1
                dgvcolumns.Columns.Add(dgvrows.Rows(dgvrows.RowCount - 1).Cells(0).Value & dgvrows.RowCount - 1, dgvrows.Rows(i - 1).Cells(0).Value)
            Next
        Catch ex As Exception
        End Try
    End Sub

End Module
