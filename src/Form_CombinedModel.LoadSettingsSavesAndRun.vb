' Writes the Combined Model inputs on this form to .inc files in the gamsdir\projdir folder under
' the user's Documents, picks which GAMS model file to run from the horizon and option controls,
' and keeps the year-based grids in step with the horizon start and end controls. Each Save button
' writes its own group of text boxes or grids through DgvtoTxt. The run button only passes a .gms
' path to Gams.ExecutarGAMS, so the files on disk hold whatever the Save buttons last wrote. The
' start and end controls share one ValueChanged handler, which Load also calls once after
' preparing the peak-load and installed-power grids. Until the window handle exists, that handler
' returns without doing anything.
Partial Public Class Form_CombinedModel
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Writes the three potential text boxes, each to its own .inc file. The first call uses the
    ''' plain Guardar_textbox_TXT_sem_opendialog and the rest use the _sem_aviso variant, the same
    ''' first-then-rest split that every multi-box Save handler in this form follows.
    ''' </summary>
    Private Sub btn_CMPotentialSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMPotentialSave.Click

        ' The path is the Documents folder joined to a fixed relative part by string
        ' concatenation. This handler does not create the gamsdir\projdir folder itself; the path
        ' is passed on exactly as built.
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(txt_CMWindOnshorePotential, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_WindOnshorePotential.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMWindOffshorePotential, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_WindOffshorePotential.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMHydroPotential, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_HydroPotential.inc")

    End Sub

    ''' <summary>
    ''' Every grid Save handler in this form has this same shape and differs only in the file name
    ''' and the grid it passes.
    ''' </summary>
    Private Sub btn_CMRoRAvailabilitySave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMRoRAvailabilitySave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_RoRAvailability.inc"

        ' Every grid Save in this form passes the same "." and " " arguments. A change here should
        ' be made to all of them so the .inc files keep one format.
        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMRoRAvailability)

    End Sub

    Private Sub btn_CMWindAvailabilitySave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMWindAvailabilitySave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_WindAvailability.inc"

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMWindAvailability)

    End Sub

    ''' <summary>
    ''' Writes five separate files from the emissions, discount-rate, spinning-reserve, pumping-cost
    ''' and emissions-choice boxes.
    ''' </summary>
    Private Sub btn_OtherConsiderationsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OtherConsiderationsSave.Click

        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(txt_CMEmissionsCost, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_EmissionsCost.inc")
        ' Discount rate and spinning reserve go through the _percentagem variant, unlike the other
        ' boxes in this group.
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso_percentagem(txt_CMDiscountRate, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_DiscountRate.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso_percentagem(txt_CMSpinReserve, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_SpinReserve.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMPumpingCosts, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_PumpingCosts.inc")
        ' The emissions choice box is written unconditionally, even while the radio handlers below
        ' have disabled it. CM_EmissionsAmount.inc therefore gets the box's current text on every
        ' click of this button.
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMEmissionsChoice, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_EmissionsAmount.inc")

    End Sub

    Private Sub btn_CMInflowsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMInflowsSave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_Inflows.inc"

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMInflows)

    End Sub

    ''' <summary>
    ''' Writes the hydro initial reserve, the pumping initial reserve and the reserve-level limits
    ''' as five separate files.
    ''' </summary>
    Private Sub btn_CMHydroReservoirsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMHydroReservoirsSave.Click

        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(txt_CMHydroInitialReserve, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_HydroInitialReserve.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMMaxHydroReservelevel, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_MaxHydroReservelevel.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMPumpingInitialReserve, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_PumpingInitialReserve.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMMaxPumpingReservelevel, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_MaxPumpingReservelevel.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMMinPumpingReservelevel, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_MinPumpingReservelevel.inc")

    End Sub

    ''' <summary>
    ''' The peak-load grid written here is also reshaped by the horizon handler at the end of this
    ''' form, so its rows follow the chosen years.
    ''' </summary>
    Private Sub btn_CMPeakLoadSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMPeakLoadSave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_PeakLoad.inc"

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMPeakLoad)

    End Sub

    ''' <summary>
    ''' The demand and SRP grids saved here and below are rebuilt by HorizonTime3_change whenever
    ''' the horizon years move. Saving before such a change keeps their values on disk.
    ''' </summary>
    Private Sub btn_CMDemandSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMDemandSave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_Demand.inc"

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMDemand)

    End Sub

    Private Sub btn_CMSRPSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMSRPSave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_SRP.inc"

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMSRP)

    End Sub

    Private Sub btn_CMCoalInstalledCapacitySave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMCoalInstalledCapacitySave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_CoalInstalledCapacity.inc"

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMCoalInstalledCapacity)

    End Sub

    ''' <summary>
    ''' Despite the button's name, this handler writes the gas installed-capacity grid to
    ''' CM_GasInstalledCapacity.inc.
    ''' </summary>
    Private Sub btn_CMSaveInstalledCapacitySave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMSaveInstalledCapacitySave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_GasInstalledCapacity.inc"

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMGasInstalledCapacity)

    End Sub

    ''' <summary>
    ''' The coal and gas modular capacities, fuel costs and lifetimes below each have their own
    ''' button, grid and file, so they can be saved independently.
    ''' </summary>
    Private Sub btn_CMCoalModularCapacitySave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMCoalModularCapacitySave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_CoalModularCapacity.inc"

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMCoalModularCapacity)

    End Sub

    Private Sub btn_CMGasModularCapacitySave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMGasModularCapacitySave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_GasModularCapacity.inc"

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMGasModularCapacity)

    End Sub

    ''' <summary>
    ''' This handler writes dgv_CMEGasFuelCost to CM_ExistentGasFuelCost.inc; the next handler
    ''' writes dgv_CMNGasFuelCost to CM_NewGasFuelCost.inc.
    ''' </summary>
    Private Sub btn_CMEGasFuelCostsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMEGasFuelCostsSave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_ExistentGasFuelCost.inc"

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMEGasFuelCost)


    End Sub

    Private Sub btn_CMNGasFuelCostsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMNGasFuelCostsSave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_NewGasFuelCost.inc"

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMNGasFuelCost)

    End Sub

    Private Sub btn_CMNCoalLifetimeSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMNCoalLifetimeSave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_CoalLifetime.inc"

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMNCoalLifetime)

    End Sub

    Private Sub btn_CMNGasLifetimeSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMNGasLifetimeSave.Click

        Dim Ficheiro As String
        Ficheiro = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_GasLifetime.inc"

        DgvtoTxt.Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(Ficheiro, ".", " ", dgv_CMNGasLifetime)

    End Sub

    ''' <summary>
    ''' Writes twelve coefficient boxes: A, B and C for coal fuel, gas fuel, coal emissions and gas
    ''' emissions. Each file name is spelled out literally in its own call, so check each line
    ''' separately when renaming a file.
    ''' </summary>
    Private Sub btn_CMCoefficientsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMCoefficientsSave.Click

        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog(txt_CMCoalFuelCoeficientA, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_CoalFuelCoeficientA.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMCoalFuelCoeficientB, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_CoalFuelCoeficientB.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMCoalFuelCoeficientC, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_CMCoalFuelCoeficientC.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMGasFuelCoeficientA, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_GasFuelCoeficientA.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMGasFuelCoeficientB, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_GasFuelCoeficientB.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMGasFuelCoeficientC, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_GasFuelCoeficientC.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMCoalEmissionsCoeficientA, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_CoalEmissionsCoeficientA.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMCoalEmissionsCoeficientB, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_CMCoalEmissionsCoeficientB.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMCoalEmissionsCoeficientC, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_CMCoalEmissionsCoeficientC.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMGasEmissionsCoeficientA, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_GasEmissionsCoeficientA.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMGasEmissionsCoeficientB, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_CMGasEmissionsCoeficientB.inc")
        DgvtoTxt.Guardar_textbox_TXT_sem_opendialog_sem_aviso(txt_CMGasEmissionsCoeficientC, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\CM_GasEmissionsCoeficientC.inc")

    End Sub

    ''' <summary>
    ''' Enables the choice box exactly when rdb_CMEmissionsVariations is checked. The next handler
    ''' disables it exactly when rdb_CMEmissionsVCancel is checked. If neither is checked, the
    ''' handler that fired last decides: this one disables the box and the other enables it.
    ''' </summary>
    Private Sub rdb_CMEmissionsVariations_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_CMEmissionsVariations.CheckedChanged

        If rdb_CMEmissionsVariations.Checked = False Then
            txt_CMEmissionsChoice.Enabled = False
        Else : txt_CMEmissionsChoice.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the handler above from the cancel button's side. The two agree whenever exactly one
    ''' of the buttons is checked.
    ''' </summary>
    Private Sub rdb_CMEmissionsVCancel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_CMEmissionsVCancel.CheckedChanged

        If rdb_CMEmissionsVCancel.Checked = True Then
            txt_CMEmissionsChoice.Enabled = False
        Else : txt_CMEmissionsChoice.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Picks one .gms file from four controls and passes its full path to Gams.ExecutarGAMS. It
    ''' writes no .inc files itself, so edits that were never saved through a Save button are not
    ''' put on disk by this click.
    ''' </summary>
    Private Sub btn_CMGamsRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CMGamsRun.Click


        ' SelectedItem is an Object compared with a String. Only the items "24" and "168" lead
        ' anywhere; any other selection leaves the handler without running a model or showing a
        ' message.
        If Combo_CMHorizonTime.SelectedItem = "24" Then

            ' Each branch is one combination of wind option (cancel, onshore, offshore, both),
            ' emissions option (cancel or variations) and considerations option (original or
            ' other). That gives 4 x 2 x 2 = 16 branches, with the eight original ones first. If
            ' no wind button or no considerations button is checked, no branch matches and nothing
            ' runs.
            If rb_CMWindVariationCancel.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_GraphicalInterface.gms")

            ElseIf rb_CMWindVariationCancel.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                ' Example: wind cancel, emissions variations and original considerations fail the
                ' first test and match here, running
                ' IntegratedModel_Co2Variations_GraphicalInterface.gms.
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_GraphicalInterface.gms")
            ElseIf rb_CMOnshore.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_Onshore_GraphicalInterface.gms")
            ElseIf rb_CMOffshore.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_Offshore_GraphicalInterface.gms")
            ElseIf rb_CMOnshoreOffshore.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_OnshoreOffshore_GraphicalInterface.gms")

            ElseIf rb_CMOnshore.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Onshore_GraphicalInterface.gms")
            ElseIf rb_CMOffshore.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Offshore_GraphicalInterface.gms")
            ElseIf rb_CMOnshoreOffshore.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_OnshoreOffshore_GraphicalInterface.gms")

            ElseIf rb_CMWindVariationCancel.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                ' From here the considerations option is Other and the file names add
                ' CoefficientsVariation. The CO2 files in this half are spelled Co2Variation,
                ' without the trailing s used above, so copy names exactly rather than rebuilding
                ' them from a pattern.
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_CoefficientsVariation_GraphicalInterface.gms")
            ElseIf rb_CMWindVariationCancel.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_CoefficientsVariation_GraphicalInterface.gms")
            ElseIf rb_CMOnshore.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_Onshore_CoefficientsVariation_GraphicalInterface.gms")
            ElseIf rb_CMOffshore.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_Offshore_CoefficientsVariation_GraphicalInterface.gms")
            ElseIf rb_CMOnshoreOffshore.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_OnshoreOffshore_CoefficientsVariation_GraphicalInterface.gms")

            ElseIf rb_CMOnshore.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Onshore_CoefficientsVariation_GraphicalInterface.gms")
            ElseIf rb_CMOffshore.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Offshore_CoefficientsVariation_GraphicalInterface.gms")
            ElseIf rb_CMOnshoreOffshore.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_OnshoreOffshore_CoefficientsVariation_GraphicalInterface.gms")


            End If

        ElseIf Combo_CMHorizonTime.SelectedItem = "168" Then

            ' These sixteen branches mirror the 24 list one for one and in the same order. Each
            ' file name is the 24 name with _week inserted before _GraphicalInterface, so a new
            ' combination has to be added to both lists.
            If rb_CMWindVariationCancel.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_week_GraphicalInterface.gms")

            ElseIf rb_CMWindVariationCancel.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_week_GraphicalInterface.gms")
            ElseIf rb_CMOnshore.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_Onshore_week_GraphicalInterface.gms")
            ElseIf rb_CMOffshore.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_Offshore_week_GraphicalInterface.gms")
            ElseIf rb_CMOnshoreOffshore.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_OnshoreOffshore_week_GraphicalInterface.gms")

            ElseIf rb_CMOnshore.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Onshore_week_GraphicalInterface.gms")
            ElseIf rb_CMOffshore.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Offshore_week_GraphicalInterface.gms")
            ElseIf rb_CMOnshoreOffshore.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOriginalConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_OnshoreOffshore_week_GraphicalInterface.gms")

            ElseIf rb_CMWindVariationCancel.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_CoefficientsVariation_week_GraphicalInterface.gms")
            ElseIf rb_CMWindVariationCancel.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_CoefficientsVariation_week_GraphicalInterface.gms")
            ElseIf rb_CMOnshore.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_Onshore_CoefficientsVariation_week_GraphicalInterface.gms")
            ElseIf rb_CMOffshore.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_Offshore_CoefficientsVariation_week_GraphicalInterface.gms")
            ElseIf rb_CMOnshoreOffshore.Checked = True And rdb_CMEmissionsVariations.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_OnshoreOffshore_CoefficientsVariation_week_GraphicalInterface.gms")

            ElseIf rb_CMOnshore.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Onshore_CoefficientsVariation_week_GraphicalInterface.gms")
            ElseIf rb_CMOffshore.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Offshore_CoefficientsVariation_week_GraphicalInterface.gms")
            ElseIf rb_CMOnshoreOffshore.Checked = True And rdb_CMEmissionsVCancel.Checked = True And rbtn_CMOtherConsiderations.Checked Then
                Gams.ExecutarGAMS(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_OnshoreOffshore_CoefficientsVariation_week_GraphicalInterface.gms")

            End If


        End If

    End Sub

    ''' <summary>
    ''' Filters each typed character before the TextBox inserts it, so the discount rate box only
    ''' takes digits, periods and backspace.
    ''' </summary>
    Private Sub txt_CMDiscountRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_CMDiscountRate.KeyPress

        ' And binds tighter than Or, so the test reads as (code 48 to 57) Or 46 Or 8: digits, the
        ' period and backspace. Example: typing 7.5 passes all three keys, while a comma (44) or a
        ' minus (45) is dropped. Nothing limits how many periods are typed, so 1.2.3 gets through.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then
            ' Handled left False lets the TextBox insert the character as usual.
            e.Handled = False
        Else
            ' Handled True keeps the rejected character out of the box; the message then tells the
            ' user why.
            e.Handled = True
            MsgBox("Only numbers are allowed", vbInformation)

        End If

    End Sub


    ''' <summary>
    ''' Asks before leaving. OK shows the main menu and closes this form, so values that were not
    ''' written by a Save button are gone. Cancel keeps this form open.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        Select Case MsgBox("All inserted data will be lost. Do you want to proceed to MainMenu?", MsgBoxStyle.OkCancel, "Return MainMenu")

            Case MsgBoxResult.Ok
                ' The main menu is reached through its default form instance and is shown before
                ' this form closes.
                Form_MainMenu.Show()
                Me.Close()

            Case MsgBoxResult.Cancel
                ' Cancel only returns focus; no control or file is touched.
                Me.Focus()

        End Select

    End Sub

    ''' <summary>
    ''' The year grids open on the horizon that the start and end controls show; from then on the
    ''' handler below keeps them in step with those controls.
    ''' </summary>
    Private Sub Form_CombinedModel_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Both grids are prepared for the current start and end first. The direct call below then
        ' fills the correction grid, the inflows, demand and SRP grids and the two text boxes,
        ' which the handler skipped while the handle did not exist. Without that call they would
        ' stay empty until the user moved a control.
        Call HorizonTime.horizon_time_change(dgv_CMPeakLoad, NumericCMHorizonStart, NumericCMHorizonEnd)
        Call HorizonTime.horizon_time_change(dgv_CMSRPInstalledPower, NumericCMHorizonStart, NumericCMHorizonEnd)
        Call NumericCMHorizon_ValueChanged(sender, e)

    End Sub

    ''' <summary>
    ''' Serves both the start and the end control. The CMnumeric routines act only on the control
    ''' whose Text still holds its previous value, so each call below changes the grids only for
    ''' the control that moved.
    ''' </summary>
    Private Sub NumericCMHorizon_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericCMHorizonStart.ValueChanged, NumericCMHorizonEnd.ValueChanged

        ' The designer's Minimum settings already move the values before the form is made; Load
        ' builds the grids once it is.
        If Not Me.IsHandleCreated Then Exit Sub

        ' Value is a Decimal but is kept here as a String. The subtraction below and the For
        ' bounds rely on implicit conversion back to numbers.
        Dim HorStart As String = NumericCMHorizonStart.Value
        Dim HorEnd As String = NumericCMHorizonEnd.Value
        Dim k As Integer

        ' The years are counted with both ends included, so 2014 to 2023 gives 10.
        txt_CombinedModelHorizon.Text = HorEnd - HorStart + 1

        With dgv_CMCorrYears
            ' Clearing the columns also removes every row, so the correction grid is rebuilt from
            ' nothing on each change and any edited index is lost.
            .Columns.Clear()
            .Columns.Add("Years", "Year")
            .Columns.Add("CorrectionIndex", "Correction Index")
            ' With start 2014 and end 2016, the rows are (2014, 1), (2015, 2) and (2016, 3). If
            ' the end is below the start, the loop adds no rows and the horizon box above shows
            ' zero or less; 2020 to 2018 gives -1.
            For k = HorStart To HorEnd
                ' The correction index is the year's position in the horizon, so the start year gets 1.
                .Rows.Add(k, k - HorStart + 1)
            Next
        End With

        HorizonTime.CMnumericstart_change(dgv_CMPeakLoad, NumericCMHorizonStart)
        HorizonTime.CMnumericend_change(dgv_CMPeakLoad, NumericCMHorizonEnd)
        HorizonTime.CMnumericstart_change(dgv_CMSRPInstalledPower, NumericCMHorizonStart)
        HorizonTime.CMnumericend_change(dgv_CMSRPInstalledPower, NumericCMHorizonEnd)
        ' Inflows, demand and SRP are rebuilt whole, so the values they held are dropped.
        HorizonTime.HorizonTime2_change(dgv_CMInflows, Combo_CMHorizonTime, NumericCMHorizonStart, NumericCMHorizonEnd)
        ' HorizonTime2_change and HorizonTime3_change also take Combo_CMHorizonTime, so these
        ' grids depend on the 24 or 168 choice as well as the years. This handler runs only on
        ' start and end changes, not when the combo changes.
        HorizonTime.HorizonTime3_change(dgv_CMDemand, Combo_CMHorizonTime, NumericCMHorizonStart, NumericCMHorizonEnd)
        HorizonTime.HorizonTime3_change(dgv_CMSRP, Combo_CMHorizonTime, NumericCMHorizonStart, NumericCMHorizonEnd)

        ' The subset box follows the start year only. With start 2014 it reads 2014 whatever the
        ' end year is.
        Me.txt_CMSubset.Text = NumericCMHorizonStart.Value

    End Sub

End Class
