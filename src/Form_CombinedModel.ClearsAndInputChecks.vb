' Form_CombinedModel screens what the user types before it reaches the model's inputs, using four
' groups of handlers. KeyPress handlers filter single keystrokes in the text boxes. Click handlers
' pass a grid, sometimes with a number, to the DatagridviewClear helpers. CellEndEdit handlers
' blank a cell whose finished value is not numeric. KeyDown handlers hand the grid to CopyPaste
' when Ctrl+V is pressed. The part declares no fields of its own and works only on designer
' controls and the helper modules. A grid is wired either through a shared Handles list, where
' sender identifies it, or through its own pair of handlers that name it directly, and it should
' not be wired both ways.
Partial Public Class Form_CombinedModel
    Inherits System.Windows.Forms.Form

#Region "Which is the decimal separator"

#Region "txt_CMSpinReserve"
    ''' <summary>
    ''' Accepts only key codes 48–57 (digits 0–9), 46 (period) and 8 (Backspace); every other key is
    ''' suppressed and followed by a notice. Example: typing "12,5" lets '1' (49) and '2' (50)
    ''' through, blocks ',' (44) with the message, then accepts '5' (53), so the box shows "125".
    ''' </summary>
    Private Sub txt_CMSpinReserve_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMSpinReserve.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' Leaving Handled False lets the TextBox insert the character as usual; Backspace must
            ' be in the accepted set because it arrives here as character 8, while Delete and the
            ' arrow keys raise no KeyPress and are never filtered.
            e.Handled = False
        Else
            ' Setting Handled in KeyPress is what stops the character from being inserted; the
            ' message box alone would not prevent it.
            e.Handled = True
            ' The box is modal and appears once for each rejected key, so the user must dismiss it
            ' before typing again.
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

#End Region

#Region "txt_CMPumpingCosts"
    ''' <summary>
    ''' Uses the same set as the reserve box above, so the minus sign (45) is rejected and no
    ''' negative value can be typed here.
    ''' </summary>
    Private Sub txt_CMPumpingCosts_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMPumpingCosts.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' An accepted key goes into the text unchanged; nothing is converted to a number at
            ' this point.
            e.Handled = False
        Else
            ' A rejected key is dropped before it reaches the text.
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

#End Region

#Region "txt_CMEmissionsChoice"
    ''' <summary>
    ''' The test sees only the single key pressed, never the text already in the box. It keeps the
    ''' character set but not the number format, so whatever reads this text later still has to
    ''' parse it.
    ''' </summary>
    Private Sub txt_CMEmissionsChoice_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMEmissionsChoice.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' Period (46) is the only decimal mark this filter lets through.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

#End Region

#Region "txt_CMEmissionsCost"
    ''' <summary>
    ''' Same digit, period and Backspace set; a typed "1.5" passes as 49, 46, 53.
    ''' </summary>
    Private Sub txt_CMEmissionsCost_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMEmissionsCost.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

#End Region

#Region "txt_CMHydroInitialReserve"
    ''' <summary>
    ''' Asc is compared with plain code ranges, so only the ten ASCII digits count as numbers here.
    ''' </summary>
    Private Sub txt_CMHydroInitialReserve_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMHydroInitialReserve.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' Accepted keys include Backspace, so the user can still remove characters typed
            ' earlier.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

#End Region

#Region "txt_CMMaxHydroReservelevel"
    ''' <summary>
    ''' The same accepted set is kept for every level and reserve box in this region.
    ''' </summary>
    Private Sub txt_CMMaxHydroReservelevel_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMMaxHydroReservelevel.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' Returning with Handled False leaves insertion to the TextBox.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

#End Region

#Region "txt_CMMaxPumpingReservelevel"
    ''' <summary>
    ''' Identical filter; if the accepted set changes, the handlers above must be changed one by
    ''' one, because each repeats the whole test.
    ''' </summary>
    Private Sub txt_CMMaxPumpingReservelevel_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMMaxPumpingReservelevel.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' Accepted key: the TextBox processes it normally.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub
#End Region

#Region "txt_CMPumpingInitialReserve"
    ''' <summary>
    ''' The initial-reserve input also excludes the minus sign, like the other reserve and level
    ''' boxes.
    ''' </summary>
    Private Sub txt_CMPumpingInitialReserve_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMPumpingInitialReserve.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' Accepted key passes through unchanged.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

#End Region

#Region "txt_CMMinPumpingReservelevel"
    ''' <summary>
    ''' Last box in the non-negative group; the coefficient boxes that follow use a wider set.
    ''' </summary>
    Private Sub txt_CMMinPumpingReservelevel_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMMinPumpingReservelevel.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' Accepted key passes through unchanged.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub

#End Region

#Region "txt_CMCoalFuelCoeficientA"
    ''' <summary>
    ''' Coefficient boxes widen the set with the range 45–46, which covers '-' (45) as well as '.'
    ''' (46), so negative coefficients can be typed. Example: "-0.03" passes key by key as 45, 48,
    ''' 46, 48, 51.
    ''' </summary>
    Private Sub txt_CMCoalFuelCoeficientA_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMCoalFuelCoeficientA.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then
            ' The minus sign is accepted at any position, because only the key is tested and not
            ' where it lands in the text.
            e.Handled = False
        Else
            ' A rejected key, such as ',' (44) just below the 45–46 range, is suppressed here.
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub
#End Region

#Region "txt_CMCoalFuelCoeficientB"
    ''' <summary>
    ''' Same widened set as coefficient A: digits, '-', '.' and Backspace.
    ''' </summary>
    Private Sub txt_CMCoalFuelCoeficientB_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMCoalFuelCoeficientB.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then
            ' Accepted key, including '-', goes into the text as typed.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub
#End Region

#Region "txt_CMCoalFuelCoeficientC"
    ''' <summary>
    ''' Third coefficient of the same group; it keeps the 45–46 range so that negative values stay
    ''' possible.
    ''' </summary>
    Private Sub txt_CMCoalFuelCoeficientC_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMCoalFuelCoeficientC.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then
            ' Accepted key passes through unchanged.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub
#End Region

#Region "txt_CMCoalEmissionsCoeficientA"
    ''' <summary>
    ''' The emissions coefficients use the same widened filter as the fuel coefficients.
    ''' </summary>
    Private Sub txt_CMCoalEmissionsCoeficientA_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMCoalEmissionsCoeficientA.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then
            ' Accepted key passes through unchanged.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub
#End Region

#Region "txt_CMCoalEmissionsCoeficientB"
    ''' <summary>
    ''' Same rule: '-' (45) and '.' (46) are accepted together through one range check.
    ''' </summary>
    Private Sub txt_CMCoalEmissionsCoeficientB_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMCoalEmissionsCoeficientB.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then
            ' Accepted key passes through unchanged.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub
#End Region

#Region "txt_CMCoalEmissionsCoeficientC"
    ''' <summary>
    ''' Coefficient C of the emissions set also accepts the minus sign.
    ''' </summary>
    Private Sub txt_CMCoalEmissionsCoeficientC_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMCoalEmissionsCoeficientC.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then
            ' Accepted key passes through unchanged.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub
#End Region

#Region "txt_CMGasFuelCoeficientA"
    ''' <summary>
    ''' The gas fuel coefficients repeat the coal filter exactly.
    ''' </summary>
    Private Sub txt_CMGasFuelCoeficientA_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMGasFuelCoeficientA.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then
            ' Accepted key passes through unchanged.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub
#End Region

#Region "txt_CMGasFuelCoeficientB"
    ''' <summary>
    ''' Same widened set; a typed "1e-3" is stopped at 'e' (101).
    ''' </summary>
    Private Sub txt_CMGasFuelCoeficientB_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMGasFuelCoeficientB.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then
            ' Accepted key passes through unchanged.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub
#End Region

#Region "txt_CMGasFuelCoeficientC"
    ''' <summary>
    ''' Gas coefficient C keeps the same set of accepted keys.
    ''' </summary>
    Private Sub txt_CMGasFuelCoeficientC_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMGasFuelCoeficientC.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then
            ' Accepted key passes through unchanged.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub
#End Region

#Region "txt_CMGasEmissionsCoeficientA"
    ''' <summary>
    ''' The gas emissions coefficients accept the same keys as the fuel coefficients.
    ''' </summary>
    Private Sub txt_CMGasEmissionsCoeficientA_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMGasEmissionsCoeficientA.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then
            ' Accepted key passes through unchanged.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub
#End Region

#Region "txt_CMGasEmissionsCoeficientB"
    ''' <summary>
    ''' Same filter; Backspace (8) stays allowed so that entries can be corrected.
    ''' </summary>
    Private Sub txt_CMGasEmissionsCoeficientB_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMGasEmissionsCoeficientB.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then
            ' Accepted key passes through unchanged.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub
#End Region

#Region "txt_CMGasEmissionsCoeficientC"
    ''' <summary>
    ''' Last coefficient box; it keeps the 45–46 range like the rest of its group.
    ''' </summary>
    Private Sub txt_CMGasEmissionsCoeficientC_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMGasEmissionsCoeficientC.KeyPress
        'Elimina a utilização das vírgula na introdução dos textboxs.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 45 And Asc(e.KeyChar) <= 46) Or Asc(e.KeyChar) = 8 Then
            ' Accepted key passes through unchanged.
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)
        End If
    End Sub
#End Region

#End Region

#Region "Buttons => Clear"

    '====================================================================================================

    Private Sub btn_CMDemandClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMDemandClear.Click
        ' The Demand and SRP grids pass 3 to the Choice variant, while the availability, inflow
        ' and coal/gas installed-capacity grids pass 2. The meaning of the number lives in
        ' DatagridviewClear, so a new button should use the same value as the grid it resembles.
        Call DatagridviewClear.Datagridview_ColumnClear_Choice(dgv_CMDemand, 3)
    End Sub

    ''' <summary>
    ''' Uses the same helper and argument as the demand grid.
    ''' </summary>
    Private Sub btn_CMSRPClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMSRPClear.Click
        Call DatagridviewClear.Datagridview_ColumnClear_Choice(dgv_CMSRP, 3)
    End Sub

    ''' <summary>
    ''' The four coal and gas unit grids use Datagridview_Clear, a different helper from the
    ''' column-clear calls used by the capacity, lifetime and load grids.
    ''' </summary>
    Private Sub btn_CMECoalClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMECoalClear.Click
        ' The unit-name grids lose all their rows; a new validation then empties the tables built from them.
        Call DatagridviewClear.Datagridview_Clear(dgv_CMECoal)
    End Sub

    ''' <summary>
    ''' Same whole-grid helper as the coal grid above.
    ''' </summary>
    Private Sub btn_CMEGasClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMEGasClear.Click
        Call DatagridviewClear.Datagridview_Clear(dgv_CMEGas)
    End Sub

    ''' <summary>
    ''' Whole-grid clear, as for the existing coal grid.
    ''' </summary>
    Private Sub btn_CMNCoalClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMNCoalClear.Click
        Call DatagridviewClear.Datagridview_Clear(dgv_CMNCoal)
    End Sub

    ''' <summary>
    ''' Whole-grid clear, as for the other gas grid.
    ''' </summary>
    Private Sub btn_CMNGasClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMNGasClear.Click
        Call DatagridviewClear.Datagridview_Clear(dgv_CMNGas)
    End Sub

    ''' <summary>
    ''' The installed-capacity, lifetime, peak-load and modular-capacity grids call
    ''' Datagridview_ColumnClear with no extra argument.
    ''' </summary>
    Private Sub btn_CMEHydroInstalledCapacityClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMEHydroInstalledCapacityClear.Click
        Call DatagridviewClear.Datagridview_ColumnClear(dgv_CMHydroInstalledCapacity)
    End Sub

    ''' <summary>
    ''' Same column-clear call, applied to the run-of-river capacity grid.
    ''' </summary>
    Private Sub btn_CMERunofriverInstalledCapacityClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMERunofriverInstalledCapacityClear.Click
        Call DatagridviewClear.Datagridview_ColumnClear(dgv_CMRunofRiverInstalledCapacity)
    End Sub

    ''' <summary>
    ''' Same column-clear call, applied to the pumping capacity grid.
    ''' </summary>
    Private Sub btn_CMEPumpingInstalledCapacityClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMEPumpingInstalledCapacityClear.Click
        Call DatagridviewClear.Datagridview_ColumnClear(dgv_CMPumpingInstalledCapacity)
    End Sub

    ''' <summary>
    ''' Same column-clear call, applied to the wind capacity grid.
    ''' </summary>
    Private Sub btn_CMEWindInstalledCapacityClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMEWindInstalledCapacityClear.Click
        Call DatagridviewClear.Datagridview_ColumnClear(dgv_CMWindInstalledCapacity)
    End Sub

    ''' <summary>
    ''' The lifetime grids share the column-clear helper with the capacity grids.
    ''' </summary>
    Private Sub btn_CMNHydroLifetimeClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMNHydroLifetimeClear.Click
        Call DatagridviewClear.Datagridview_ColumnClear(dgv_CMNHydroLifetime)
    End Sub

    ''' <summary>
    ''' Column-clear for the pumping lifetime grid.
    ''' </summary>
    Private Sub btn_CMNPumpingLifetimeClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMNPumpingLifetimeClear.Click
        Call DatagridviewClear.Datagridview_ColumnClear(dgv_CMNPumpingLifetime)
    End Sub

    ''' <summary>
    ''' Column-clear for the run-of-river lifetime grid.
    ''' </summary>
    Private Sub btn_CMNRunofriverLifetimeClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMNRunofriverLifetimeClear.Click
        Call DatagridviewClear.Datagridview_ColumnClear(dgv_CMNRunofriverLifetime)
    End Sub

    ''' <summary>
    ''' Column-clear for the wind lifetime grid.
    ''' </summary>
    Private Sub btn_CMNWindLifetimeClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMNWindLifetimeClear.Click
        Call DatagridviewClear.Datagridview_ColumnClear(dgv_CMNWindLifetime)
    End Sub

    ''' <summary>
    ''' Button3 is bound to dgv_CMSRPInstalledPower only through this Handles clause, which names
    ''' the control by its field name, so a rename must keep the clause in step.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Plain column-clear, as for the other installed-power grids.
        Call DatagridviewClear.Datagridview_ColumnClear(dgv_CMSRPInstalledPower)
    End Sub

    Private Sub btn_CMRoRAvailabilityClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMRoRAvailabilityClear.Click
        ' Passes 2, as the other availability grid does.
        Call DatagridviewClear.Datagridview_ColumnClear_Choice(dgv_CMRoRAvailability, 2)
    End Sub

    Private Sub btn_CMWindAvailabilityClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMWindAvailabilityClear.Click
        ' Same argument as the run-of-river availability grid.
        Call DatagridviewClear.Datagridview_ColumnClear_Choice(dgv_CMWindAvailability, 2)
    End Sub

    Private Sub btn_CMPeakLoadClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMPeakLoadClear.Click
        ' The peak-load grid uses the column-clear helper without an argument.
        Call DatagridviewClear.Datagridview_ColumnClear(dgv_CMPeakLoad)
    End Sub

    Private Sub btn_CMInflowsClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMInflowsClear.Click
        ' The inflows grid uses the Choice variant with 2, like the availability grids.
        Call DatagridviewClear.Datagridview_ColumnClear_Choice(dgv_CMInflows, 2)
    End Sub

    Private Sub btn_CMCoalInstalledCapacityClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMCoalInstalledCapacityClear.Click
        ' The coal installed-capacity grid passes 2, unlike the hydro, run-of-river, pumping and
        ' wind capacity grids, which use ColumnClear.
        Call DatagridviewClear.Datagridview_ColumnClear_Choice(dgv_CMCoalInstalledCapacity, 2)
    End Sub

    Private Sub btn_CMGasInstalledCapacityClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMGasInstalledCapacityClear.Click
        ' Same argument as the coal installed-capacity grid.
        Call DatagridviewClear.Datagridview_ColumnClear_Choice(dgv_CMGasInstalledCapacity, 2)
    End Sub

    Private Sub btn_CMCoalModularCapacityClear_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMCoalModularCapacityClear.Click
        ' The modular-capacity grids use ColumnClear without an argument.
        Call DatagridviewClear.Datagridview_ColumnClear(dgv_CMCoalModularCapacity)
    End Sub

    Private Sub btn_CMGasModularCapacityC_Click(sender As System.Object, e As System.EventArgs) Handles btn_CMGasModularCapacityC.Click
        ' Same helper as the coal modular-capacity grid.
        Call DatagridviewClear.Datagridview_ColumnClear(dgv_CMGasModularCapacity)
    End Sub

    '====================================================================================================

#End Region

#Region "Toolstrips => Copy/Paste"

    '19/03/2014 - Inicio
    '=============================================================================================

    Private Sub dgv_CMInflows_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMInflows.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMInflows.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' Item takes the column first, then the row. "Not IsNumeric(...) = True" reads as Not
            ' (IsNumeric(...) = True), because comparison binds tighter than Not, so this branch
            ' runs exactly when the value is not numeric. Example: "12.5" is kept as typed, while
            ' "abc" becomes an empty string.
            dgv_CMInflows.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    Private Sub dgv_CMInflows_CellValueChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMInflows.CellValueChanged

    End Sub
    '=============================================================================================
    ''' <summary>
    ''' The same numeric check as the grids below, for every other grid of the screen: the grid is
    ''' the sender.
    ''' </summary>
    Private Sub dgv_CMGrids_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMDemand.CellEndEdit, dgv_CMSRP.CellEndEdit,
            dgv_CMPeakLoad.CellEndEdit, dgv_CMSRPInstalledPower.CellEndEdit, dgv_CMRoRAvailability.CellEndEdit, dgv_CMWindAvailability.CellEndEdit,
            dgv_CMELargeHydroVOMCosts.CellEndEdit, dgv_CMERunofriverVOMCosts.CellEndEdit, dgv_CMEPumpingVOMCosts.CellEndEdit, dgv_CMEWindVOMCosts.CellEndEdit,
            dgv_CMHydroInstalledCapacity.CellEndEdit, dgv_CMRunofRiverInstalledCapacity.CellEndEdit, dgv_CMPumpingInstalledCapacity.CellEndEdit, dgv_CMWindInstalledCapacity.CellEndEdit,
            dgv_CMNCoalLifetime.CellEndEdit, dgv_CMNGasLifetime.CellEndEdit, dgv_CMNHydroLifetime.CellEndEdit, dgv_CMNRunofriverLifetime.CellEndEdit, dgv_CMNPumpingLifetime.CellEndEdit, dgv_CMNWindLifetime.CellEndEdit,
            dgv_CMNLargeHydroInvestmentCosts.CellEndEdit, dgv_CMNRunofriverInvestmentCosts.CellEndEdit, dgv_CMNPumpingInvestmentCosts.CellEndEdit, dgv_CMNWindInvestmentCosts.CellEndEdit,
            dgv_CMNLargeHydroFOMCosts.CellEndEdit, dgv_CMNRunofriverFOMCosts.CellEndEdit, dgv_CMNPumpingFOMCosts.CellEndEdit, dgv_CMNWindFOMCosts.CellEndEdit,
            dgv_CMNLargeHydroVOMCosts.CellEndEdit, dgv_CMNRunofriverVOMCosts.CellEndEdit, dgv_CMNPumpingVOMCosts.CellEndEdit, dgv_CMNWindVOMCosts.CellEndEdit
        ' sender is the grid whose cell was edited, so one body serves every grid in the list. The
        ' implicit conversion requires each listed event source to be a DataGridView.
        ' dgv_CMInflows is absent from this list because it has its own CellEndEdit above.
        Dim dgv As DataGridView = sender
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' The cell is left holding an empty string, not Nothing, so later readers of these
            ' grids see "" both for rejected input and for a cell the user left empty.
            dgv.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' This shared Ctrl+V handler includes dgv_CMInflows, unlike the shared CellEndEdit list. A
    ''' grid listed here must not also get its own KeyDown handler with the same call, or each
    ''' Ctrl+V would run the helper twice.
    ''' </summary>
    Private Sub dgv_CMGrids_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMDemand.KeyDown, dgv_CMSRP.KeyDown, dgv_CMInflows.KeyDown,
            dgv_CMPeakLoad.KeyDown, dgv_CMSRPInstalledPower.KeyDown, dgv_CMRoRAvailability.KeyDown, dgv_CMWindAvailability.KeyDown,
            dgv_CMELargeHydroVOMCosts.KeyDown, dgv_CMERunofriverVOMCosts.KeyDown, dgv_CMEPumpingVOMCosts.KeyDown, dgv_CMEWindVOMCosts.KeyDown,
            dgv_CMHydroInstalledCapacity.KeyDown, dgv_CMRunofRiverInstalledCapacity.KeyDown, dgv_CMPumpingInstalledCapacity.KeyDown, dgv_CMWindInstalledCapacity.KeyDown,
            dgv_CMNCoalLifetime.KeyDown, dgv_CMNGasLifetime.KeyDown, dgv_CMNHydroLifetime.KeyDown, dgv_CMNRunofriverLifetime.KeyDown, dgv_CMNPumpingLifetime.KeyDown, dgv_CMNWindLifetime.KeyDown,
            dgv_CMNLargeHydroInvestmentCosts.KeyDown, dgv_CMNRunofriverInvestmentCosts.KeyDown, dgv_CMNPumpingInvestmentCosts.KeyDown, dgv_CMNWindInvestmentCosts.KeyDown,
            dgv_CMNLargeHydroFOMCosts.KeyDown, dgv_CMNRunofriverFOMCosts.KeyDown, dgv_CMNPumpingFOMCosts.KeyDown, dgv_CMNWindFOMCosts.KeyDown,
            dgv_CMNLargeHydroVOMCosts.KeyDown, dgv_CMNRunofriverVOMCosts.KeyDown, dgv_CMNPumpingVOMCosts.KeyDown, dgv_CMNWindVOMCosts.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' "e.Control And e.KeyCode = Keys.V" groups as Control And (KeyCode = V), because =
            ' binds tighter than And; only Control is tested, so Ctrl+Shift+V also matches.
            ' e.Handled stays False, so the grid still processes the key after CopyPaste returns.
            CopyPaste.pastefromclipboardtodatagridview(sender)
        End If
    End Sub
    '=============================================================================================
    Private Sub dgv_CMNCoalInvestmentcosts_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMNCoalInvestmentcosts.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMNCoalInvestmentcosts.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' Same blanking rule as the shared handler, except that this grid is named directly
            ' instead of being taken from sender.
            dgv_CMNCoalInvestmentcosts.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' This grid has its own KeyDown handler and so stays out of the shared Handles list above.
    ''' </summary>
    Private Sub dgv_CMNCoalInvestmentcosts_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMNCoalInvestmentcosts.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' Passing the field instead of sender reaches the same grid, because this handler is
            ' wired to that grid only.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMNCoalInvestmentcosts)
        End If
    End Sub
    '=============================================================================================
    Private Sub dgv_CMNGasInvestmentcosts_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMNGasInvestmentcosts.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMNGasInvestmentcosts.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' A non-numeric entry in the new gas investment-cost grid is replaced by an empty
            ' string.
            dgv_CMNGasInvestmentcosts.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Separate handler, kept out of the shared list so that paste runs only once.
    ''' </summary>
    Private Sub dgv_CMNGasInvestmentcosts_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMNGasInvestmentcosts.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' The grid is passed by name, not through sender.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMNGasInvestmentcosts)
        End If
    End Sub

    '=============================================================================================
    Private Sub dgv_CMNCoalVOMcosts_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMNCoalVOMcosts.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMNCoalVOMcosts.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' Same check: "3.2" stays, "n/a" becomes "".
            dgv_CMNCoalVOMcosts.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Own KeyDown handler, outside the shared list.
    ''' </summary>
    Private Sub dgv_CMNCoalVOMcosts_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMNCoalVOMcosts.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' Ctrl held with V: the grid is handed to CopyPaste by name.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMNCoalVOMcosts)
        End If
    End Sub
    '=============================================================================================
    Private Sub dgv_CMNGasVOMcosts_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMNGasVOMcosts.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMNGasVOMcosts.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' Empty cell values fail IsNumeric too and are simply rewritten as "".
            dgv_CMNGasVOMcosts.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Separate paste handler for this grid.
    ''' </summary>
    Private Sub dgv_CMNGasVOMcosts_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMNGasVOMcosts.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' Calls the same helper as every other grid in this region.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMNGasVOMcosts)
        End If
    End Sub

    '=============================================================================================
    Private Sub dgv_CMECoalVOMcosts_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMECoalVOMcosts.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMECoalVOMcosts.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' The existing-coal VOM grid keeps its own blanking handler.
            dgv_CMECoalVOMcosts.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Own KeyDown handler; adding this grid to the shared list as well would run paste twice.
    ''' </summary>
    Private Sub dgv_CMECoalVOMcosts_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMECoalVOMcosts.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' Grid passed by its field name.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMECoalVOMcosts)
        End If
    End Sub
    '=============================================================================================
    Private Sub dgv_CMEGasVOMcosts_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMEGasVOMcosts.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMEGasVOMcosts.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' Same numeric check for the existing-gas VOM grid.
            dgv_CMEGasVOMcosts.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Separate paste handler for this grid.
    ''' </summary>
    Private Sub dgv_CMEGasVOMcosts_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMEGasVOMcosts.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' Grid passed by its field name.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMEGasVOMcosts)
        End If
    End Sub
    '=============================================================================================
    Private Sub dgv_CMNCoalFOMcosts_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMNCoalFOMcosts.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMNCoalFOMcosts.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' Values accepted by IsNumeric are kept as typed; nothing here converts them to
            ' numbers.
            dgv_CMNCoalFOMcosts.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Own KeyDown handler, outside the shared list.
    ''' </summary>
    Private Sub dgv_CMNCoalFOMcosts_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMNCoalFOMcosts.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' Grid passed by its field name.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMNCoalFOMcosts)
        End If
    End Sub

    '=============================================================================================
    Private Sub dgv_CMNGasFOMcosts_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMNGasFOMcosts.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMNGasFOMcosts.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' A failed check leaves the cell as "".
            dgv_CMNGasFOMcosts.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Separate paste handler for this grid.
    ''' </summary>
    Private Sub dgv_CMNGasFOMcosts_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMNGasFOMcosts.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' Grid passed by its field name.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMNGasFOMcosts)
        End If
    End Sub
    '=============================================================================================
    Private Sub dgv_CMCoalInstalledCapacity_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMCoalInstalledCapacity.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMCoalInstalledCapacity.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' The coal installed-capacity grid checks cells here; its clear button passes 2 to the
            ' Choice helper.
            dgv_CMCoalInstalledCapacity.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Own paste handler, matching its own CellEndEdit.
    ''' </summary>
    Private Sub dgv_CMCoalInstalledCapacity_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMCoalInstalledCapacity.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' Grid passed by its field name.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMCoalInstalledCapacity)
        End If
    End Sub
    '=============================================================================================
    Private Sub dgv_CMGasInstalledCapacity_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMGasInstalledCapacity.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMGasInstalledCapacity.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' Same blanking for the gas installed-capacity grid.
            dgv_CMGasInstalledCapacity.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Separate paste handler for this grid.
    ''' </summary>
    Private Sub dgv_CMGasInstalledCapacity_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMGasInstalledCapacity.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' Grid passed by its field name.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMGasInstalledCapacity)
        End If
    End Sub
    '=============================================================================================
    Private Sub dgv_CMCoalModularCapacity_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMCoalModularCapacity.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMCoalModularCapacity.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' Modular-capacity cells are held to the same numeric rule.
            dgv_CMCoalModularCapacity.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Own KeyDown handler, outside the shared list.
    ''' </summary>
    Private Sub dgv_CMCoalModularCapacity_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMCoalModularCapacity.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' Grid passed by its field name.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMCoalModularCapacity)
        End If
    End Sub

    '=============================================================================================
    Private Sub dgv_CMGasModularCapacity_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMGasModularCapacity.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMGasModularCapacity.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' Same check for the gas modular-capacity grid.
            dgv_CMGasModularCapacity.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Separate paste handler for this grid.
    ''' </summary>
    Private Sub dgv_CMGasModularCapacity_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMGasModularCapacity.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' Grid passed by its field name.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMGasModularCapacity)
        End If
    End Sub

    ''' <summary>
    ''' The existing-gas fuel-cost grid has its own handler and appears in no shared list.
    ''' </summary>
    Private Sub dgv_CMEGasFuelCost_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMEGasFuelCost.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMEGasFuelCost.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' A rejected value leaves an empty string in the cell.
            dgv_CMEGasFuelCost.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Own paste handler for the existing-gas fuel-cost grid.
    ''' </summary>
    Private Sub dgv_CMEGasFuelCost_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMEGasFuelCost.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' Grid passed by its field name.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMEGasFuelCost)
        End If
    End Sub

    ''' <summary>
    ''' The new-gas fuel-cost grid is handled the same way as the existing-gas one.
    ''' </summary>
    Private Sub dgv_CMNGasFuelCost_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_CMNGasFuelCost.CellEndEdit
        'Elimina qualquer valor não numérico nas células do datagridview
        If Not IsNumeric(dgv_CMNGasFuelCost.Item(e.ColumnIndex, e.RowIndex).Value) = True Then
            ' A rejected value leaves an empty string in the cell.
            dgv_CMNGasFuelCost.Item(e.ColumnIndex, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Own paste handler; this grid appears in no shared KeyDown list.
    ''' </summary>
    Private Sub dgv_CMNGasFuelCost_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgv_CMNGasFuelCost.KeyDown
        'Perform a paste operation if the user does a Ctrl-V
        If (e.Control And e.KeyCode = Keys.V) Then
            ' Grid passed by its field name.
            CopyPaste.pastefromclipboardtodatagridview(dgv_CMNGasFuelCost)
        End If
    End Sub
#End Region

End Class
