''' <summary>
''' Collects capacity, loss and shortfall figures for a reference margin calculation, keeps derived
''' values up to date as boxes change, and writes every box to .inc files. Typing in a loss or
''' shortfall box runs CM_UCcalculation. Typing in one of the four group-capacity boxes runs
''' CM_UCcalculation and then CM_TotalCapacity, which receives the four group boxes and
''' txt_CMSystemC. Changes to txt_CMSystemC, txt_CMPeakL or txt_CMUnavailableC run CM_RMcalculation,
''' so edits cascade through TextChanged events rather than through explicit calls. KeyPress
''' handlers filter keystrokes, and Leave handlers cap the three percentage boxes at 100.
''' </summary>
Public Class Form_ReferenceMarginCombinedModel

#Region "Reference Margin"

    Private Sub Form_ReferenceMarginCombinedModel_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Reference Margin"


        'set text boxes as read only
        txt_CMReferenceMarginSolution.ReadOnly = True
        txt_CMUnavailableC.ReadOnly = True
        txt_CMSystemC.ReadOnly = True

        ' Three characters are enough for 0 to 100 in these percentage boxes. MaxLength limits
        ' typing and pasting but not code assignments, and the Leave handlers below reject 101 to
        ' 999.
        txt_CMLH.MaxLength = 3
        txt_CMLSRP.MaxLength = 3
        txt_CMLW.MaxLength = 3

    End Sub
    ''' <summary>
    ''' The form is hidden rather than closed, so its entries survive, and the default instance of
    ''' Form_CombinedModel is shown in its place.
    ''' </summary>
    Private Sub btn_CMFormRMBack_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMFormRMBack.Click
        Me.Hide()
        Form_CombinedModel.Show()

    End Sub

    ''' <summary>
    ''' A loss or shortfall box only reruns CM_UCcalculation and never calls CM_TotalCapacity.
    ''' </summary>
    Private Sub txt_CMLBHG_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_CMLBHG.TextChanged
        CM_UCcalculation()
    End Sub
    Private Sub txt_CMLH_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_CMLH.TextChanged
        CM_UCcalculation()
    End Sub
    Private Sub txt_CMLW_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_CMLW.TextChanged
        CM_UCcalculation()
    End Sub
    Private Sub txt_CMLSRP_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_CMLSRP.TextChanged
        CM_UCcalculation()
    End Sub
    Private Sub txt_CMLBTG_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_CMLBTG.TextChanged
        CM_UCcalculation()
    End Sub


    ''' <summary>
    ''' A group capacity change reruns CM_UCcalculation and then CM_TotalCapacity with all four
    ''' group boxes and txt_CMSystemC. The same two calls, in the same order, appear in each of the
    ''' four group handlers.
    ''' </summary>
    Private Sub txt_CMReferenceYearThermalGroups_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_CMReferenceYearThermalGroups.TextChanged
        CM_UCcalculation()
        CM_TotalCapacity(txt_CMReferenceYearThermalGroups, txt_CMReferenceYearHydroGroups, txt_CMReferenceYearSRPGroups, txt_CMReferenceYearWindGroups, txt_CMSystemC)
    End Sub

    Private Sub txt_CMReferenceYearHydroGroups_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_CMReferenceYearHydroGroups.TextChanged
        CM_UCcalculation()
        CM_TotalCapacity(txt_CMReferenceYearThermalGroups, txt_CMReferenceYearHydroGroups, txt_CMReferenceYearSRPGroups, txt_CMReferenceYearWindGroups, txt_CMSystemC)
    End Sub

    Private Sub txt_CMReferenceYearWindGroups_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_CMReferenceYearWindGroups.TextChanged
        CM_UCcalculation()
        CM_TotalCapacity(txt_CMReferenceYearThermalGroups, txt_CMReferenceYearHydroGroups, txt_CMReferenceYearSRPGroups, txt_CMReferenceYearWindGroups, txt_CMSystemC)
    End Sub

    Private Sub txt_CMReferenceYearSRPGroups_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_CMReferenceYearSRPGroups.TextChanged
        CM_UCcalculation()
        CM_TotalCapacity(txt_CMReferenceYearThermalGroups, txt_CMReferenceYearHydroGroups, txt_CMReferenceYearSRPGroups, txt_CMReferenceYearWindGroups, txt_CMSystemC)
    End Sub

    ''' <summary>
    ''' txt_CMSystemC is read-only to the user, so this runs only when code sets its text, and it
    ''' keeps the margin in step with the capacity.
    ''' </summary>
    Private Sub txt_CMSystemC_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_CMSystemC.TextChanged
        CM_RMcalculation()
    End Sub

    Private Sub txt_CMPeakL_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_CMPeakL.TextChanged
        CM_RMcalculation()
    End Sub

    ''' <summary>
    ''' Every assignment fires that box's TextChanged handler, so the calculations run many times
    ''' while the example loads, each time on a partly filled form. txt_CMSystemC is set before the
    ''' group boxes, so the group handlers and their CM_TotalCapacity calls run after it. The
    ''' percentage values 30, 73 and 50 lie inside the 0 to 100 range, which code assignment does
    ''' not check because it raises no KeyPress or Leave event.
    ''' </summary>
    Private Sub btn_CMReferenceMarginDataExample_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMReferenceMarginDataExample.Click
        txt_CMLBHG.Text = "350"
        txt_CMLH.Text = "30"
        txt_CMLW.Text = "73"
        txt_CMLSRP.Text = "50"
        txt_CMLBTG.Text = "450"
        txt_CMSystemC.Text = "17677"
        txt_CMPeakL.Text = "9400"
        txt_CMReferenceYearThermalGroups.Text = "5585"
        txt_CMReferenceYearHydroGroups.Text = "4539"
        txt_CMReferenceYearWindGroups.Text = "3378"
        txt_CMReferenceYearSRPGroups.Text = "1375"

        ' A final explicit margin calculation runs once every box holds its example value.
        CM_RMcalculation()

    End Sub

    ''' <summary>
    ''' Each cleared box fires its TextChanged handler, so recalculations run on empty boxes during
    ''' clearing. txt_CMReferenceMarginSolution is cleared last, after the CM_RMcalculation run
    ''' triggered by clearing txt_CMUnavailableC, so no handler in this sequence runs after it.
    ''' </summary>
    Private Sub btn_CMReferenceMarginClearData_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMReferenceMarginClearData.Click
        txt_CMLBHG.Text = ""
        txt_CMLH.Text = ""
        txt_CMLW.Text = ""
        txt_CMLSRP.Text = ""
        txt_CMLBTG.Text = ""
        txt_CMSystemC.Text = ""
        txt_CMPeakL.Text = ""
        txt_CMReferenceYearThermalGroups.Text = ""
        txt_CMReferenceYearHydroGroups.Text = ""
        txt_CMReferenceYearWindGroups.Text = ""
        txt_CMReferenceYearSRPGroups.Text = ""
        txt_CMUnavailableC.Text = ""
        txt_CMReferenceMarginSolution.Text = ""

    End Sub

    ''' <summary>
    ''' Allows digits (codes 48 to 57), the decimal point (46) and Backspace (8). Any other key is
    ''' swallowed by setting Handled and is reported with a message box. Pasted text and code
    ''' assignments do not pass through this filter.
    ''' </summary>
    Private Sub txt_CMLBHG_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMLBHG.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else : e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)

        End If
    End Sub

    ''' <summary>
    ''' Same filter without the decimal point, so typed values are whole numbers, as the
    ''' Integer.TryParse in the Leave handler also requires.
    ''' </summary>
    Private Sub txt_CMLH_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMLH.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else : e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)

        End If
    End Sub


    Private Sub txt_CMLW_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMLW.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else : e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)

        End If
    End Sub

    Private Sub txt_CMLSRP_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMLSRP.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else : e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)

        End If
    End Sub

    ''' <summary>
    ''' Decimal values are accepted here, as in the peak load and group capacity boxes below.
    ''' </summary>
    Private Sub txt_CMLBTG_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMLBTG.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else : e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)

        End If
    End Sub

    Private Sub txt_CMPeakL_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMPeakL.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else : e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)

        End If
    End Sub

    Private Sub txt_CMReferenceYearThermalGroups_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMReferenceYearThermalGroups.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else : e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)

        End If
    End Sub

    Private Sub txt_CMReferenceYearHydroGroups_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMReferenceYearHydroGroups.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else : e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)

        End If
    End Sub

    Private Sub txt_CMReferenceYearWindGroups_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMReferenceYearWindGroups.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else : e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)

        End If
    End Sub

    Private Sub txt_CMReferenceYearSRPGroups_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMReferenceYearSRPGroups.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else : e.Handled = True
            MsgBox("Only numbers are allowed", MsgBoxStyle.Information)

        End If
    End Sub

#End Region




    ''' <summary>
    ''' Writes each box's current text to its own .inc file in gamsdir\projdir under the user's
    ''' Documents folder. The calculations are not rerun first, so the saved results are whatever
    ''' the last TextChanged cascade left. Four DgvtoTxt routines are used: the three percentage
    ''' boxes share one, the solution has its own, txt_CMLBHG has another, and the remaining boxes
    ''' share a fourth.
    ''' </summary>
    Private Sub btn_FormRMCMSave_Click(sender As System.Object, e As System.EventArgs) Handles btn_FormRMCMSave.Click
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(txt_CMLBHG, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\CM_LossHydroGroups.inc") 'save hydrogroup losses
        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso_percentagem(txt_CMLH, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\CM_LackHydro.inc") 'save lack of hydro
        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso_percentagem(txt_CMLW, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\CM_LackWind.inc") 'save lack of wind
        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso_percentagem(txt_CMLSRP, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\CM_LackSRP.inc") 'save lack of SRP
        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMLBTG, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\CM_LossThermalGroups.inc") 'save losses thermal groups
        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMSystemC, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\CM_SystemCapacity.inc") 'save system capacity

        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMPeakL, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\CM_ReferenceMarginPeakLoad.inc") 'save peak load
        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMReferenceYearThermalGroups, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\CM_ThermalCapacity.inc") 'save thermal capacity
        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMReferenceYearHydroGroups, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\CM_HydroCapacity.inc") 'save hydro capacity
        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMReferenceYearWindGroups, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\CM_WindCapacity.inc") 'save wind capacity
        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMReferenceYearSRPGroups, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\CM_SRPCapacity.inc") 'save SRP capacity
        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMUnavailableC, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\CM_UnabalableCapacity.inc") 'save unavailable capacity

        ' The solution box is the only one written through this routine, and it is saved after all
        ' of its inputs.
        Call DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(txt_CMReferenceMarginSolution, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir\CM_ReferenceMargin.inc") 'save reference margin
    End Sub


    ''' <summary>
    ''' Unavailable capacity is read-only to the user, so this runs only when code writes it, and it
    ''' chains into CM_RMcalculation.
    ''' </summary>
    Private Sub txt_CMUnavailableC_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_CMUnavailableC.TextChanged
        CM_RMcalculation()
    End Sub

    Private Sub txt_CMLH_Leave(sender As Object, e As System.EventArgs) Handles txt_CMLH.Leave
        ' An empty box is skipped. Text that is not a whole number, or a value over 100, is cleared
        ' rather than clamped, which fires TextChanged and recalculates, and focus returns to the
        ' box for re-entry.
        Dim value As Integer
        ' Worked case: "150" parses to 150, which is over 100, so it is cleared. "100" passes.
        ' Because AndAlso stops at the first false test, TryParse never runs on an empty box.
        If txt_CMLH.Text <> "" AndAlso (Not Integer.TryParse(txt_CMLH.Text, value) OrElse value > 100) Then
            MsgBox("An invalid number was inserted! Please note that maximum value allowed is 100. Please proceed to the alteration.")
            txt_CMLH.Clear()
            ' Focus is requested through BeginInvoke so that it happens after the Leave event and
            ' the pending focus change finish. Calling Focus directly inside Leave would be
            ' overridden by that move.
            Me.BeginInvoke(New MethodInvoker(Sub() txt_CMLH.Focus()))
        End If

    End Sub

    Private Sub txt_CMLW_Leave(sender As Object, e As System.EventArgs) Handles txt_CMLW.Leave
        Dim value As Integer
        ' Same rule as txt_CMLH. Pasted text such as "7.5" fails Integer.TryParse and is cleared,
        ' since the KeyPress filter never sees pasted text.
        If txt_CMLW.Text <> "" AndAlso (Not Integer.TryParse(txt_CMLW.Text, value) OrElse value > 100) Then
            MsgBox("An invalid number was inserted! Please note that maximum value allowed is 100. Please proceed to the alteration.")
            txt_CMLW.Clear()
            Me.BeginInvoke(New MethodInvoker(Sub() txt_CMLW.Focus()))
        End If

    End Sub

    Private Sub txt_CMLSRP_Leave(sender As Object, e As System.EventArgs) Handles txt_CMLSRP.Leave
        Dim value As Integer
        If txt_CMLSRP.Text <> "" AndAlso (Not Integer.TryParse(txt_CMLSRP.Text, value) OrElse value > 100) Then
            MsgBox("An invalid number was inserted! Please note that maximum value allowed is 100. Please proceed to the alteration.")
            ' Clearing fires TextChanged, so CM_UCcalculation reruns with this box empty before
            ' the user enters a new value.
            txt_CMLSRP.Clear()
            Me.BeginInvoke(New MethodInvoker(Sub() txt_CMLSRP.Focus()))
        End If
    End Sub
End Class
