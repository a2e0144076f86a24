Imports System.Reflection

' The integrated screen (Form_CombinedModel) and its reference margin form, driven from the main
' menu through their own buttons, grids and boxes; each test reads the .inc files written.
Public Class CombinedModelTests

    ' The screen as File > New > Integrated Problem opens it, or as File > Add > Portuguese Case
    ' Study > Integrated Model fills it, from the program's start: new forms, no CM file or listing.
    Private Shared Function Abrir(Optional casoDeEstudo As Boolean = False) As Aplicação_gráfica.Form_CombinedModel
        ' Both form references are cleared before the menu click, so the click works on newly
        ' built screens and not on the rows, options or reference margin that an earlier test left
        ' behind.
        Forms.Form_CombinedModel = Nothing
        Forms.Form_ReferenceMarginCombinedModel = Nothing
        ' Every CM_*.inc file and every listing is deleted from Projdir, so any file a test later
        ' reads or counts was written by that test. The file counts of 88 and 13 asserted below
        ' depend on this.
        For Each p In Directory.GetFiles(Projdir, "CM_*.inc").Concat(Directory.GetFiles(Projdir, "*.lst"))
            File.Delete(p)
        Next
        ' The case-study item fills the grids with the Portuguese data, while the other item opens
        ' an empty problem. Both leave the screen in Forms.Form_CombinedModel, which is returned.
        If casoDeEstudo Then
            Forms.Form_MainMenu.IntegratedModelToolStripMenuItem.PerformClick()
        Else
            Forms.Form_MainMenu.IntegratedProblemToolStripMenuItem.PerformClick()
        End If
        Return Forms.Form_CombinedModel
    End Function

    ''' <summary>
    ''' Searches the control tree depth first for buttons whose Text equals texto exactly. A
    ''' matching button is yielded and not searched further; any other control is searched through
    ''' its own Controls. Buttons inside tabs, group boxes and panels are therefore found in the
    ''' order their containers list them. The sequence is lazy and walks the tree again each time it
    ''' is enumerated.
    ''' </summary>
    Private Shared Function Botoes(c As Control, texto As String) As IEnumerable(Of Button)
        Return c.Controls.Cast(Of Control).SelectMany(Function(f) If(TypeOf f Is Button AndAlso f.Text = texto, {CType(f, Button)}, Botoes(f, texto)))
    End Function

    ''' <summary>
    ''' Yields every descendant of c, each control before its own children. c itself is left out.
    ''' </summary>
    Private Shared Function Todos(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(f) {f}.Concat(Todos(f)))
    End Function

    ' Every Save button the screen has, as the user would click them one by one.
    Private Shared Sub GravarTudo(f As Aplicação_gráfica.Form_CombinedModel)
        ' ToList collects the whole set of Save buttons before the first click, so a click that
        ' adds or removes controls cannot break the enumeration partway through.
        For Each b In Botoes(f, "Save").ToList()
            Mostrar(b)
            b.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Calls a protected Control method such as OnKeyDown, OnKeyPress or OnLeave through
    ''' reflection. The method is looked up on Control, but Invoke dispatches to the override of c's
    ''' own type, so the handlers of the grid or box run as they would for a real key or focus
    ''' change.
    ''' </summary>
    Private Shared Sub Tecla(c As Control, metodo As String, args As EventArgs)
        GetType(Control).GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {args})
    End Sub

    ' Types a text into a cell: the edit ends as when the user leaves the cell.
    Private Shared Sub Escrever(dgv As DataGridView, coluna As Integer, linha As Integer, texto As String)
        Mostrar(dgv)
        ' The cell must be current before BeginEdit, because BeginEdit edits the current cell. On
        ' a read-only cell no editing control is created, and the next line fails because
        ' EditingControl is Nothing.
        dgv.CurrentCell = dgv(coluna, linha)
        dgv.BeginEdit(True)
        dgv.EditingControl.Text = texto
        ' EndEdit commits the editor's text into the cell through the same path as a user's edit.
        dgv.EndEdit()
    End Sub

    Private Shared Sub Colar(dgv As DataGridView, coluna As Integer, linha As Integer, texto As String)
        Mostrar(dgv)
        ' Clipboard.SetText rejects an empty string, so texto must hold at least one character. It
        ' also works only on an STA thread.
        Clipboard.SetText(texto)
        dgv.CurrentCell = dgv(coluna, linha)
        ' Ctrl+V goes straight to the grid's key handling with the chosen cell current and no edit
        ' open. The paste test expects the clipboard lines to land in that cell and the rows below
        ' it.
        Tecla(dgv, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.V))
    End Sub

    <Fact>
    Public Sub Horizonte_passo_e_grelhas_que_os_seguem_gravados()
        NaJanela(Sub()
                     Dim f = Abrir()
                     ' A step of "24" is what CM_UCstep.inc is expected to list as hours 0 to 23,
                     ' and it also sizes the hourly grids counted below.
                     f.Combo_CMHorizonTime.SelectedItem = "24"
                     ' Each button moves its year up by one, so the horizon becomes 2015 to 2024
                     ' and its length stays 2024 − 2015 + 1 = 10.
                     f.NumericCMHorizonEnd.UpButton()
                     f.NumericCMHorizonStart.UpButton()
                     ' The subset box and the first correction year follow the new start year, and
                     ' the length box keeps 10.
                     Assert.Equal({"2015", "10", "2015"}, {f.txt_CMSubset.Text, f.txt_CombinedModelHorizon.Text, f.dgv_CMCorrYears(0, 0).Value.ToString()})
                     For Each dgv In {f.dgv_CMPeakLoad, f.dgv_CMSRPInstalledPower}
                         Assert.Equal(Enumerable.Range(2015, 10).Select(Function(a) a.ToString()), dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString()))
                     Next
                     ' The row counts are the horizon and the step multiplied out: 10 years × 4
                     ' trimesters = 40 inflow rows, 4 trimesters × 24 hours = 96 availability
                     ' rows, and 10 × 4 × 24 = 960 demand and SRP rows.
                     Assert.Equal({40, 96, 96, 960, 960}, {f.dgv_CMInflows.RowCount, f.dgv_CMRoRAvailability.RowCount, f.dgv_CMWindAvailability.RowCount, f.dgv_CMDemand.RowCount, f.dgv_CMSRP.RowCount})
                     Clicar(f.btn_CombinedModelHorizonTime)
                 End Sub)
        ' The files are expected with a bare line feed after every line, including the last.
        Assert.Equal(String.Join("", Enumerable.Range(2015, 10).Select(Function(a) a & vbLf)), Ler("CM_HorizonTime.inc"))
        Assert.Equal(String.Join("", Enumerable.Range(0, 24).Select(Function(h) h & vbLf)), Ler("CM_UCstep.inc"))
        Assert.Equal("2015" & vbLf, Ler("CM_SubSet(t).inc"))
        ' Each year is written with its position in the horizon: 2015 − 2014 = 1, up to 2024 −
        ' 2014 = 10.
        Assert.Equal(String.Join("", Enumerable.Range(2015, 10).Select(Function(a) a & " " & (a - 2014) & vbLf)), Ler("CM_CorrectionYears.inc"))
    End Sub

    <Fact>
    Public Sub Unidades_limpas_escritas_validadas_e_gravadas()
        NaJanela(Sub()
                     Dim f = Abrir()
                     For Each d In {f.dgv_CMECoal, f.dgv_CMEGas, f.dgv_CMNCoal, f.dgv_CMNGas}
                         ' A stray row in each unit grid gives the Clear buttons something to
                         ' remove. After the clears, only the new-row placeholder may remain.
                         d.Rows.Add("engano")
                     Next
                     For Each b In {f.btn_CMECoalClear, f.btn_CMEGasClear, f.btn_CMNCoalClear, f.btn_CMNGasClear}
                         Clicar(b)
                     Next
                     Assert.All({f.dgv_CMECoal, f.dgv_CMEGas, f.dgv_CMNCoal, f.dgv_CMNGas}, Sub(d) Assert.True(d.Rows(0).IsNewRow))
                     f.dgv_CMECoal.Rows.Add("Sines1")
                     f.dgv_CMECoal.Rows.Add("Pego1")
                     f.dgv_CMEGas.Rows.Add("Tapada1")
                     f.dgv_CMNCoal.Rows.Add("coal_a1")
                     f.dgv_CMNGas.Rows.Add("ccgt_a1")
                     ' Moving from cell to cell lists the units in their cost grids, the new-row entry left out.
                     For Each d In {f.dgv_CMECoal, f.dgv_CMEGas, f.dgv_CMNGas}
                         Mostrar(d)
                         d.CurrentCell = d(0, 0)
                         ' In the one-unit grids, row 1 is the placeholder row, so this move also
                         ' covers reaching the new row.
                         d.CurrentCell = d(0, 1)
                     Next
                     Assert.Equal({"Sines1", "Pego1"}, f.dgv_CMECoalVOMcosts.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value))
                     Assert.Equal({"Tapada1"}, f.dgv_CMEGasFuelCost.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value))
                     Assert.Equal({"ccgt_a1"}, f.dgv_CMNGasLifetime.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value))
                     ' What was typed for a unit stays when the units' cells are moved through again.
                     Escrever(f.dgv_CMECoalVOMcosts, 1, 1, "2.2")
                     Escrever(f.dgv_CMEGasFuelCost, 1, 0, "0.2")
                     Escrever(f.dgv_CMNGasLifetime, 1, 0, "25")
                     For Each d In {f.dgv_CMECoal, f.dgv_CMEGas, f.dgv_CMNGas}
                         Mostrar(d)
                         d.CurrentCell = d(0, 0)
                     Next
                     Assert.Equal({"2.2", "0.2", "25"}, {f.dgv_CMECoalVOMcosts(1, 1).Value, f.dgv_CMEGasFuelCost(1, 0).Value, f.dgv_CMNGasLifetime(1, 0).Value})
                     ' Validation is expected to keep the unit rows, and the gas fuel cost typed
                     ' above, in the cost grids rather than rebuild them empty.
                     Clicar(f.btn_CMExistentUnitsValidation)
                     Clicar(f.btn_CMNewUnitsValidation)
                     Assert.Equal({"Sines1", "Pego1"}, f.dgv_CMECoalVOMcosts.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value))
                     Assert.Equal("Tapada1", f.dgv_CMEGasFuelCost(0, 0).Value)
                     Assert.Equal({"ccgt_a1"}, f.dgv_CMNGasLifetime.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value))
                     ' The coal capacity grid holds one row per existing coal unit per year, 2 ×
                     ' (End − Start + 1). For example, a ten-year horizon gives 20 rows.
                     Assert.Equal(2 * (f.NumericCMHorizonEnd.Value - f.NumericCMHorizonStart.Value + 1), f.dgv_CMCoalInstalledCapacity.RowCount)
                     Clicar(f.btn_CMExistentUnitsSave)
                     Clicar(f.btn_CMNewUnitsSave)
                 End Sub)
        ' Each unit list is expected as one name per line, followed by one extra empty line.
        Assert.Equal("Sines1" & vbLf & "Pego1" & vbLf & vbLf, Ler("CM_ExistentCoalUnits.inc"))
        Assert.Equal("Tapada1" & vbLf & vbLf, Ler("CM_ExistentGasUnits.inc"))
        Assert.Equal("coal_a1" & vbLf & vbLf, Ler("CM_NewCoalUnits.inc"))
        Assert.Equal("ccgt_a1" & vbLf & vbLf, Ler("CM_NewGasUnits.inc"))
    End Sub

    <Fact>
    Public Sub Todas_as_outras_gravacoes_escrevem_o_que_foi_escrito()
        Dim ficheiros As New List(Of String)
        NaJanela(Sub()
                     Dim f = Abrir()
                     For Each d In {f.dgv_CMECoal, f.dgv_CMEGas, f.dgv_CMEHydro, f.dgv_CMERunofriver, f.dgv_CMEPumping, f.dgv_CMEWind,
                                    f.dgv_CMNCoal, f.dgv_CMNGas, f.dgv_CMNHydro, f.dgv_CMNRunofriver, f.dgv_CMNPumping, f.dgv_CMNWind}
                         ' One unit named u1 in every existing and new unit grid gives each
                         ' per-unit grid exactly one row after validation.
                         d.Rows.Add("u1")
                     Next
                     Clicar(f.btn_CMExistentUnitsValidation)
                     Clicar(f.btn_CMNewUnitsValidation)
                     ' The 24-hour step sizes the hourly grids before the loop below fills them.
                     f.Combo_CMHorizonTime.SelectedItem = "24"
                     ' The last column of every grid gets 7 and every box 5; the coefficients then the fuel costs are saved.
                     For Each d In Todos(f).OfType(Of DataGridView)().Where(Function(g) g.Columns.Count > 1 AndAlso g IsNot f.dgv_CMCorrYears)
                         For Each r As DataGridViewRow In d.Rows
                             If Not r.IsNewRow Then r.Cells(d.Columns.Count - 1).Value = "7"
                         Next
                     Next
                     ' A decimal comma is typed here. CM_PumpingLifetime.inc is expected to hold
                     ' "7.5", so the save writes a point.
                     f.dgv_CMNPumpingLifetime(1, 0).Value = "7,5"
                     f.rbtn_CMOtherConsiderations.Checked = True
                     ' txt_CMSubset keeps the year that the horizon gave it; every other CM box
                     ' gets 5.
                     For Each t In Todos(f).OfType(Of TextBox)().Where(Function(c) c.Name.StartsWith("txt_CM") AndAlso c IsNot f.txt_CMSubset)
                         t.Text = "5"
                     Next
                     GravarTudo(f)
                     ' Only the two fuel-cost saves run again under the original option.
                     ' CM_ExistentGasFuelCost.inc is still expected to read "u1 7" afterwards.
                     f.rbtn_CMOriginalConsiderations.Checked = True
                     Clicar(f.btn_CMEGasFuelCostsSave)
                     Clicar(f.btn_CMNGasFuelCostsSave)
                     ficheiros.AddRange(Directory.GetFiles(Projdir, "CM_*.inc").Select(Function(p) Path.GetFileName(p)))
                 End Sub)
        ' This count holds only because Abrir deleted every earlier CM_ file, so each name
        ' collected was written by the saves above.
        Assert.Equal(88, ficheiros.Count)
        Assert.Equal("u1 7" & vbLf, Ler("CM_NewWindFOMCosts.inc"))
        Assert.Equal("u1 7.5" & vbLf, Ler("CM_PumpingLifetime.inc"))
        Assert.Equal("u1 7" & vbLf, Ler("CM_ExistentGasFuelCost.inc"))
        Assert.StartsWith("1.0 7" & vbLf & "1.1 7" & vbLf, Ler("CM_RoRAvailability.inc"))
        Assert.Equal("5" & vbLf, Ler("CM_CMCoalFuelCoeficientC.inc"))
        ' The discount rate typed as 5 is expected as 0.05, a percentage divided by 100. The wind
        ' potential and the pumping reserve level are written as typed.
        Assert.Equal({"0.05", "5", "5"}, {Ler("CM_DiscountRate.inc").Trim(), Ler("CM_WindOffshorePotential.inc").Trim(), Ler("CM_MinPumpingReservelevel.inc").Trim()})
        ' TrimEnd removes the final line feed before splitting, so no empty last element fails the
        ' " 7" check.
        Assert.All({"CM_PeakLoad.inc", "CM_SRPInstalledPower.inc", "CM_Inflows.inc", "CM_Demand.inc", "CM_SRP.inc", "CM_CoalInstalledCapacity.inc", "CM_GasModularCapacity.inc"},
                   Sub(n) Assert.All(Ler(n).TrimEnd(vbLf).Split(vbLf), Sub(l) Assert.EndsWith(" 7", l)))
    End Sub

    <Fact>
    Public Sub Limpar_colar_e_celula_nao_numerica_nas_grelhas()
        NaJanela(Sub()
                     Dim f = Abrir()
                     f.Combo_CMHorizonTime.SelectedItem = "24"
                     ' The year in the first row is kept so the test can show that Clear leaves
                     ' the key column alone.
                     Dim ano = f.dgv_CMPeakLoad(0, 0).Value
                     ' Two CRLF-separated lines pasted at row 0 fill rows 0 and 1 of the value
                     ' column.
                     Colar(f.dgv_CMPeakLoad, 1, 0, "8554" & vbCrLf & "8639.5")
                     ' A non-numeric entry is expected back as an empty string, not as the Nothing
                     ' that Clear leaves.
                     Escrever(f.dgv_CMPeakLoad, 1, 2, "abc")
                     Assert.Equal({"8554", "8639.5", ""}, {f.dgv_CMPeakLoad(1, 0).Value, f.dgv_CMPeakLoad(1, 1).Value, f.dgv_CMPeakLoad(1, 2).Value})
                     ' In the hourly grids, column 3 holds the value; columns 0 to 2 are year,
                     ' trimester and hour.
                     Colar(f.dgv_CMSRP, 3, 0, "100" & vbLf & "200")
                     ' The demand grid also gets a value, to check that clearing the SRP grid
                     ' leaves it untouched.
                     Colar(f.dgv_CMDemand, 3, 0, "300")
                     Clicar(f.btn_CMSRPClear)
                     Clicar(f.btn_CMPeakLoadClear)
                     Assert.Equal({ano, Nothing}, {f.dgv_CMPeakLoad(0, 0).Value, f.dgv_CMPeakLoad(1, 0).Value})
                     ' Convert.ToString turns a cleared Nothing into "", so the row is expected as
                     ' the start year, trimester 1, hour 0 and an empty value.
                     Assert.Equal({CStr(f.NumericCMHorizonStart.Value), "1", "0", ""}, Enumerable.Range(0, 4).Select(Function(c) Convert.ToString(f.dgv_CMSRP(c, 0).Value)))
                     Assert.Equal("300", f.dgv_CMDemand(3, 0).Value)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Caixas_so_de_numeros()
        Dim teclas As New List(Of Boolean)
        Dim msgs = NaJanela(Sub()
                                Dim f = Abrir()
                                ' The digit and the point pass (Handled False), while the letter
                                ' and the comma are refused (Handled True). The two refused keys
                                ' match the two "Only numbers are allowed" messages counted below.
                                For Each c In {"7"c, "."c, "a"c, ","c}
                                    Dim e As New KeyPressEventArgs(c)
                                    Tecla(f.txt_CMSpinReserve, "OnKeyPress", e)
                                    ' Handled is read after the handler has run; True means the
                                    ' box would not show the character.
                                    teclas.Add(e.Handled)
                                Next
                            End Sub)
        Assert.Equal({False, False, True, True}, teclas)
        Assert.Equal(2, msgs.Where(Function(m) m = "Only numbers are allowed").Count())
    End Sub

    <Fact>
    Public Sub Margem_de_referencia_calculada_gravada_e_voltar()
        Dim margem As String = Nothing
        NaJanela(Sub()
                     Dim f = Abrir()
                     ' The calculation button opens the reference margin form, which is reached
                     ' afterwards through Forms.Form_ReferenceMarginCombinedModel.
                     Clicar(f.btn_CMReferenceMarginCalculation)
                     Dim rm = Forms.Form_ReferenceMarginCombinedModel
                     ' Pasted text that is no whole number is cleared when its percentage box is left.
                     rm.txt_CMLW.Text = "7a"
                     Tecla(rm.txt_CMLW, "OnLeave", EventArgs.Empty)
                     Assert.Equal("", rm.txt_CMLW.Text)
                     ' The data example fills the form's boxes with the values that the expected
                     ' margin below is computed from.
                     rm.btn_CMReferenceMarginDataExample.PerformClick()
                     margem = rm.txt_CMReferenceMarginSolution.Text
                     ' Save writes the margin files before Back hides the form and shows the
                     ' screen again.
                     rm.btn_FormRMCMSave.PerformClick()
                     rm.btn_CMFormRMBack.PerformClick()
                     Assert.False(rm.Visible)
                     Assert.True(f.Visible)
                 End Sub)
        ' System capacity 5585 + 4539 + 3378 + 1375 = 14877; unavailable 0.73 × 3378 + 0.3 × 4539 + 0.5 × 1375 + 350 + 450 = 5315.14.
        Assert.Equal((14877 - 5315.14 - 9400) / 14877, Double.Parse(margem), 9)
        ' Abrir cleared the CM_ files, so exactly the 13 files from the margin save remain.
        Assert.Equal(13, Directory.GetFiles(Projdir, "CM_*.inc").Length)
        Assert.Equal({"350", "0.3", "0.73", "14877", "9400", margem},
                     {"CM_LossHydroGroups.inc", "CM_LackHydro.inc", "CM_LackWind.inc", "CM_SystemCapacity.inc", "CM_ReferenceMarginPeakLoad.inc", "CM_ReferenceMargin.inc"}.Select(Function(n) Ler(n).Trim()))
        ' The unavailable capacity is compared as a number to six places rather than as text.
        Assert.Equal(5315.14, Double.Parse(Ler("CM_UnabalableCapacity.inc")), 6)
    End Sub

    <Fact>
    Public Sub Voltar_ao_menu_principal()
        Dim f As Aplicação_gráfica.Form_CombinedModel = Nothing
        Dim aberto As Boolean
        ' The UI thread sets this once the second, answered click has returned, and the test
        ' thread waits on it.
        Dim respondido As New Threading.ManualResetEvent(False)
        Dim msgs = NaJanela(Sub()
                                f = Abrir()
                                ' NaJanela answers this first prompt with Cancel, so the screen is
                                ' still visible when aberto is read.
                                Clicar(f.Button4)
                                aberto = f.Visible
                                ' Then the user answers OK: asked again once NaJanela (which answers Cancel) has returned.
                                Forms.Form_MainMenu.BeginInvoke(Sub()
                                                                    ' Every 20 ms the timer sets OK on each open message
                                                                    ' box form. Setting DialogResult on a modal form
                                                                    ' closes it, and the timer keeps ticking because the
                                                                    ' box's modal loop pumps messages.
                                                                    Dim ok As New System.Windows.Forms.Timer With {.Interval = 20}
                                                                    AddHandler ok.Tick, Sub()
                                                                                            For Each caixa In Application.OpenForms.Cast(Of Form).Where(Function(c) c.GetType().Name = "MessageBoxForm").ToList()
                                                                                                caixa.DialogResult = DialogResult.OK
                                                                                            Next
                                                                                        End Sub
                                                                    ok.Start()
                                                                    ' The click blocks inside the prompt until the timer
                                                                    ' answers it; the timer is disposed only after the
                                                                    ' click returns.
                                                                    Clicar(f.Button4)
                                                                    ok.Dispose()
                                                                    respondido.Set()
                                                                End Sub)
                            End Sub)
        ' Up to ten seconds are allowed for the queued click. A False result means the prompt was
        ' never answered.
        Assert.True(respondido.WaitOne(10000))
        NaJanela(Sub()
                     ' Answering OK to the prompt is expected to dispose the screen and show the
                     ' main menu.
                     Assert.True(f.IsDisposed)
                     Assert.True(Forms.Form_MainMenu.Visible)
                 End Sub)
        Assert.True(aberto)
        ' Last is used because the list also holds the prompt from the first, cancelled click.
        Assert.Equal("All inserted data will be lost. Do you want to proceed to MainMenu?", msgs.Last())
    End Sub

    <Fact>
    Public Sub Caso_de_estudo_gravado()
        NaJanela(Sub()
                     Dim f = Abrir(casoDeEstudo:=True)
                     ' Clicked again on the open screen, the fill replaces its rows.
                     Forms.Form_MainMenu.IntegratedModelToolStripMenuItem.PerformClick()
                     GravarTudo(f)
                 End Sub)
        ' There are eight coal units, not sixteen: the second fill replaced the rows of the first
        ' instead of adding to them.
        Assert.Equal("Sines1 Sines2 Sines3 Sines4 Pego1 Pego2 Pego3 Pego4", Ler("CM_ExistentCoalUnits.inc").Trim().Replace(vbLf, " "))
        Dim afluencias = Ler("CM_Inflows.inc")
        ' 40 lines come from 10 years × 4 trimesters, each keyed as year.trimester.
        Assert.Equal(40, afluencias.TrimEnd(vbLf).Split(vbLf).Length)
        Assert.All(Enumerable.Range(2014, 10), Sub(a) Assert.Contains(a & ".1 703950.69" & vbLf, afluencias))
        Assert.Contains("2023.4 231099.84", afluencias)
        ' The case study's horizon starts in 2014, so the subset file holds that year.
        Assert.Equal("2014" & vbLf, Ler("CM_SubSet(t).inc"))
        ' 96 = 4 trimesters × 24 hours.
        Assert.Equal(96, Ler("CM_WindAvailability.inc").TrimEnd(vbLf).Split(vbLf).Length)
        Assert.StartsWith("2014 8554" & vbLf, Ler("CM_PeakLoad.inc"))
        ' The per-unit yearly grids are keyed as year.unit.
        Assert.Contains("2023.Sines1 298", Ler("CM_CoalInstalledCapacity.inc"))
        ' The last space-separated field of the new-gas fuel cost file is the value for the last
        ' unit listed.
        Assert.Equal({"4429", "0.05", "22.253542", "0.20628"}, {Ler("CM_WindOnshorePotential.inc").Trim(), Ler("CM_DiscountRate.inc").Trim(), Ler("CM_EmissionsCost.inc").Trim(), Ler("CM_NewGasFuelCost.inc").Split(" "c).Last().Trim()})
    End Sub

    <Fact>
    Public Sub Correr_resolve_o_modelo_escolhido_com_os_valores_gravados()
        NaJanela(Sub()
                     Dim f = Abrir(casoDeEstudo:=True)
                     ' Onshore wind and emissions variations select the listing name checked
                     ' below, which contains Co2Variations and Onshore.
                     f.rb_CMOnshore.Checked = True
                     f.rdb_CMEmissionsVariations.Checked = True
                     GravarTudo(f)
                     ' The reference margin files are written too, because the run reads them
                     ' among its includes.
                     Clicar(f.btn_CMReferenceMarginCalculation)
                     Forms.Form_ReferenceMarginCombinedModel.btn_CMReferenceMarginDataExample.PerformClick()
                     Forms.Form_ReferenceMarginCombinedModel.btn_FormRMCMSave.PerformClick()
                     Forms.Form_ReferenceMarginCombinedModel.btn_CMFormRMBack.PerformClick()
                     Clicar(f.btn_CMGamsRun)
                 End Sub)
        Dim lst = File.ReadAllText(Path.Combine(Projdir, "IntegratedModel_Co2Variations_Onshore_GraphicalInterface.lst"))
        ' The listing reports no missing include, so every file the chosen model reads was saved
        ' above.
        Assert.Contains(" 0 include files missing", lst)
        ' The listing echoes the included data, so case-study names and values saved above appear
        ' in it.
        Assert.Contains("Sines4", lst)
        Assert.Contains("60000000", lst)
        Assert.Contains("2023.4 231099.84", lst)
    End Sub

    <Fact>
    Public Sub Correr_escolhe_o_modelo_pelo_passo_e_pelas_opcoes()
        Dim listagens As New List(Of String)
        NaJanela(Sub()
                     Dim f = Abrir()
                     ' With no step chosen, this first run leaves no listing; only the listings of
                     ' the two later runs are found.
                     f.Combo_CMHorizonTime.SelectedIndex = -1
                     Clicar(f.btn_CMGamsRun)
                     f.rb_CMOffshore.Checked = True
                     f.rdb_CMEmissionsVariations.Checked = True
                     f.rbtn_CMOtherConsiderations.Checked = True
                     ' Offshore, emissions variations, other considerations and a 168-hour step
                     ' select the weekly variant named in the first expected listing.
                     f.Combo_CMHorizonTime.SelectedItem = "168"
                     Clicar(f.btn_CMGamsRun)
                     f.rb_CMWindVariationCancel.Checked = True
                     f.rdb_CMEmissionsVCancel.Checked = True
                     f.rbtn_CMOriginalConsiderations.Checked = True
                     ' With every option cancelled and a 24-hour step, the plain model is
                     ' selected.
                     f.Combo_CMHorizonTime.SelectedItem = "24"
                     Clicar(f.btn_CMGamsRun)
                     ' Sorting by name puts the weekly listing at index 0 and the plain one at
                     ' index 1.
                     listagens.AddRange(Directory.GetFiles(Projdir, "*.lst").Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n))
                 End Sub)
        Assert.Equal({"IntegratedModel_Co2Variation_Offshore_CoefficientsVariation_week_GraphicalInterface.lst", "IntegratedModel_GraphicalInterface.lst"}, listagens)
        ' Only that variant's model reads the offshore potential and the coefficients.
        Dim semana = File.ReadAllText(Path.Combine(Projdir, listagens(0)))
        Assert.Contains("CM_WindOffshorePotential.inc", semana)
        Assert.Contains("CM_CMGasEmissionsCoeficientB.inc", semana)
        Assert.DoesNotContain("CM_WindOffshorePotential.inc", File.ReadAllText(Path.Combine(Projdir, listagens(1))))
    End Sub

End Class
