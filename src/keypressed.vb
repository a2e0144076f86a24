''' <summary>
''' Keeps grid cells numeric: an edited cell whose value IsNumeric rejects is blanked.
''' </summary>
Module keypressed

    '------------------------------------------------------ Horizon Time - Cell registry   -------------------------------------------------------------------------------

    Public Sub KeyPress(ByVal e As DataGridViewCellEventArgs, ByVal dgv As DataGridView)

        ' Checks the cell named by the event's column and row indices.
        If IsNumeric(dgv(e.ColumnIndex, e.RowIndex).Value) = False Then
            dgv(e.ColumnIndex, e.RowIndex).Value = ""
            Replace(dgv(e.ColumnIndex, e.RowIndex).Value, ",", ".")

        End If

    End Sub

End Module
