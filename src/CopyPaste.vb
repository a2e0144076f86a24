Module CopyPaste

    '------------------------------------------------------ Ctrl+V on the grids -------------------------------------------------------------------------------

    ' Pastes the clipboard's cells (columns split by tabs, rows by line breaks, as a spreadsheet
    ' copies them) from the current cell on. Rows are added past the last one only where the user
    ' may add rows himself; cells past the last column are left out.
    Public Sub pastefromclipboardtodatagridview(ByVal dgv As DataGridView)
        Colar(dgv, False)
    End Sub

    ' The same, but only the first cell of each copied row, down the current column.
    Public Sub pastefromclipboardtodatagridview_column(ByVal dgv As DataGridView)
        Colar(dgv, True)
    End Sub

    Private Sub Colar(ByVal dgv As DataGridView, ByVal soColuna As Boolean)
        If dgv.CurrentCell Is Nothing Then Exit Sub
        ' Under Mono the Ctrl+V keystroke begins an edit of the current cell, whose editor pastes the
        ' whole text, before the grid's KeyDown runs: that edit is dropped, or it would overwrite the cell.
        If dgv.IsCurrentCellInEditMode Then dgv.CancelEdit() : dgv.EndEdit()
        Dim texto As String = Clipboard.GetText().TrimEnd(ControlChars.Cr, ControlChars.Lf)
        If texto = "" Then Exit Sub
        Dim linha As Integer = dgv.CurrentCell.RowIndex
        For Each registo In texto.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
            If linha >= dgv.RowCount OrElse dgv.Rows(linha).IsNewRow Then
                If Not dgv.AllowUserToAddRows OrElse dgv.DataSource IsNot Nothing Then Exit For
                dgv.Rows.Add()
            End If
            Dim valores() As String = registo.Split(ControlChars.Tab)
            If soColuna Then ReDim Preserve valores(0)
            For i = 0 To valores.Length - 1
                If dgv.CurrentCell.ColumnIndex + i >= dgv.ColumnCount Then Exit For
                dgv(dgv.CurrentCell.ColumnIndex + i, linha).Value = valores(i)
            Next
            linha += 1
        Next
    End Sub

End Module
