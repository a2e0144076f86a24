Partial Public Class Form_MainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the default Form_CombinedModel instance with the built-in data set and shows it. Every
    ''' value goes in as a string with "." as the decimal separator, so whatever reads the cells
    ''' later has to parse them in that form. Every grid is emptied before filling, so clicking
    ''' again on the same open instance replaces the rows instead of adding another copy.
    ''' </summary>
    Private Sub IntegratedModelToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IntegratedModelToolStripMenuItem.Click

        ' Empty the grids that are not cleared further down, so each click leaves one set of rows.
        Form_CombinedModel.dgv_CMECoal.Rows.Clear()
        ' Form_CombinedModel is the Visual Basic default instance, so every line here works on one
        ' shared form object. If that form was shown and then closed, it is disposed, and the next
        ' access creates a fresh instance whose grids start with whatever rows the designer gives
        ' them. These clears therefore matter only for a form that is still open, where they
        ' remove the rows of the previous click or any rows the user typed in.
        Form_CombinedModel.dgv_CMEGas.Rows.Clear()
        ' The four unit-name grids are emptied together, so right after the adds below they hold
        ' exactly 8 existing coal, 15 existing gas, 3 candidate coal and 3 candidate gas names. If
        ' a grid allows user-added rows, Rows.Clear keeps the trailing new-row placeholder, and
        ' Rows.Add inserts above it, so the first default name still lands at index 0.
        Form_CombinedModel.dgv_CMNCoal.Rows.Clear()
        Form_CombinedModel.dgv_CMNGas.Rows.Clear()
        ' The candidate coal cost, capacity and lifetime grids are emptied here, before Show. The
        ' matching gas grids (investment, VOM, FOM, modular capacity, fuel cost, lifetime) are
        ' emptied only after the message box. Moving a clear from one side of the MsgBox call to
        ' the other changes which rows can be on screen while the message is open.
        Form_CombinedModel.dgv_CMNCoalInvestmentcosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNCoalVOMcosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNCoalFOMcosts.Rows.Clear()
        ' The coal capacity grid is cleared once here and receives 80 rows much further down: 8
        ' units × 10 years. Between these two points it stays empty, including the whole time the
        ' modal message is open.
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Clear()
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Clear()
        Form_CombinedModel.dgv_CMCoalModularCapacity.Rows.Clear()
        Form_CombinedModel.dgv_CMNCoalLifetime.Rows.Clear()
        ' Each renewable candidate grid is cleared here and later gets only one row (two for
        ' wind). So after the method a grid such as dgv_CMNLargeHydroInvestmentCosts holds a
        ' single "nlhydro" row, not one row per year.
        Form_CombinedModel.dgv_CMNLargeHydroInvestmentCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNRunofriverInvestmentCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNPumpingInvestmentCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNWindInvestmentCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNLargeHydroVOMCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNRunofriverVOMCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNPumpingVOMCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNWindVOMCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNLargeHydroFOMCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNRunofriverFOMCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNPumpingFOMCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNWindFOMCosts.Rows.Clear()
        ' The existing renewable VOM grids later get one row each, keyed by the "elhydro" names or
        ' "wind". These names must match the capacity grids filled near the end of the method.
        Form_CombinedModel.dgv_CMELargeHydroVOMCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMERunofriverVOMCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMEPumpingVOMCosts.Rows.Clear()
        Form_CombinedModel.dgv_CMEWindVOMCosts.Rows.Clear()
        ' The four existing renewable capacity grids are emptied only here. Each later receives
        ' ten rows for a single name, so its row index equals year minus 2014, with 2014 at row 0
        ' and 2023 at row 9.
        Form_CombinedModel.dgv_CMHydroInstalledCapacity.Rows.Clear()
        Form_CombinedModel.dgv_CMRunofRiverInstalledCapacity.Rows.Clear()
        Form_CombinedModel.dgv_CMPumpingInstalledCapacity.Rows.Clear()
        Form_CombinedModel.dgv_CMWindInstalledCapacity.Rows.Clear()
        ' Renewable lifetime grids are cleared before Show like the coal lifetime grid. The gas
        ' lifetime grid is one of the grids cleared after the message box.
        Form_CombinedModel.dgv_CMNHydroLifetime.Rows.Clear()
        Form_CombinedModel.dgv_CMNRunofriverLifetime.Rows.Clear()
        Form_CombinedModel.dgv_CMNPumpingLifetime.Rows.Clear()
        Form_CombinedModel.dgv_CMNWindLifetime.Rows.Clear()

        ' Existing coal units. Each name is repeated verbatim as the key in dgv_CMECoalVOMcosts
        ' and dgv_CMCoalInstalledCapacity. Renaming or adding a unit here means making the same
        ' change there, character for character.
        Form_CombinedModel.dgv_CMECoal.Rows.Add("Sines1")
        ' Rows keep the order of the Add calls: Sines1 is row 0 and Pego4 is row 7. The capacity
        ' grid repeats this unit order in blocks of ten rows, so unit k's 2014 row is at index 10
        ' × k. For example, Pego1 (k = 4) starts at row 40.
        Form_CombinedModel.dgv_CMECoal.Rows.Add("Sines2")
        Form_CombinedModel.dgv_CMECoal.Rows.Add("Sines3")
        Form_CombinedModel.dgv_CMECoal.Rows.Add("Sines4")

        ' The names Pego1 to Pego4 here and PegoCC1/PegoCC2 in the gas list share the prefix
        ' "Pego". Only a whole-name comparison keeps the coal rows and the gas rows apart.
        Form_CombinedModel.dgv_CMECoal.Rows.Add("Pego1")
        Form_CombinedModel.dgv_CMECoal.Rows.Add("Pego2")
        Form_CombinedModel.dgv_CMECoal.Rows.Add("Pego3")
        Form_CombinedModel.dgv_CMECoal.Rows.Add("Pego4")

        ' Existing gas units, 15 in all. The same names recur in dgv_CMEGasVOMcosts,
        ' dgv_CMGasInstalledCapacity and dgv_CMEGasFuelCost.
        Form_CombinedModel.dgv_CMEGas.Rows.Add("Carrico")
        ' The gas names keep this order in every gas grid filled below: Carrico is row 0 and
        ' PegoCC2 is row 14. In the gas capacity grid Carrico therefore occupies rows 0–9 and
        ' PegoCC2 rows 140–149.
        Form_CombinedModel.dgv_CMEGas.Rows.Add("FigueiraFoz")
        Form_CombinedModel.dgv_CMEGas.Rows.Add("Ribatejo1")
        Form_CombinedModel.dgv_CMEGas.Rows.Add("Ribatejo2")
        Form_CombinedModel.dgv_CMEGas.Rows.Add("Ribatejo3")
        Form_CombinedModel.dgv_CMEGas.Rows.Add("Energin")

        ' Lares1 is the seventh gas unit (index 6), so its ten capacity rows start at 60. Tapada1
        ' to Tapada3 follow at 100, 110 and 120.
        Form_CombinedModel.dgv_CMEGas.Rows.Add("Lares1")
        Form_CombinedModel.dgv_CMEGas.Rows.Add("Lares2")
        Form_CombinedModel.dgv_CMEGas.Rows.Add("Soporgen1")
        Form_CombinedModel.dgv_CMEGas.Rows.Add("Soporgen2")
        Form_CombinedModel.dgv_CMEGas.Rows.Add("Tapada1")
        Form_CombinedModel.dgv_CMEGas.Rows.Add("Tapada2")
        Form_CombinedModel.dgv_CMEGas.Rows.Add("Tapada3")
        Form_CombinedModel.dgv_CMEGas.Rows.Add("PegoCC1")
        Form_CombinedModel.dgv_CMEGas.Rows.Add("PegoCC2")


        ' Candidate coal units. These names key the investment, VOM, FOM, modular-capacity and
        ' lifetime grids below.
        Form_CombinedModel.dgv_CMNCoal.Rows.Add("coal_a1")
        ' Candidate coal names follow the pattern letter plus digit, in the order a, b, c. That
        ' order matches the ascending modular capacities 200, 300 and 400 set below.
        Form_CombinedModel.dgv_CMNCoal.Rows.Add("coal_b1")
        Form_CombinedModel.dgv_CMNCoal.Rows.Add("coal_c1")

        ' Candidate gas units. Besides the grids listed for coal, they also key
        ' dgv_CMNGasFuelCost.
        Form_CombinedModel.dgv_CMNGas.Rows.Add("ccgt_a1")
        ' The gas candidates follow the same a, b, c order, with modular capacities 100, 200 and
        ' 350. Unlike coal, the steps between them are not even (+100, then +150).
        Form_CombinedModel.dgv_CMNGas.Rows.Add("ccgt_b1")
        Form_CombinedModel.dgv_CMNGas.Rows.Add("ccgt_c1")

        ' These buttons are disabled before Show, so the form never appears with them enabled.
        Form_CombinedModel.btn_CMExistentUnitsValidation.Enabled = False
        ' Both validation buttons are set to False a second time right after the message box. That
        ' leaves them off whatever ran while the message was open.
        Form_CombinedModel.btn_CMNewUnitsValidation.Enabled = False

        ' Show is modeless, so the form appears here with only the unit-name grids filled in.
        ' Every other default is written after the message box below is closed.
        Form_CombinedModel.Show()

        ' This runs after Show, so the form is already on screen whatever this call does or
        ' reports.
        FExists.GamsFileExists()

        ' MsgBox is modal, so nothing from the next line on runs until the user closes it. The
        ' unit names above are already written without accents ("Carrico"), following this rule.
        ' Any name added to these defaults has to follow it too.
        MsgBox("No special characters are authorized. Errors may occur. Example for a power units name: Replace carriço by carrico.", MsgBoxStyle.Information)

        ' The tables that a cell leave in the unit grids rebuilds are emptied only now: that
        ' rebuild can already run while the form is shown and the message is open.
        Form_CombinedModel.dgv_CMNGasInvestmentcosts.Rows.Clear()
        ' Each of the nine grids emptied here is filled again later in this method. Gas candidate
        ' investment, VOM, FOM, modular capacity, fuel cost and lifetime get 3 rows each. Existing
        ' coal VOM gets 8 rows, and existing gas VOM and gas fuel cost get 15 each.
        Form_CombinedModel.dgv_CMNGasVOMcosts.Rows.Clear()
        Form_CombinedModel.dgv_CMNGasFOMcosts.Rows.Clear()
        ' Unlike dgv_CMECoal, which was emptied before Show, the existing coal VOM grid is emptied
        ' only from here on. On an already-open form, last click's VOM rows therefore stay visible
        ' next to the fresh unit names until the message box is closed.
        Form_CombinedModel.dgv_CMECoalVOMcosts.Rows.Clear()
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Clear()
        Form_CombinedModel.dgv_CMGasModularCapacity.Rows.Clear()
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Clear()
        Form_CombinedModel.dgv_CMNGasFuelCost.Rows.Clear()
        Form_CombinedModel.dgv_CMNGasLifetime.Rows.Clear()

        ' These controls start disabled. Every year-indexed default below covers only 2014 to
        ' 2023, with ten rows per unit or season.
        Form_CombinedModel.NumericCMHorizonStart.Enabled = False
        ' Disabling these controls does not touch their Value, and this method never writes a
        ' Value to either of them. The horizon numbers shown are whatever the form already held,
        ' while every year-keyed row written here runs from 2014 to 2023.
        Form_CombinedModel.NumericCMHorizonEnd.Enabled = False
        ' A disabled ComboBox still accepts selection from code and still raises
        ' SelectedIndexChanged. Disabling it first only keeps the user from changing the
        ' selection; the assignment below still takes effect.
        Form_CombinedModel.Combo_CMHorizonTime.Enabled = False
        ' The case study is hourly: choosing "24" builds the 24-hour grids that the availability
        ' rows below replace.
        Form_CombinedModel.Combo_CMHorizonTime.SelectedItem = "24"
        ' Only Enabled is set for txt_CMSubset. Its Text is left as it was, so on an open form any
        ' earlier subset text stays visible but cannot be edited.
        Form_CombinedModel.txt_CMSubset.Enabled = False
        Form_CombinedModel.btn_CMExistentUnitsValidation.Enabled = False
        Form_CombinedModel.btn_CMNewUnitsValidation.Enabled = False
        ' Only Enabled changes here; Checked is left as it was. The same assignment is made again
        ' after the modular-capacity rows.
        Form_CombinedModel.rbtn_CMOtherConsiderations.Enabled = False
        ' Written without thousands separators: 60000000 is sixty million.
        Form_CombinedModel.txt_CMEmissionsChoice.Text = "60000000"

        ' Unlike the controls just disabled, the demand and SRP import buttons stay enabled and
        ' visible.
        Form_CombinedModel.btn_CMDemandImport.Enabled = True
        ' Both Enabled and Visible are set for each import button. On an already-open instance
        ' they end up enabled and visible whatever state they were in before.
        Form_CombinedModel.btn_CMDemandImport.Visible = True
        Form_CombinedModel.btn_CMSRPImport.Enabled = True
        Form_CombinedModel.btn_CMSRPImport.Visible = True

        ' All three candidate coal units share one investment figure. It is about twice the gas
        ' figure below (1576975 / 790132 ≈ 2.0).
        Form_CombinedModel.dgv_CMNCoalInvestmentcosts.Rows.Add("coal_a1", "1576975")
        ' Each row is a name followed by a value, and Rows.Add fills cells left to right by
        ' position. The grid needs its name column first and its value column second; the values
        ' are stored as text, not numbers.
        Form_CombinedModel.dgv_CMNCoalInvestmentcosts.Rows.Add("coal_b1", "1576975")
        Form_CombinedModel.dgv_CMNCoalInvestmentcosts.Rows.Add("coal_c1", "1576975")

        ' This grid was emptied only after the message box. These three rows are its only
        ' contents, with ccgt_a1 at row 0 and ccgt_c1 at row 2.
        Form_CombinedModel.dgv_CMNGasInvestmentcosts.Rows.Add("ccgt_a1", "790132")
        Form_CombinedModel.dgv_CMNGasInvestmentcosts.Rows.Add("ccgt_b1", "790132")
        Form_CombinedModel.dgv_CMNGasInvestmentcosts.Rows.Add("ccgt_c1", "790132")

        ' The first value must match a name in dgv_CMNCoal; the second is the cost.
        Form_CombinedModel.dgv_CMNCoalVOMcosts.Rows.Add("coal_a1", "2")
        ' The value is written "2" with no decimal part, while existing coal uses "2.2". Any code
        ' that compares these cells as text and not as parsed numbers would see "2" and "2.0" as
        ' different strings.
        Form_CombinedModel.dgv_CMNCoalVOMcosts.Rows.Add("coal_b1", "2")
        Form_CombinedModel.dgv_CMNCoalVOMcosts.Rows.Add("coal_c1", "2")

        Form_CombinedModel.dgv_CMNGasVOMcosts.Rows.Add("ccgt_a1", "1.32")
        Form_CombinedModel.dgv_CMNGasVOMcosts.Rows.Add("ccgt_b1", "1.32")
        Form_CombinedModel.dgv_CMNGasVOMcosts.Rows.Add("ccgt_c1", "1.32")


        ' FOM is 42600 for candidate coal, against 19000 for gas below.
        Form_CombinedModel.dgv_CMNCoalFOMcosts.Rows.Add("coal_a1", "42600")
        ' Candidate coal FOM is about 2.24 times the gas figure (42600 / 19000 ≈ 2.242). This is
        ' close to the investment ratio of about 2.0.
        Form_CombinedModel.dgv_CMNCoalFOMcosts.Rows.Add("coal_b1", "42600")
        Form_CombinedModel.dgv_CMNCoalFOMcosts.Rows.Add("coal_c1", "42600")

        ' All three gas candidates share one FOM value. Among the candidate gas grids, only
        ' modular capacity varies by unit.
        Form_CombinedModel.dgv_CMNGasFOMcosts.Rows.Add("ccgt_a1", "19000")
        Form_CombinedModel.dgv_CMNGasFOMcosts.Rows.Add("ccgt_b1", "19000")
        Form_CombinedModel.dgv_CMNGasFOMcosts.Rows.Add("ccgt_c1", "19000")

        ' Every existing coal unit gets the same VOM of 2.2, slightly above the 2 used for
        ' candidate coal units.
        Form_CombinedModel.dgv_CMECoalVOMcosts.Rows.Add("Sines1", "2.2")
        ' The existing coal VOM rows use the same names in the same order as dgv_CMECoal. Row i
        ' here and row i there name the same unit, for i from 0 to 7.
        Form_CombinedModel.dgv_CMECoalVOMcosts.Rows.Add("Sines2", "2.2")
        Form_CombinedModel.dgv_CMECoalVOMcosts.Rows.Add("Sines3", "2.2")
        Form_CombinedModel.dgv_CMECoalVOMcosts.Rows.Add("Sines4", "2.2")

        Form_CombinedModel.dgv_CMECoalVOMcosts.Rows.Add("Pego1", "2.2")
        Form_CombinedModel.dgv_CMECoalVOMcosts.Rows.Add("Pego2", "2.2")
        Form_CombinedModel.dgv_CMECoalVOMcosts.Rows.Add("Pego3", "2.2")
        Form_CombinedModel.dgv_CMECoalVOMcosts.Rows.Add("Pego4", "2.2")

        ' All existing gas units share a VOM of 1.32, the same as the gas candidates.
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("Carrico", "1.32")
        ' The 15 existing gas VOM rows follow dgv_CMEGas order exactly, from Carrico at 0 to
        ' PegoCC2 at 14. The same holds for dgv_CMEGasFuelCost further down.
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("FigueiraFoz", "1.32")
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("Ribatejo1", "1.32")
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("Ribatejo2", "1.32")
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("Ribatejo3", "1.32")
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("Energin", "1.32")

        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("Lares1", "1.32")
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("Lares2", "1.32")
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("Soporgen1", "1.32")
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("Soporgen2", "1.32")
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("Tapada1", "1.32")
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("Tapada2", "1.32")
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("Tapada3", "1.32")
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("PegoCC1", "1.32")
        Form_CombinedModel.dgv_CMEGasVOMcosts.Rows.Add("PegoCC2", "1.32")


        ' Rows are year, unit and capacity. Each unit gets ten rows, 2014 to 2023, with unchanged
        ' capacity. Coal total per year: 4 × 298 + 4 × 157 = 1820. Keep exactly one row per unit
        ' and year.
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2014", "Sines1", "298")
        ' Each row fills year, unit and capacity by position, so the grid needs at least three
        ' columns in that order. The row index is 10 × unit position + (year − 2014); for example,
        ' Sines1 2019 is row 5.
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2015", "Sines1", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2016", "Sines1", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2017", "Sines1", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2018", "Sines1", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2019", "Sines1", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2020", "Sines1", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2021", "Sines1", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2022", "Sines1", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2023", "Sines1", "298")

        ' The Sines2 block occupies rows 10–19. Because every capacity is the same in each year,
        ' swapping the order of the year rows within a block would not change any value, only the
        ' row index.
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2014", "Sines2", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2015", "Sines2", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2016", "Sines2", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2017", "Sines2", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2018", "Sines2", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2019", "Sines2", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2020", "Sines2", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2021", "Sines2", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2022", "Sines2", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2023", "Sines2", "298")

        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2014", "Sines3", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2015", "Sines3", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2016", "Sines3", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2017", "Sines3", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2018", "Sines3", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2019", "Sines3", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2020", "Sines3", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2021", "Sines3", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2022", "Sines3", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2023", "Sines3", "298")

        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2014", "Sines4", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2015", "Sines4", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2016", "Sines4", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2017", "Sines4", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2018", "Sines4", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2019", "Sines4", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2020", "Sines4", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2021", "Sines4", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2022", "Sines4", "298")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2023", "Sines4", "298")

        ' Pego1's block starts at row 40. From here capacity drops from 298 to 157, so the four
        ' Sines units account for 1192 of the 1820 yearly total and the Pego units for 628.
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2014", "Pego1", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2015", "Pego1", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2016", "Pego1", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2017", "Pego1", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2018", "Pego1", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2019", "Pego1", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2020", "Pego1", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2021", "Pego1", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2022", "Pego1", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2023", "Pego1", "157")

        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2014", "Pego2", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2015", "Pego2", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2016", "Pego2", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2017", "Pego2", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2018", "Pego2", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2019", "Pego2", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2020", "Pego2", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2021", "Pego2", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2022", "Pego2", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2023", "Pego2", "157")

        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2014", "Pego3", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2015", "Pego3", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2016", "Pego3", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2017", "Pego3", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2018", "Pego3", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2019", "Pego3", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2020", "Pego3", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2021", "Pego3", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2022", "Pego3", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2023", "Pego3", "157")

        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2014", "Pego4", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2015", "Pego4", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2016", "Pego4", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2017", "Pego4", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2018", "Pego4", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2019", "Pego4", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2020", "Pego4", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2021", "Pego4", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2022", "Pego4", "157")
        Form_CombinedModel.dgv_CMCoalInstalledCapacity.Rows.Add("2023", "Pego4", "157")

        ' Same year, unit, capacity layout as the coal grid. Gas total per year: 30 + 34.31 + 3 ×
        ' 392 + 43.7 + 2 × 431 + 2 × 33.7 + 3 × 330 + 2 × 415 = 4033.41.
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "Carrico", "30")
        ' The Carrico block is rows 0–9. The gas capacity grid ends with 150 rows: 15 units × 10
        ' years.
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "Carrico", "30")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "Carrico", "30")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "Carrico", "30")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "Carrico", "30")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "Carrico", "30")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "Carrico", "30")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "Carrico", "30")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "Carrico", "30")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "Carrico", "30")

        ' FigueiraFoz, Energin and the two Soporgen units are the only gas capacities with a
        ' decimal part (34.31, 43.7, 33.7). All other gas values are whole numbers.
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "FigueiraFoz", "34.31")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "FigueiraFoz", "34.31")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "FigueiraFoz", "34.31")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "FigueiraFoz", "34.31")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "FigueiraFoz", "34.31")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "FigueiraFoz", "34.31")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "FigueiraFoz", "34.31")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "FigueiraFoz", "34.31")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "FigueiraFoz", "34.31")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "FigueiraFoz", "34.31")

        ' The three Ribatejo units at 392 each give 1176, about 29% of the 4033.41 yearly gas
        ' total (1176 / 4033.41 ≈ 0.292).
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "Ribatejo1", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "Ribatejo1", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "Ribatejo1", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "Ribatejo1", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "Ribatejo1", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "Ribatejo1", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "Ribatejo1", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "Ribatejo1", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "Ribatejo1", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "Ribatejo1", "392")


        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "Ribatejo2", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "Ribatejo2", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "Ribatejo2", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "Ribatejo2", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "Ribatejo2", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "Ribatejo2", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "Ribatejo2", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "Ribatejo2", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "Ribatejo2", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "Ribatejo2", "392")

        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "Ribatejo3", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "Ribatejo3", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "Ribatejo3", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "Ribatejo3", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "Ribatejo3", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "Ribatejo3", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "Ribatejo3", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "Ribatejo3", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "Ribatejo3", "392")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "Ribatejo3", "392")

        ' Energin is the sixth gas unit (k = 5), so its rows run from 50 to 59.
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "Energin", "43.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "Energin", "43.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "Energin", "43.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "Energin", "43.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "Energin", "43.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "Energin", "43.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "Energin", "43.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "Energin", "43.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "Energin", "43.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "Energin", "43.7")

        ' The two Lares units contribute 862 of the yearly gas total, the largest per-unit value
        ' among gas units at 431 each.
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "Lares1", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "Lares1", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "Lares1", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "Lares1", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "Lares1", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "Lares1", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "Lares1", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "Lares1", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "Lares1", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "Lares1", "431")

        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "Lares2", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "Lares2", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "Lares2", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "Lares2", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "Lares2", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "Lares2", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "Lares2", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "Lares2", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "Lares2", "431")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "Lares2", "431")

        ' The two Soporgen units together add 67.4 each year (2 × 33.7).
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "Soporgen1", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "Soporgen1", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "Soporgen1", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "Soporgen1", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "Soporgen1", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "Soporgen1", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "Soporgen1", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "Soporgen1", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "Soporgen1", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "Soporgen1", "33.7")


        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "Soporgen2", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "Soporgen2", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "Soporgen2", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "Soporgen2", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "Soporgen2", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "Soporgen2", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "Soporgen2", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "Soporgen2", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "Soporgen2", "33.7")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "Soporgen2", "33.7")


        ' Tapada1 to Tapada3 at 330 each add 990 a year. That is less than the Ribatejo group's
        ' 1176 even though each group has three units.
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "Tapada1", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "Tapada1", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "Tapada1", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "Tapada1", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "Tapada1", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "Tapada1", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "Tapada1", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "Tapada1", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "Tapada1", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "Tapada1", "330")


        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "Tapada2", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "Tapada2", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "Tapada2", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "Tapada2", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "Tapada2", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "Tapada2", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "Tapada2", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "Tapada2", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "Tapada2", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "Tapada2", "330")


        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "Tapada3", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "Tapada3", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "Tapada3", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "Tapada3", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "Tapada3", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "Tapada3", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "Tapada3", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "Tapada3", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "Tapada3", "330")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "Tapada3", "330")

        ' PegoCC1 starts the last gas block at row 140. PegoCC2 then fills rows 150 minus 10 to
        ' 149, adding 830 a year for the pair.
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "PegoCC1", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "PegoCC1", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "PegoCC1", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "PegoCC1", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "PegoCC1", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "PegoCC1", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "PegoCC1", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "PegoCC1", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "PegoCC1", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "PegoCC1", "415")

        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2014", "PegoCC2", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2015", "PegoCC2", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2016", "PegoCC2", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2017", "PegoCC2", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2018", "PegoCC2", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2019", "PegoCC2", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2020", "PegoCC2", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2021", "PegoCC2", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2022", "PegoCC2", "415")
        Form_CombinedModel.dgv_CMGasInstalledCapacity.Rows.Add("2023", "PegoCC2", "415")


        ' Capacity of one module of each candidate type. Within each fuel, the candidates differ
        ' only here, because investment, VOM, FOM, lifetime and gas fuel cost are equal across
        ' them. For example, coal_c1 brings 400, twice the 200 of coal_a1.
        Form_CombinedModel.dgv_CMCoalModularCapacity.Rows.Add("coal_a1", "200")
        ' With one module of each candidate type, coal would add 200 + 300 + 400 = 900 and gas 100
        ' + 200 + 350 = 650.
        Form_CombinedModel.dgv_CMCoalModularCapacity.Rows.Add("coal_b1", "300")
        Form_CombinedModel.dgv_CMCoalModularCapacity.Rows.Add("coal_c1", "400")

        ' The gas modular grid was emptied only after the message box, so these three rows are its
        ' complete contents.
        Form_CombinedModel.dgv_CMGasModularCapacity.Rows.Add("ccgt_a1", "100")
        Form_CombinedModel.dgv_CMGasModularCapacity.Rows.Add("ccgt_b1", "200")
        Form_CombinedModel.dgv_CMGasModularCapacity.Rows.Add("ccgt_c1", "350")

        ' No line between the earlier assignment and this one enables rbtn_CMOtherConsiderations.
        ' The radio button therefore stays disabled, and its Checked state is still untouched.
        Form_CombinedModel.rbtn_CMOtherConsiderations.Enabled = False

        ' Only gas units get a fuel-cost row; no coal fuel-cost grid is filled here. All existing
        ' and candidate gas units share 0.20628.
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("Carrico", "0.20628")
        ' The 15 fuel-cost rows repeat the dgv_CMEGas names in the same order, each with the value
        ' 0.20628 written as text with a "." decimal point.
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("FigueiraFoz", "0.20628")
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("Ribatejo1", "0.20628")
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("Ribatejo2", "0.20628")
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("Ribatejo3", "0.20628")
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("Energin", "0.20628")
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("Lares1", "0.20628")
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("Lares2", "0.20628")
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("Soporgen1", "0.20628")
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("Soporgen2", "0.20628")
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("Tapada1", "0.20628")
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("Tapada2", "0.20628")
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("Tapada3", "0.20628")
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("PegoCC1", "0.20628")
        Form_CombinedModel.dgv_CMEGasFuelCost.Rows.Add("PegoCC2", "0.20628")

        ' All three gas candidates get the same fuel cost as the existing gas units. That makes
        ' fuel cost one of the values that does not separate any gas unit from another.
        Form_CombinedModel.dgv_CMNGasFuelCost.Rows.Add("ccgt_a1", "0.20628")
        Form_CombinedModel.dgv_CMNGasFuelCost.Rows.Add("ccgt_b1", "0.20628")
        Form_CombinedModel.dgv_CMNGasFuelCost.Rows.Add("ccgt_c1", "0.20628")


        ' LifeTimes
        Form_CombinedModel.dgv_CMNCoalLifetime.Rows.Add("coal_a1", "40")
        ' All coal candidates share a lifetime of 40. The coal lifetime grid was cleared before
        ' Show, unlike the gas lifetime grid.
        Form_CombinedModel.dgv_CMNCoalLifetime.Rows.Add("coal_b1", "40")
        Form_CombinedModel.dgv_CMNCoalLifetime.Rows.Add("coal_c1", "40")

        ' Candidate gas lifetime is 30, against 40 for coal above. Both exceed the ten-year span
        ' of the tables.
        Form_CombinedModel.dgv_CMNGasLifetime.Rows.Add("ccgt_a1", "30")
        ' All three gas candidates get 30. Combined with the equal costs above, modular capacity
        ' (100, 200, 350) is the only per-candidate value that differs among gas candidates.
        Form_CombinedModel.dgv_CMNGasLifetime.Rows.Add("ccgt_b1", "30")
        Form_CombinedModel.dgv_CMNGasLifetime.Rows.Add("ccgt_c1", "30")

        ' Renewables

        Form_CombinedModel.dgv_CMNLargeHydroInvestmentCosts.Rows.Add("nlhydro", "1376094")
        ' Each renewable candidate grid takes a single row. The names nlhydro, nlhydro_fa,
        ' nlhydro_pumping, onshore and offshore recur in the matching VOM, FOM and lifetime grids.
        ' Existing renewables use the elhydro names and a single "wind" row instead.
        Form_CombinedModel.dgv_CMNRunofriverInvestmentCosts.Rows.Add("nlhydro_fa", "1527097")
        ' Pumping investment is exactly twice the large-hydro figure (1376094 × 2 = 2752188).
        ' Run-of-river at 1527097 is about 1.11 times the large-hydro figure.
        Form_CombinedModel.dgv_CMNPumpingInvestmentCosts.Rows.Add("nlhydro_pumping", "2752188")
        Form_CombinedModel.dgv_CMNWindInvestmentCosts.Rows.Add("onshore", "1736004")
        ' Both wind candidates go into one grid, onshore at row 0 and offshore at row 1. Offshore
        ' investment is about 1.725 times onshore (2994678 / 1736004).
        Form_CombinedModel.dgv_CMNWindInvestmentCosts.Rows.Add("offshore", "2994678")

        ' VOM is 2.71 for all three hydro types and 2 for both wind types.
        Form_CombinedModel.dgv_CMNLargeHydroVOMCosts.Rows.Add("nlhydro", "2.71")
        ' The three hydro candidate types share both VOM 2.71 and FOM 10790, and further down all
        ' three get a lifetime of 50. Among these grids, they differ only in investment.
        Form_CombinedModel.dgv_CMNRunofriverVOMCosts.Rows.Add("nlhydro_fa", "2.71")
        Form_CombinedModel.dgv_CMNPumpingVOMCosts.Rows.Add("nlhydro_pumping", "2.71")
        ' Onshore and offshore share VOM 2 and lifetime 25, so among the candidate grids they
        ' differ only in investment and FOM.
        Form_CombinedModel.dgv_CMNWindVOMCosts.Rows.Add("onshore", "2")
        Form_CombinedModel.dgv_CMNWindVOMCosts.Rows.Add("offshore", "2")

        ' Hydro FOM is 10790 for each type. Offshore wind at 76000 is a little over three times
        ' onshore's 25000.
        Form_CombinedModel.dgv_CMNLargeHydroFOMCosts.Rows.Add("nlhydro", "10790")
        Form_CombinedModel.dgv_CMNRunofriverFOMCosts.Rows.Add("nlhydro_fa", "10790")
        Form_CombinedModel.dgv_CMNPumpingFOMCosts.Rows.Add("nlhydro_pumping", "10790")
        Form_CombinedModel.dgv_CMNWindFOMCosts.Rows.Add("onshore", "25000")
        Form_CombinedModel.dgv_CMNWindFOMCosts.Rows.Add("offshore", "76000")

        ' Existing renewables get VOM rows only; no investment, FOM or lifetime rows are filled
        ' for them.
        Form_CombinedModel.dgv_CMELargeHydroVOMCosts.Rows.Add("elhydro", "2.71")
        ' Existing renewable names start with "elhydro" where candidates use "nlhydro". The same
        ' three elhydro names are written to the three existing hydro capacity grids below, one
        ' name per grid.
        Form_CombinedModel.dgv_CMERunofriverVOMCosts.Rows.Add("elhydro_fa", "2.71")
        Form_CombinedModel.dgv_CMEPumpingVOMCosts.Rows.Add("elhydro_pumping", "2.71")
        ' The single "wind" name here is the same key used for every row of
        ' dgv_CMWindInstalledCapacity below.
        Form_CombinedModel.dgv_CMEWindVOMCosts.Rows.Add("wind", "2")

        'Rates

        Form_CombinedModel.txt_CMDiscountRate.Text = "5"
        ' Rates go in as plain numbers: the discount rate above is "5", not "0.05", and
        ' txt_CMSpinReserve gets "10".
        Form_CombinedModel.txt_CMSpinReserve.Text = "10"
        ' The emissions cost keeps all six decimals; nothing rounds it here.
        Form_CombinedModel.txt_CMEmissionsCost.Text = "22.253542"
        ' Pumping cost is one text value, not a row keyed by a unit name like the VOM grids. No
        ' grid name has to match it.
        Form_CombinedModel.txt_CMPumpingCosts.Text = "1.5"

        ' The hydro initial level, 2445000, lies below the maximum of 3500000. No minimum hydro
        ' level is set in this method.
        Form_CombinedModel.txt_CMMaxHydroReservelevel.Text = "3500000"
        ' The initial hydro level is about 69.9% of the maximum (2445000 / 3500000 ≈ 0.699).
        Form_CombinedModel.txt_CMHydroInitialReserve.Text = "2445000"
        ' The pumping reservoir defaults keep minimum ≤ initial ≤ maximum: 240000 ≤ 489000 ≤
        ' 1000000. Edits should keep that order.
        Form_CombinedModel.txt_CMMaxPumpingReservelevel.Text = "1000000"
        ' The pumping minimum is 24% of the maximum (240000 / 1000000).
        Form_CombinedModel.txt_CMMinPumpingReservelevel.Text = "240000"
        ' The initial pumping level is 48.9% of the maximum. It sits 249000 above the minimum and
        ' 511000 below the maximum.
        Form_CombinedModel.txt_CMPumpingInitialReserve.Text = "489000"

        ' Columns.Clear also removes every row, so the grid ends up with exactly the two columns
        ' below and ten rows, whatever it held before.
        Form_CombinedModel.dgv_CMPeakLoad.Columns.Clear()

        ' Columns.Add takes the column name first and the header text second, so this column is
        ' named "Years" but headed "Year". Rows.Add fills cells by position, which means the year
        ' must stay the first value in each row.
        Form_CombinedModel.dgv_CMPeakLoad.Columns.Add("Years", "Year")
        ' Both Columns.Add calls create text columns. Cells("Years") finds the year column because
        ' lookup uses the column name, while Cells("Year") throws an ArgumentException since
        ' "Year" is only the header text. For the second column the name and the header are both
        ' "MW".
        Form_CombinedModel.dgv_CMPeakLoad.Columns.Add("MW", "MW")

        ' Peak load grows 1% a year: 8554 × 1.01 = 8639.5, then 8639.5 × 1.01 = 8725.9, reaching
        ' 9355.4 in 2023.
        Form_CombinedModel.dgv_CMPeakLoad.Rows.Add("2014", "8554")
        ' Each value is 8554 × 1.01^(year − 2014) rounded to one decimal. It is not the previous
        ' rounded value times 1.01; the two methods give different results only in 2022.
        Form_CombinedModel.dgv_CMPeakLoad.Rows.Add("2015", "8639.5")
        Form_CombinedModel.dgv_CMPeakLoad.Rows.Add("2016", "8725.9")
        Form_CombinedModel.dgv_CMPeakLoad.Rows.Add("2017", "8813.2")
        Form_CombinedModel.dgv_CMPeakLoad.Rows.Add("2018", "8901.3")
        Form_CombinedModel.dgv_CMPeakLoad.Rows.Add("2019", "8990.3")
        Form_CombinedModel.dgv_CMPeakLoad.Rows.Add("2020", "9080.2")
        Form_CombinedModel.dgv_CMPeakLoad.Rows.Add("2021", "9171.0")
        ' Computed from the unrounded chain, 8554 × 1.01^8 ≈ 9262.76 rounds to 9262.8. Multiplying
        ' the rounded 2021 value instead would give 9171.0 × 1.01 = 9262.71, shown as 9262.7.
        Form_CombinedModel.dgv_CMPeakLoad.Rows.Add("2022", "9262.8")
        Form_CombinedModel.dgv_CMPeakLoad.Rows.Add("2023", "9355.4")

        ' Clearing first keeps the grid at exactly 96 rows (4 seasons × 24 hours), even when this
        ' runs again.
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Clear()

        ' Rows are season (1–4), hour (0–23) and availability. Every availability here lies
        ' between 0 and 1, and each season lists all 24 hours in order.
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "0", "0.2474")
        ' With the grid cleared first, the row index is (season − 1) × 24 + hour. For example,
        ' season 3 hour 5 is row 53.
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "1", "0.2394")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "2", "0.2123")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "3", "0.1490")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "4", "0.1462")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "5", "0.1754")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "6", "0.2434")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "7", "0.3439")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "8", "0.3672")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "9", "0.4481")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "10", "0.4630")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "11", "0.4607")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "12", "0.4674")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "13", "0.4608")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "14", "0.4805")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "15", "0.4258")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "16", "0.3863")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "17", "0.3892")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "18", "0.4668")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "19", "0.5111")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "20", "0.6007")
        ' Season 1 hour 21 holds 0.6111, the highest value in the run-of-river grid. The
        ' neighbouring hour 20 has 0.6007.
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "21", "0.6111")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "22", "0.5363")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("1", "23", "0.5024")

        ' Season 2 starts at row 24. Its lowest value is 0.1586 at hour 4.
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "0", "0.2885")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "1", "0.2792")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "2", "0.1848")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "3", "0.1681")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "4", "0.1586")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "5", "0.1603")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "6", "0.1866")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "7", "0.2311")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "8", "0.2759")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "9", "0.3425")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "10", "0.4048")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "11", "0.4416")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "12", "0.4221")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "13", "0.4652")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "14", "0.4023")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "15", "0.3620")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "16", "0.2997")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "17", "0.2878")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "18", "0.2982")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "19", "0.3454")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "20", "0.4215")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "21", "0.5138")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "22", "0.4986")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("2", "23", "0.4715")

        ' Season 3 starts at row 48. Every value in it stays below 0.25, with the lowest at hour
        ' 17 (0.0914).
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "0", "0.1125")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "1", "0.1130")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "2", "0.1079")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "3", "0.1235")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "4", "0.1225")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "5", "0.1112")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "6", "0.1289")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "7", "0.1631")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "8", "0.1644")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "9", "0.1729")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "10", "0.1673")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "11", "0.1569")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "12", "0.0991")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "13", "0.1299")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "14", "0.0995")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "15", "0.1149")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "16", "0.0955")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "17", "0.0914")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "18", "0.1025")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "19", "0.1188")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "20", "0.2074")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "21", "0.2361")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "22", "0.2259")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("3", "23", "0.2154")

        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "0", "0.0948")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "1", "0.0829")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "2", "0.0498")
        ' 0.0410 at season 4 hour 3 (row 75) is the lowest value in the run-of-river grid.
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "3", "0.0410")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "4", "0.0583")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "5", "0.0601")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "6", "0.0723")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "7", "0.0525")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "8", "0.0851")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "9", "0.1207")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "10", "0.1532")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "11", "0.1433")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "12", "0.1618")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "13", "0.1457")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "14", "0.1351")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "15", "0.0966")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "16", "0.0809")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "17", "0.1045")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "18", "0.1564")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "19", "0.1610")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "20", "0.1815")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "21", "0.1845")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "22", "0.1692")
        Form_CombinedModel.dgv_CMRoRAvailability.Rows.Add("4", "23", "0.1097")

        ' The wind availability grid is cleared just before it is filled. Its row count is exactly
        ' 96 when the method ends, even on a repeat click.
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Clear()

        ' Same season, hour, availability layout and 96 rows as the run-of-river grid. All values
        ' again lie between 0 and 1.
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "0", "0.2860")
        ' The row index is (season − 1) × 24 + hour, as in the run-of-river grid. The highest wind
        ' value is 0.5004 at season 1 hour 23 (row 23).
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "1", "0.2920")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "2", "0.3067")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "3", "0.3251")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "4", "0.3143")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "5", "0.3037")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "6", "0.2937")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "7", "0.2769")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "8", "0.2838")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "9", "0.3136")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "10", "0.3287")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "11", "0.3139")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "12", "0.3020")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "13", "0.2819")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "14", "0.3099")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "15", "0.3290")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "16", "0.3336")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "17", "0.3451")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "18", "0.3532")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "19", "0.3606")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "20", "0.3905")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "21", "0.4329")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "22", "0.4802")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("1", "23", "0.5004")
        ' No blank lines separate the seasons here, but the order is still season, then hour 0 to
        ' 23. Season 2 starts at row 24.
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "0", "0.4072")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "1", "0.3952")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "2", "0.3705")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "3", "0.3462")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "4", "0.3301")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "5", "0.3089")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "6", "0.2951")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "7", "0.2821")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "8", "0.2687")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "9", "0.2409")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "10", "0.2292")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "11", "0.2322")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "12", "0.2349")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "13", "0.2503")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "14", "0.2935")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "15", "0.3224")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "16", "0.3464")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "17", "0.3474")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "18", "0.3539")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "19", "0.3538")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "20", "0.3577")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "21", "0.3584")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "22", "0.3551")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("2", "23", "0.3509")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "0", "0.1849")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "1", "0.1813")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "2", "0.1804")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "3", "0.1778")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "4", "0.1858")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "5", "0.1959")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "6", "0.2025")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "7", "0.2119")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "8", "0.2125")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "9", "0.1902")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "10", "0.1699")
        ' Season 3 hour 11 (row 59) holds 0.1513, the lowest value in the wind grid. Hour 12
        ' follows at 0.1514.
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "11", "0.1513")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "12", "0.1514")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "13", "0.1523")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "14", "0.1559")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "15", "0.1716")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "16", "0.1928")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "17", "0.2041")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "18", "0.2221")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "19", "0.2302")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "20", "0.2404")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "21", "0.2529")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "22", "0.2688")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("3", "23", "0.2610")
        ' Season 4 starts at row 72. Its values stay between 0.3092 and 0.3794.
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "0", "0.3092")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "1", "0.3118")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "2", "0.3189")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "3", "0.3462")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "4", "0.3601")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "5", "0.3640")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "6", "0.3624")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "7", "0.3702")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "8", "0.3794")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "9", "0.3789")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "10", "0.3721")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "11", "0.3567")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "12", "0.3293")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "13", "0.3242")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "14", "0.3213")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "15", "0.3316")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "16", "0.3341")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "17", "0.3223")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "18", "0.3108")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "19", "0.3111")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "20", "0.3150")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "21", "0.3133")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "22", "0.3123")
        Form_CombinedModel.dgv_CMWindAvailability.Rows.Add("4", "23", "0.3318")



        ' Rows are year, season and inflow. They are grouped by season and then year, unlike the
        ' installed-capacity grids, which group by unit. Each season's inflow repeats unchanged
        ' for all ten years.
        Form_CombinedModel.dgv_CMInflows.Rows.Clear()

        ' Yearly total across the four seasons: 703950.69 + 350365.44 + 33142.27 + 231099.84 =
        ' 1318558.24.
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2014", "1", "703950.69")
        ' The row index is (season − 1) × 10 + (year − 2014). For example, 2016 season 3 is row
        ' 22.
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2015", "1", "703950.69")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2016", "1", "703950.69")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2017", "1", "703950.69")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2018", "1", "703950.69")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2019", "1", "703950.69")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2020", "1", "703950.69")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2021", "1", "703950.69")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2022", "1", "703950.69")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2023", "1", "703950.69")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2014", "2", "350365.44")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2015", "2", "350365.44")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2016", "2", "350365.44")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2017", "2", "350365.44")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2018", "2", "350365.44")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2019", "2", "350365.44")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2020", "2", "350365.44")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2021", "2", "350365.44")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2022", "2", "350365.44")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2023", "2", "350365.44")
        ' Season 3 carries about 2.5% of the yearly inflow (33142.27 / 1318558.24 ≈ 0.025). Season
        ' 1 carries about 53.4%.
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2014", "3", "33142.27")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2015", "3", "33142.27")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2016", "3", "33142.27")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2017", "3", "33142.27")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2018", "3", "33142.27")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2019", "3", "33142.27")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2020", "3", "33142.27")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2021", "3", "33142.27")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2022", "3", "33142.27")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2023", "3", "33142.27")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2014", "4", "231099.84")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2015", "4", "231099.84")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2016", "4", "231099.84")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2017", "4", "231099.84")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2018", "4", "231099.84")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2019", "4", "231099.84")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2020", "4", "231099.84")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2021", "4", "231099.84")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2022", "4", "231099.84")
        Form_CombinedModel.dgv_CMInflows.Rows.Add("2023", "4", "231099.84")

        ' This grid is rebuilt the same way as dgv_CMPeakLoad. Clearing the columns drops the old
        ' rows too, leaving the Year/MW pair and ten rows.
        Form_CombinedModel.dgv_CMSRPInstalledPower.Columns.Clear()

        ' As in dgv_CMPeakLoad, the year column is named "Years", so code must read it with
        ' Cells("Years") and not with the header text "Year".
        Form_CombinedModel.dgv_CMSRPInstalledPower.Columns.Add("Years", "Year")
        Form_CombinedModel.dgv_CMSRPInstalledPower.Columns.Add("MW", "MW")

        ' Grows about 4.6% a year: 2439 × 1.046 ≈ 2551.2, then ≈ 2668.5, reaching 3655.9 in 2023.
        Form_CombinedModel.dgv_CMSRPInstalledPower.Rows.Add("2014", "2439")
        Form_CombinedModel.dgv_CMSRPInstalledPower.Rows.Add("2015", "2551.2")
        Form_CombinedModel.dgv_CMSRPInstalledPower.Rows.Add("2016", "2668.5")
        Form_CombinedModel.dgv_CMSRPInstalledPower.Rows.Add("2017", "2791.3")
        Form_CombinedModel.dgv_CMSRPInstalledPower.Rows.Add("2018", "2919.7")
        Form_CombinedModel.dgv_CMSRPInstalledPower.Rows.Add("2019", "3054.0")
        Form_CombinedModel.dgv_CMSRPInstalledPower.Rows.Add("2020", "3194.5")
        Form_CombinedModel.dgv_CMSRPInstalledPower.Rows.Add("2021", "3341.4")
        ' Values come from the unrounded chain: 2439 × 1.046^8 ≈ 3495.15, shown as 3495.1.
        Form_CombinedModel.dgv_CMSRPInstalledPower.Rows.Add("2022", "3495.1")
        Form_CombinedModel.dgv_CMSRPInstalledPower.Rows.Add("2023", "3655.9")

        ' Existing hydro capacities stay flat over 2014 to 2023. This grid holds 2651,
        ' run-of-river 2588 and pumping 1057.3, for a total of 6296.3.
        Form_CombinedModel.dgv_CMHydroInstalledCapacity.Rows.Add("2014", "elhydro", "2651")
        ' The hydro capacity grid was emptied before Show and is not cleared again. After the
        ' method it holds exactly these ten rows, with row index equal to year minus 2014.
        Form_CombinedModel.dgv_CMHydroInstalledCapacity.Rows.Add("2015", "elhydro", "2651")
        Form_CombinedModel.dgv_CMHydroInstalledCapacity.Rows.Add("2016", "elhydro", "2651")
        Form_CombinedModel.dgv_CMHydroInstalledCapacity.Rows.Add("2017", "elhydro", "2651")
        Form_CombinedModel.dgv_CMHydroInstalledCapacity.Rows.Add("2018", "elhydro", "2651")
        Form_CombinedModel.dgv_CMHydroInstalledCapacity.Rows.Add("2019", "elhydro", "2651")
        Form_CombinedModel.dgv_CMHydroInstalledCapacity.Rows.Add("2020", "elhydro", "2651")
        Form_CombinedModel.dgv_CMHydroInstalledCapacity.Rows.Add("2021", "elhydro", "2651")
        Form_CombinedModel.dgv_CMHydroInstalledCapacity.Rows.Add("2022", "elhydro", "2651")
        Form_CombinedModel.dgv_CMHydroInstalledCapacity.Rows.Add("2023", "elhydro", "2651")

        ' elhydro_fa matches the name in dgv_CMERunofriverVOMCosts character for character.
        Form_CombinedModel.dgv_CMRunofRiverInstalledCapacity.Rows.Add("2014", "elhydro_fa", "2588")
        Form_CombinedModel.dgv_CMRunofRiverInstalledCapacity.Rows.Add("2015", "elhydro_fa", "2588")
        Form_CombinedModel.dgv_CMRunofRiverInstalledCapacity.Rows.Add("2016", "elhydro_fa", "2588")
        Form_CombinedModel.dgv_CMRunofRiverInstalledCapacity.Rows.Add("2017", "elhydro_fa", "2588")
        Form_CombinedModel.dgv_CMRunofRiverInstalledCapacity.Rows.Add("2018", "elhydro_fa", "2588")
        Form_CombinedModel.dgv_CMRunofRiverInstalledCapacity.Rows.Add("2019", "elhydro_fa", "2588")
        Form_CombinedModel.dgv_CMRunofRiverInstalledCapacity.Rows.Add("2020", "elhydro_fa", "2588")
        Form_CombinedModel.dgv_CMRunofRiverInstalledCapacity.Rows.Add("2021", "elhydro_fa", "2588")
        Form_CombinedModel.dgv_CMRunofRiverInstalledCapacity.Rows.Add("2022", "elhydro_fa", "2588")
        Form_CombinedModel.dgv_CMRunofRiverInstalledCapacity.Rows.Add("2023", "elhydro_fa", "2588")

        ' 1057.3 is the only existing renewable capacity with a decimal part.
        Form_CombinedModel.dgv_CMPumpingInstalledCapacity.Rows.Add("2014", "elhydro_pumping", "1057.3")
        Form_CombinedModel.dgv_CMPumpingInstalledCapacity.Rows.Add("2015", "elhydro_pumping", "1057.3")
        Form_CombinedModel.dgv_CMPumpingInstalledCapacity.Rows.Add("2016", "elhydro_pumping", "1057.3")
        Form_CombinedModel.dgv_CMPumpingInstalledCapacity.Rows.Add("2017", "elhydro_pumping", "1057.3")
        Form_CombinedModel.dgv_CMPumpingInstalledCapacity.Rows.Add("2018", "elhydro_pumping", "1057.3")
        Form_CombinedModel.dgv_CMPumpingInstalledCapacity.Rows.Add("2019", "elhydro_pumping", "1057.3")
        Form_CombinedModel.dgv_CMPumpingInstalledCapacity.Rows.Add("2020", "elhydro_pumping", "1057.3")
        Form_CombinedModel.dgv_CMPumpingInstalledCapacity.Rows.Add("2021", "elhydro_pumping", "1057.3")
        Form_CombinedModel.dgv_CMPumpingInstalledCapacity.Rows.Add("2022", "elhydro_pumping", "1057.3")
        Form_CombinedModel.dgv_CMPumpingInstalledCapacity.Rows.Add("2023", "elhydro_pumping", "1057.3")

        ' Existing wind is one aggregate "wind" unit at 4334 every year, while the candidates
        ' split into onshore and offshore.
        Form_CombinedModel.dgv_CMWindInstalledCapacity.Rows.Add("2014", "wind", "4334")
        ' Adding all existing capacity rows for one year gives 1820 coal + 4033.41 gas + 6296.3
        ' hydro + 4334 wind = 16483.71.
        Form_CombinedModel.dgv_CMWindInstalledCapacity.Rows.Add("2015", "wind", "4334")
        Form_CombinedModel.dgv_CMWindInstalledCapacity.Rows.Add("2016", "wind", "4334")
        Form_CombinedModel.dgv_CMWindInstalledCapacity.Rows.Add("2017", "wind", "4334")
        Form_CombinedModel.dgv_CMWindInstalledCapacity.Rows.Add("2018", "wind", "4334")
        Form_CombinedModel.dgv_CMWindInstalledCapacity.Rows.Add("2019", "wind", "4334")
        Form_CombinedModel.dgv_CMWindInstalledCapacity.Rows.Add("2020", "wind", "4334")
        Form_CombinedModel.dgv_CMWindInstalledCapacity.Rows.Add("2021", "wind", "4334")
        Form_CombinedModel.dgv_CMWindInstalledCapacity.Rows.Add("2022", "wind", "4334")
        Form_CombinedModel.dgv_CMWindInstalledCapacity.Rows.Add("2023", "wind", "4334")

        ' Hydro candidates last 50 and wind candidates 25. They are keyed by the same names as the
        ' renewable cost grids above.
        Form_CombinedModel.dgv_CMNHydroLifetime.Rows.Add("nlhydro", "50")
        ' The three hydro lifetime rows use the same nlhydro names as the hydro investment, VOM
        ' and FOM grids, one name per grid.
        Form_CombinedModel.dgv_CMNRunofriverLifetime.Rows.Add("nlhydro_fa", "50")
        Form_CombinedModel.dgv_CMNPumpingLifetime.Rows.Add("nlhydro_pumping", "50")
        Form_CombinedModel.dgv_CMNWindLifetime.Rows.Add("onshore", "25")
        ' Both wind candidates get 25, half the hydro lifetime of 50.
        Form_CombinedModel.dgv_CMNWindLifetime.Rows.Add("offshore", "25")

        ' Onshore 4429, offshore 1100 and hydro 4426, entered as plain numbers like the other text
        ' fields.
        Form_CombinedModel.txt_CMWindOnshorePotential.Text = "4429"
        ' The offshore potential is about a quarter of onshore (1100 / 4429 ≈ 0.248).
        Form_CombinedModel.txt_CMWindOffshorePotential.Text = "1100"
        ' These three text boxes are the last writes. After them the method returns, and the form
        ' keeps these defaults until the user edits them or clicks this menu item again.
        Form_CombinedModel.txt_CMHydroPotential.Text = "4426"

    End Sub

End Class
