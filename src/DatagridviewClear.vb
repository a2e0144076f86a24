Module DatagridviewClear

    '------------------------------------------------------ Clear buttons -------------------------------------------------------------------------------

    ' Empties the value columns of every row; column 0 keeps the names of the units or years.
    Public Sub Datagridview_ColumnClear(ByVal dgv As DataGridView)
        Datagridview_ColumnClear_Choice(dgv, 1)
    End Sub

    ' Empties every column after the first n, which keep their values (e.g. Year, Trimester, Hour).
    Public Sub Datagridview_ColumnClear_Choice(ByVal dgv As DataGridView, ByVal n As Integer)
        For Each linha As DataGridViewRow In dgv.Rows
            If Not linha.IsNewRow Then
                For coluna = n To dgv.ColumnCount - 1
                    linha.Cells(coluna).Value = Nothing
                Next
            End If
        Next
    End Sub

    ' Removes every row of the grid.
    Public Sub Datagridview_Clear(ByVal dgv As DataGridView)
        dgv.Rows.Clear()
    End Sub

    ' The value of each row of a name and value table, by name, read before the table is rebuilt
    ' from its unit list, so that each unit that stays keeps the value typed for it.
    Public Function Datagridview_ValuesByName(ByVal dgv As DataGridView) As Func(Of Object, Object)
        Dim valores As New Dictionary(Of String, Object)
        For Each linha As DataGridViewRow In dgv.Rows
            If Not linha.IsNewRow Then valores(CStr(linha.Cells(0).Value)) = linha.Cells(1).Value
        Next
        Return Function(nome) If(valores.ContainsKey(CStr(nome)), valores(CStr(nome)), Nothing)
    End Function

End Module
