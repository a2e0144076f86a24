''' <summary>
''' Collects loss, capacity and peak-load inputs for a reference-margin calculation, reruns the
''' shared calculation routines whenever a value changes, and passes the result back to Form_LongM.
''' Changes to the five loss inputs or the four reference-year group boxes call UCcalculation, and
''' the group boxes also call LM_TotalCapacity with the system capacity box. The system capacity,
''' unavailable capacity and solution boxes are read-only, so only code changes their text. Changes
''' to system capacity, unavailable capacity or peak load rerun RMcalculation. KeyPress handlers
''' limit typing to digits, Leave handlers cap the three percentage boxes at 100, and the save
''' button writes every box to its own .inc file.
''' </summary>
Public Class Form_ReferenceMargin

    ''' <summary>
    ''' The three read-only boxes receive computed values, so users cannot overwrite them. MaxLength
    ''' 3 on the percentage boxes still allows up to 999, so their Leave handlers must reject
    ''' anything above 100.
    ''' </summary>
    Private Sub Form_ReferenceMargin_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Text = "Reference Margin"
        txt_LMReferenceMarginSolution.ReadOnly = True
        txt_LMUnavailableC.ReadOnly = True
        txt_LMSystemC.ReadOnly = True
        txt_LMLH.MaxLength = 3
        txt_LMLSRP.MaxLength = 3
        txt_LMLW.MaxLength = 3
    End Sub

    Private Sub btn_LMFormRMBack_Click(sender As Object, e As EventArgs) Handles btn_LMFormRMBack.Click
        ' Hiding instead of closing keeps this form's entries for the next visit. Form_LongM is
        ' the default instance, and it receives the solution text as control returns to it.
        Me.Hide()
        Form_LongM.Show()
        Form_LongM.txt_LMReferenceMargin.Text = txt_LMReferenceMarginSolution.Text
    End Sub

    Private Sub txt_LMLBHG_TextChanged(sender As Object, e As EventArgs) Handles txt_LMLBHG.TextChanged
        ' Recalculation runs on every keystroke, including while the box is empty or only partly
        ' typed, because there is no separate calculate step.
        UCcalculation()
    End Sub

    Private Sub txt_LMLH_TextChanged(sender As Object, e As EventArgs) Handles txt_LMLH.TextChanged
        UCcalculation()
    End Sub

    Private Sub txt_LMLW_TextChanged(sender As Object, e As EventArgs) Handles txt_LMLW.TextChanged
        UCcalculation()
    End Sub

    Private Sub txt_LMLSRP_TextChanged(sender As Object, e As EventArgs) Handles txt_LMLSRP.TextChanged
        UCcalculation()
    End Sub

    Private Sub txt_LMLBTG_TextChanged(sender As Object, e As EventArgs) Handles txt_LMLBTG.TextChanged
        UCcalculation()
    End Sub

    Private Sub txt_LMReferenceYearThermalGroups_TextChanged(sender As Object, e As EventArgs) Handles txt_LMReferenceYearThermalGroups.TextChanged
        UCcalculation()
        ' All four group handlers repeat this pair of calls, so a change to any one group box
        ' refreshes both UCcalculation and LM_TotalCapacity with the current four values.
        LM_TotalCapacity(txt_LMReferenceYearThermalGroups, txt_LMReferenceYearHydroGroups, txt_LMReferenceYearSRPGroups, txt_LMReferenceYearWindGroups, txt_LMSystemC)
    End Sub

    Private Sub txt_LMReferenceYearHydroGroups_TextChanged(sender As Object, e As EventArgs) Handles txt_LMReferenceYearHydroGroups.TextChanged
        UCcalculation()
        LM_TotalCapacity(txt_LMReferenceYearThermalGroups, txt_LMReferenceYearHydroGroups, txt_LMReferenceYearSRPGroups, txt_LMReferenceYearWindGroups, txt_LMSystemC)
    End Sub

    Private Sub txt_LMReferenceYearWindGroups_TextChanged(sender As Object, e As EventArgs) Handles txt_LMReferenceYearWindGroups.TextChanged
        UCcalculation()
        LM_TotalCapacity(txt_LMReferenceYearThermalGroups, txt_LMReferenceYearHydroGroups, txt_LMReferenceYearSRPGroups, txt_LMReferenceYearWindGroups, txt_LMSystemC)
    End Sub

    Private Sub txt_LMReferenceYearSRPGroups_TextChanged(sender As Object, e As EventArgs) Handles txt_LMReferenceYearSRPGroups.TextChanged
        UCcalculation()
        LM_TotalCapacity(txt_LMReferenceYearThermalGroups, txt_LMReferenceYearHydroGroups, txt_LMReferenceYearSRPGroups, txt_LMReferenceYearWindGroups, txt_LMSystemC)
    End Sub

    Private Sub txt_LMSystemC_TextChanged(sender As Object, e As EventArgs) Handles txt_LMSystemC.TextChanged
        ' txt_LMSystemC is read-only, so this fires only when code sets its text, for example the
        ' example button or a routine that is handed the box.
        RMcalculation()
    End Sub

    Private Sub txt_LMPeakL_TextChanged(sender As Object, e As EventArgs) Handles txt_LMPeakL.TextChanged
        ' Peak load is typed by the user, and unlike the loss inputs it goes straight to
        ' RMcalculation rather than UCcalculation.
        RMcalculation()
    End Sub

    Private Sub btn_LMReferenceMarginDataExample_Click(sender As Object, e As EventArgs) Handles btn_LMReferenceMarginDataExample.Click
        ' Each assignment fires that box's TextChanged handler. The calculations therefore run
        ' many times while the boxes fill in, and during the earlier runs the later boxes still
        ' hold their old text.
        txt_LMLBHG.Text = "350"
        txt_LMLH.Text = "30"
        txt_LMLW.Text = "73"
        txt_LMLSRP.Text = "50"
        txt_LMLBTG.Text = "450"
        ' ReadOnly blocks only user edits, so code can still set the system capacity here, and
        ' doing so triggers RMcalculation. The four group assignments that follow also pass this
        ' box to LM_TotalCapacity.
        txt_LMSystemC.Text = "17677"
        txt_LMPeakL.Text = "9400"
        txt_LMReferenceYearThermalGroups.Text = "5585"
        txt_LMReferenceYearHydroGroups.Text = "4539"
        txt_LMReferenceYearWindGroups.Text = "3378"
        txt_LMReferenceYearSRPGroups.Text = "1375"

        ' A final explicit run happens once every box is filled. The result is then pushed to
        ' Form_LongM, so the main form shows it without the user pressing Back.
        RMcalculation()
        Form_LongM.txt_LMReferenceMargin.Text = txt_LMReferenceMarginSolution.Text
    End Sub

    Private Sub btn_LMReferenceMarginClearData_Click(sender As Object, e As EventArgs) Handles btn_LMReferenceMarginClearData.Click
        ' Setting each box to empty fires its TextChanged handler, so the calculations rerun
        ' against a mix of empty and not-yet-cleared boxes.
        txt_LMLBHG.Text = ""
        txt_LMLH.Text = ""
        txt_LMLW.Text = ""
        txt_LMLSRP.Text = ""
        txt_LMLBTG.Text = ""
        txt_LMSystemC.Text = ""
        txt_LMPeakL.Text = ""
        txt_LMReferenceYearThermalGroups.Text = ""
        txt_LMReferenceYearHydroGroups.Text = ""
        txt_LMReferenceYearWindGroups.Text = ""
        txt_LMReferenceYearSRPGroups.Text = ""
        ' The two result boxes are cleared last. Clearing txt_LMUnavailableC itself reruns
        ' RMcalculation, so the solution box is emptied after that final run and ends up blank.
        txt_LMUnavailableC.Text = ""
        txt_LMReferenceMarginSolution.Text = ""

    End Sub

    Private Sub btn_FormRMSave_Click(sender As Object, e As EventArgs) Handles btn_FormRMSave.Click
        ' Each box is written to a fixed file name in gamsdir\projdir under the user's Documents
        ' folder. The helper varies by box: the first call uses the plain helper, the three
        ' percentage boxes use the _sem_aviso_percentagem variant, the solution uses the
        ' _virgula_por_ponto variant, and the rest use _sem_aviso.
        Guardar_textbox_TXT_sem_opendialog(txt_LMLBHG, System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_LossHydroGroups.inc")
        Guardar_textbox_TXT_sem_opendialog_sem_aviso_percentagem(txt_LMLH, System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_LackHydro.inc")
        Guardar_textbox_TXT_sem_opendialog_sem_aviso_percentagem(txt_LMLW, System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_LackWind.inc")
        Guardar_textbox_TXT_sem_opendialog_sem_aviso_percentagem(txt_LMLSRP, System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_LackSRP.inc")
        Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_LMLBTG, System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_LossThermalGroups.inc")
        Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_LMSystemC, System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_SystemCapacity.inc")
        Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_LMPeakL, System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_PeakLoad.inc")
        Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_LMReferenceYearThermalGroups, System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_ThermalCapacity.inc")
        Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_LMReferenceYearHydroGroups, System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_HydroCapacity.inc")
        Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_LMReferenceYearWindGroups, System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_WindCapacity.inc")
        Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_LMReferenceYearSRPGroups, System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_SRPCapacity.inc")
        Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_LMUnavailableC, System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_UnabalableCapacity.inc")
        Guardar_textbox_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(txt_LMReferenceMarginSolution, System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\LM_ReferenceMargin.inc")
    End Sub

#Region "Allow only numbers"

    ''' <summary>
    ''' Setting e.Handled to True swallows the character before it reaches the box. The dot (46) is
    ''' accepted here, unlike in the three percentage boxes, so this value may be fractional.
    ''' </summary>
    Private Sub txt_LMLBHG_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LMLBHG.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            'The 48 and 57 are the ascII values for the numbers from 0 to 9. The 8 is for the backspace. The 46 is for a dot
            e.Handled = False
        Else
            ' Any key outside digits, dot and backspace is suppressed and the message is shown.
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub txt_LMLH_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LMLH.KeyPress
        ' There is no dot here because the percentage boxes take whole numbers only, which matches
        ' the Integer.TryParse check in txt_LMLH_Leave.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then
            'The 48 and 57 are the ascII values for the numbers from 0 to 9. The 8 is for the backspace
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub txt_LMLW_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LMLW.KeyPress
        ' This is the same whole-number rule as txt_LMLH, and it pairs with txt_LMLW_Leave's 0 to
        ' 100 check.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then
            'The 48 and 57 are the ascII values for the numbers from 0 to 9. The 8 is for the backspace
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub txt_LMLSRP_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LMLSRP.KeyPress
        ' This is the same whole-number rule, and it pairs with txt_LMLSRP_Leave.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then
            'The 48 and 57 are the ascII values for the numbers from 0 to 9. The 8 is for the backspace
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub txt_LMLBTG_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LMLBTG.KeyPress
        ' A dot is allowed, as in txt_LMLBHG, because this value is not limited to whole numbers.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            'The 48 and 57 are the ascII values for the numbers from 0 to 9. The 8 is for the backspace. The 46 is for a dot
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub txt_LMPeakL_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LMPeakL.KeyPress
        ' Peak load accepts digits and a dot, and each accepted key then triggers RMcalculation
        ' through TextChanged.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            'The 48 and 57 are the ascII values for the numbers from 0 to 9. The 8 is for the backspace. The 46 is for a dot
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub txt_LMReferenceYearThermalGroups_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LMReferenceYearThermalGroups.KeyPress
        ' The four reference-year group boxes share this rule, and each accepted key reaches both
        ' UCcalculation and LM_TotalCapacity.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            'The 48 and 57 are the ascII values for the numbers from 0 to 9. The 8 is for the backspace. The 46 is for a dot
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub txt_LMReferenceYearHydroGroups_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LMReferenceYearHydroGroups.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            'The 48 and 57 are the ascII values for the numbers from 0 to 9. The 8 is for the backspace. The 46 is for a dot
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub txt_LMReferenceYearWindGroups_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LMReferenceYearWindGroups.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            'The 48 and 57 are the ascII values for the numbers from 0 to 9. The 8 is for the backspace. The 46 is for a dot
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub txt_LMReferenceYearSRPGroups_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LMReferenceYearSRPGroups.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then
            'The 48 and 57 are the ascII values for the numbers from 0 to 9. The 8 is for the backspace. The 46 is for a dot
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' txt_LMUnavailableC is read-only, so this fires only when code writes the box, including the
    ''' clear button. RMcalculation then reruns with the new value.
    ''' </summary>
    Private Sub txt_LMUnavailableC_TextChanged(sender As Object, e As EventArgs) Handles txt_LMUnavailableC.TextChanged
        RMcalculation()
    End Sub

    Private Sub txt_LMLH_Leave(sender As Object, e As EventArgs) Handles txt_LMLH.Leave
        ' AndAlso skips the conversion when the box is empty. A value that is not a whole number,
        ' or is above 100, is cleared, and focus is sent back to the box.
        Dim value As Integer
        If (txt_LMLH.Text <> "" AndAlso (Not Integer.TryParse(txt_LMLH.Text, value) OrElse value > 100)) Then
            MsgBox("An invalid number was inserted! Please note that maximum value allowed is 100. Please proceed to the alteration.")
            ' Clear fires TextChanged, so UCcalculation reruns with this box empty.
            txt_LMLH.Clear()
            ' Focus is requested through BeginInvoke so it runs after the current focus change
            ' finishes. Calling Focus directly inside Leave would be overridden as focus moves on
            ' to the next control.
            Me.BeginInvoke(New MethodInvoker(Sub() txt_LMLH.Focus()))
        End If
    End Sub

    Private Sub txt_LMLW_Leave(sender As Object, e As EventArgs) Handles txt_LMLW.Leave
        Dim value As Integer
        ' This follows the same rule as txt_LMLH. An empty box passes; "150" parses but exceeds
        ' 100, so it is cleared; "100" is kept. Negative values cannot arrive because KeyPress
        ' rejects the minus sign.
        If (txt_LMLW.Text <> "" AndAlso (Not Integer.TryParse(txt_LMLW.Text, value) OrElse value > 100)) Then
            MsgBox("An invalid number was inserted! Please note that maximum value allowed is 100. Please proceed to the alteration.")
            txt_LMLW.Clear()
            ' Deferred focus returns the user to this box after the clear, for the same reason as
            ' in txt_LMLH_Leave.
            Me.BeginInvoke(New MethodInvoker(Sub() txt_LMLW.Focus()))
        End If
    End Sub

    Private Sub txt_LMLSRP_Leave(sender As Object, e As EventArgs) Handles txt_LMLSRP.Leave
        Dim value As Integer
        ' The check is the same for this box: "7" is kept and "101" is cleared. Because TryParse
        ' must succeed first, text that fails to parse is also cleared.
        If (txt_LMLSRP.Text <> "" AndAlso (Not Integer.TryParse(txt_LMLSRP.Text, value) OrElse value > 100)) Then
            MsgBox("An invalid number was inserted! Please note that maximum value allowed is 100. Please proceed to the alteration.")
            txt_LMLSRP.Clear()
            ' Refocusing through BeginInvoke keeps the user on this box until it holds a valid
            ' value or is left empty.
            Me.BeginInvoke(New MethodInvoker(Sub() txt_LMLSRP.Focus()))
        End If
    End Sub

End Class
