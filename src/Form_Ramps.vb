''' <summary>
''' Lets the user fill in four grids (ramp up, ramp down, startup ramp and shutdown ramp), each
''' wired to its own clear, save, paste and edit-check handlers. Each save button writes its grid to
''' a fixed .inc file under gamsdir\projdir in the user's Documents folder. Ctrl+V in a grid hands
''' that grid to a shared paste helper. When editing ends, any cell left holding a value IsNumeric
''' rejects is blanked.
''' </summary>
Public Class Form_Ramps

    ''' <summary>
    ''' Hides instead of closing, so the form instance and what was typed into its grids stay in
    ''' memory for when the form is shown again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' All four clear buttons pass only their grid to the same shared helper, so each grid is
    ''' cleared the same way.
    ''' </summary>
    Private Sub btn_ClearRampUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ClearRampUp.Click
        Datagridview_ColumnClear(dgv_SMRampUp)
    End Sub

    Private Sub btn_ClearRampDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ClearRampDown.Click
        Datagridview_ColumnClear(dgv_SMRampDown)
    End Sub

    Private Sub btn_ClearStartUpRamp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ClearStartUpRamp.Click
        Datagridview_ColumnClear(dgv_SMStartupRamp)
    End Sub

    Private Sub btn_ClearShutDownRamp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ClearShutDownRamp.Click
        Datagridview_ColumnClear(dgv_SMShutdownRamp)
    End Sub

    ''' <summary>
    ''' The four save handlers differ only in the file name and the grid they pass; all hand the
    ''' helper the same two strings, "." and " ", so the four files are written under one rule.
    ''' </summary>
    Private Sub btn_SaveRampUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SaveRampUp.Click
        Dim pathname, Str1, CharToReplace As String
        'Create / Open the file
        pathname = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_RampUp.inc"
        Str1 = "."
        CharToReplace = " "

        Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(pathname, Str1, CharToReplace, dgv_SMRampUp)

    End Sub

    ''' <summary>
    ''' Same save pattern as above, writing the ramp-down grid to its own fixed file.
    ''' </summary>
    Private Sub btn_SaveRampDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SaveRampDown.Click
        Dim pathname, Str1, CharToReplace As String
        'Create / Open the file
        pathname = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_RampDown.inc"
        Str1 = "."
        CharToReplace = " "

        Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(pathname, Str1, CharToReplace, dgv_SMRampDown)
    End Sub

    Private Sub btn_SaveStartUpRamp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SaveStartUpRamp.Click
        Dim pathname, Str1, CharToReplace As String
        'Create / Open the file
        pathname = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_StartupRamp.inc"
        Str1 = "."
        CharToReplace = " "
        Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(pathname, Str1, CharToReplace, dgv_SMStartupRamp)
    End Sub

    Private Sub btn_SaveShutDownRamp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SaveShutDownRamp.Click
        Dim pathname, Str1, CharToReplace As String
        'Create / Open the file
        pathname = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\gamsdir\projdir\SM_ShutdownRamp.inc"
        Str1 = "."
        CharToReplace = " "
        Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(pathname, Str1, CharToReplace, dgv_SMShutdownRamp)
    End Sub

    ''' <summary>
    ''' Because = binds tighter than And, this reads as e.Control And (e.KeyCode = Keys.V), so it
    ''' fires only for V while Ctrl is held, even if Shift or Alt is also down.
    ''' </summary>
    Private Sub dgv_SMRampUp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMRampUp.KeyDown
        If (e.Control And e.KeyCode = Keys.V) Then
            pastefromclipboardtodatagridview(dgv_SMRampUp)
        End If
    End Sub

    Private Sub dgv_SMRampDown_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMRampDown.KeyDown
        If (e.Control And e.KeyCode = Keys.V) Then
            pastefromclipboardtodatagridview(dgv_SMRampDown)
        End If
    End Sub

    Private Sub dgv_SMStartupRamp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMStartupRamp.KeyDown
        If (e.Control And e.KeyCode = Keys.V) Then
            pastefromclipboardtodatagridview(dgv_SMStartupRamp)
        End If
    End Sub

    Private Sub dgv_SMShutdownRamp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgv_SMShutdownRamp.KeyDown
        If (e.Control And e.KeyCode = Keys.V) Then
            pastefromclipboardtodatagridview(dgv_SMShutdownRamp)
        End If
    End Sub

    ''' <summary>
    ''' Runs after each finished cell edit. A value such as "abc", or a cell left with no value
    ''' (IsNumeric(Nothing) is False), is reset to an empty string, while "12.5" or "-3" stays as
    ''' typed.
    ''' </summary>
    Private Sub dgv_SMRampUp_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMRampUp.CellEndEdit
        If Not IsNumeric(dgv_SMRampUp.Item(e.ColumnIndex, e.RowIndex).Value) Then
            dgv_SMRampUp.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    Private Sub dgv_SMRampDown_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMRampDown.CellEndEdit
        If Not IsNumeric(dgv_SMRampDown.Item(e.ColumnIndex, e.RowIndex).Value) Then
            dgv_SMRampDown.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    Private Sub dgv_SMStartupRamp_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMStartupRamp.CellEndEdit
        If Not IsNumeric(dgv_SMStartupRamp.Item(e.ColumnIndex, e.RowIndex).Value) Then
            dgv_SMStartupRamp.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Same check for the shutdown grid: a rejected value becomes an empty string rather than
    ''' Nothing, so the cell shows blank but its Value is not null.
    ''' </summary>
    Private Sub dgv_SMShutdownRamp_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SMShutdownRamp.CellEndEdit
        If Not IsNumeric(dgv_SMShutdownRamp.Item(e.ColumnIndex, e.RowIndex).Value) Then
            dgv_SMShutdownRamp.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub
End Class
