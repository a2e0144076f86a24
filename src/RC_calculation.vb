''' <summary>
''' Computes reference-margin figures for two forms that hold parallel sets of text boxes, one set
''' for the LM fields and one for the CM fields. On each form, the unavailable-capacity routine
''' writes its result into a text box that the reference-margin routine then reads, so the
''' unavailable-capacity routine must run first for the margin to reflect current inputs. The two
''' total-capacity routines take their text boxes as arguments and add four of them into a fifth.
''' Values are read from the boxes' Text and written back as strings.
''' </summary>
Module RC_calculation

    Public Sub UCcalculation()
        Try
            ' Comparing a String with Nothing in VB treats Nothing as an empty string, so the
            ' calculation runs only when all nine boxes are non-empty; otherwise the output box
            ' keeps its old text.
            If Form_ReferenceMargin.txt_LMLW.Text <> Nothing And Form_ReferenceMargin.txt_LMLH.Text <> Nothing And Form_ReferenceMargin.txt_LMLSRP.Text <> Nothing And Form_ReferenceMargin.txt_LMLBTG.Text <> Nothing And Form_ReferenceMargin.txt_LMLBHG.Text <> Nothing And Form_ReferenceMargin.txt_LMReferenceYearThermalGroups.Text <> Nothing And Form_ReferenceMargin.txt_LMReferenceYearHydroGroups.Text <> Nothing And Form_ReferenceMargin.txt_LMReferenceYearWindGroups.Text <> Nothing And Form_ReferenceMargin.txt_LMReferenceYearSRPGroups.Text <> Nothing Then
                Dim LW As Double
                Dim LH As Double
                Dim LSRP As Double
                Dim LBTG As Double
                Dim LBHG As Double
                Dim tx_thermal As Double
                Dim tx_hydro As Double
                Dim tx_wind As Double
                Dim tx_SRP As Double
                Dim UC As Double

                ' Implicit String-to-Double conversion follows the current culture and throws on
                ' non-numeric text; the Catch then reports it and the output box is left
                ' unchanged.
                LW = Form_ReferenceMargin.txt_LMLW.Text
                LH = Form_ReferenceMargin.txt_LMLH.Text
                LSRP = Form_ReferenceMargin.txt_LMLSRP.Text
                LBTG = Form_ReferenceMargin.txt_LMLBTG.Text
                LBHG = Form_ReferenceMargin.txt_LMLBHG.Text
                tx_thermal = Form_ReferenceMargin.txt_LMReferenceYearThermalGroups.Text
                tx_hydro = Form_ReferenceMargin.txt_LMReferenceYearHydroGroups.Text
                tx_wind = Form_ReferenceMargin.txt_LMReferenceYearWindGroups.Text
                tx_SRP = Form_ReferenceMargin.txt_LMReferenceYearSRPGroups.Text

                ' The first three inputs are divided by 100 and scale their reference-year values,
                ' and the last two are added as they are; for example LW 10, wind 200, LH 5, hydro
                ' 400, LSRP 20, SRP 50, LBHG 15 and LBTG 35 give 20 + 20 + 10 + 15 + 35 = 100.
                UC = LW / 100 * tx_wind + LH / 100 * tx_hydro + LSRP / 100 * tx_SRP + LBHG + LBTG
                Form_ReferenceMargin.txt_LMUnavailableC.Text = UC
            End If
        Catch ex As Exception
            MsgBox(ex)
        End Try
    End Sub

    Public Sub RMcalculation()
        Try
            ' The unavailable capacity comes from the text UCcalculation last wrote into
            ' txt_LMUnavailableC, so whatever text is in that box is what feeds the margin.
            If Form_ReferenceMargin.txt_LMSystemC.Text <> Nothing And Form_ReferenceMargin.txt_LMPeakL.Text <> Nothing And Form_ReferenceMargin.txt_LMUnavailableC.Text <> Nothing Then
                Dim C As Double
                Dim L As Double
                Dim UC As Double
                Dim RM As Double
                C = Form_ReferenceMargin.txt_LMSystemC.Text
                L = Form_ReferenceMargin.txt_LMPeakL.Text
                UC = Form_ReferenceMargin.txt_LMUnavailableC.Text

                ' The margin is the share of system capacity left after unavailable capacity and
                ' peak load: C 1000, UC 100 and L 700 give (1000 - 100 - 700) / 1000 = 0.2; a zero
                ' C gives Infinity or NaN from Double division rather than an exception.
                RM = (C - UC - L) / C
                Form_ReferenceMargin.txt_LMReferenceMarginSolution.Text = RM
            End If
        Catch ex As Exception
            MsgBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same computation as UCcalculation, but it reads and writes the CM boxes of the
    ''' combined-model form.
    ''' </summary>
    Public Sub CM_UCcalculation()
        Try
            If Form_ReferenceMarginCombinedModel.txt_CMLW.Text <> Nothing And Form_ReferenceMarginCombinedModel.txt_CMLH.Text <> Nothing And Form_ReferenceMarginCombinedModel.txt_CMLSRP.Text <> Nothing And Form_ReferenceMarginCombinedModel.txt_CMLBTG.Text <> Nothing And Form_ReferenceMarginCombinedModel.txt_CMLBHG.Text <> Nothing And Form_ReferenceMarginCombinedModel.txt_CMReferenceYearThermalGroups.Text <> Nothing And Form_ReferenceMarginCombinedModel.txt_CMReferenceYearHydroGroups.Text <> Nothing And Form_ReferenceMarginCombinedModel.txt_CMReferenceYearWindGroups.Text <> Nothing And Form_ReferenceMarginCombinedModel.txt_CMReferenceYearSRPGroups.Text <> Nothing Then
                Dim LW As Double
                Dim LH As Double
                Dim LSRP As Double
                Dim LBTG As Double
                Dim LBHG As Double
                Dim tx_thermal As Double
                Dim tx_hydro As Double
                Dim tx_wind As Double
                Dim tx_SRP As Double
                Dim UC As Double

                LW = Form_ReferenceMarginCombinedModel.txt_CMLW.Text
                LH = Form_ReferenceMarginCombinedModel.txt_CMLH.Text
                LSRP = Form_ReferenceMarginCombinedModel.txt_CMLSRP.Text
                LBTG = Form_ReferenceMarginCombinedModel.txt_CMLBTG.Text
                LBHG = Form_ReferenceMarginCombinedModel.txt_CMLBHG.Text
                tx_thermal = Form_ReferenceMarginCombinedModel.txt_CMReferenceYearThermalGroups.Text
                tx_hydro = Form_ReferenceMarginCombinedModel.txt_CMReferenceYearHydroGroups.Text
                tx_wind = Form_ReferenceMarginCombinedModel.txt_CMReferenceYearWindGroups.Text
                tx_SRP = Form_ReferenceMarginCombinedModel.txt_CMReferenceYearSRPGroups.Text

                UC = LW / 100 * tx_wind + LH / 100 * tx_hydro + LSRP / 100 * tx_SRP + LBHG + LBTG
                Form_ReferenceMarginCombinedModel.txt_CMUnavailableC.Text = UC
            End If
        Catch ex As Exception
            MsgBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors RMcalculation for the combined-model form, using the value CM_UCcalculation left in
    ''' txt_CMUnavailableC.
    ''' </summary>
    Public Sub CM_RMcalculation()
        Try
            If Form_ReferenceMarginCombinedModel.txt_CMSystemC.Text <> Nothing And Form_ReferenceMarginCombinedModel.txt_CMPeakL.Text <> Nothing And Form_ReferenceMarginCombinedModel.txt_CMUnavailableC.Text <> Nothing Then
                Dim C As Double
                Dim L As Double
                Dim UC As Double
                Dim RM As Double
                C = Form_ReferenceMarginCombinedModel.txt_CMSystemC.Text
                L = Form_ReferenceMarginCombinedModel.txt_CMPeakL.Text
                UC = Form_ReferenceMarginCombinedModel.txt_CMUnavailableC.Text

                RM = (C - UC - L) / C
                Form_ReferenceMarginCombinedModel.txt_CMReferenceMarginSolution.Text = RM
            End If
        Catch ex As Exception
            MsgBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the numbers in the first four boxes and writes the sum into the fifth, so 100, 200, 50
    ''' and 25 give 375; it runs only when all four are non-empty, and without a Try, unparseable
    ''' text raises an exception to the caller.
    ''' </summary>
    Public Sub CM_TotalCapacity(txtname1 As TextBox, txtname2 As TextBox, txtname3 As TextBox, txtname4 As TextBox, txtname5 As TextBox)
        If txtname1.Text <> Nothing And txtname2.Text <> Nothing And txtname3.Text <> Nothing And txtname4.Text <> Nothing Then
            Dim txt1 As Double
            Dim txt2 As Double
            Dim txt3 As Double
            Dim txt4 As Double
            Dim total As Double

            txt1 = Convert.ToDouble(txtname1.Text)
            txt2 = Convert.ToDouble(txtname2.Text)
            txt3 = Convert.ToDouble(txtname3.Text)
            txt4 = txtname4.Text

            total = txt1 + txt2 + txt3 + txt4
            txtname5.Text = total
        End If
    End Sub

    ''' <summary>
    ''' Same logic as CM_TotalCapacity, applied to whichever five boxes the caller passes.
    ''' </summary>
    Public Sub LM_TotalCapacity(txtname1 As TextBox, txtname2 As TextBox, txtname3 As TextBox, txtname4 As TextBox, txtname5 As TextBox)
        If txtname1.Text <> Nothing And txtname2.Text <> Nothing And txtname3.Text <> Nothing And txtname4.Text <> Nothing Then
            Dim txt1 As Double
            Dim txt2 As Double
            Dim txt3 As Double
            Dim txt4 As Double
            Dim total As Double

            txt1 = Convert.ToDouble(txtname1.Text)
            txt2 = Convert.ToDouble(txtname2.Text)
            txt3 = Convert.ToDouble(txtname3.Text)
            txt4 = txtname4.Text

            total = txt1 + txt2 + txt3 + txt4
            txtname5.Text = total
        End If
    End Sub

End Module
