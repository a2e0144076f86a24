Imports System.Reflection

' The generation expansion screen (Form_LongM) and its reference margin form, each job started
' from the main menu and checked in the .inc files it writes.
Public Class LongMTests

    Private Const Privado As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ' File > New > Generation Expansion Problem, on a screen opened afresh.
    Private Function Abrir() As Form_LongM
        If Application.OpenForms.OfType(Of Form_LongM).Any() Then Forms.Form_LongM.Close()
        Forms.Form_MainMenu.GenerationExpansionProblemToolStripMenuItem.PerformClick()
        Return Forms.Form_LongM
    End Function

    ' File > Add > Portuguese Case Study > Generation Expansion Problem.
    Private Function CasoDeEstudo() As Form_LongM
        If Application.OpenForms.OfType(Of Form_LongM).Any() Then Forms.Form_LongM.Close()
        Forms.Form_MainMenu.GenerationExpansionToolStripMenuItem.PerformClick()
        Return Forms.Form_LongM
    End Function

    ' Brings the button's tab forward, as the user does before clicking it.
    Private Sub Clicar(botao As Object)
        Dim c As Control = CType(botao, Control)
        While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
        botao.PerformClick()
    End Sub

    ' Runs the action answering its message boxes with the button named resposta.
    Private Sub Responder(resposta As String, acao As Action)
        Dim relogio As New System.Windows.Forms.Timer With {.Interval = 1}
        AddHandler relogio.Tick, Sub()
                                     For Each caixa In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                         caixa.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = resposta).PerformClick()
                                     Next
                                 End Sub
        relogio.Start()
        Try
            acao()
        Finally
            relogio.Stop()
        End Try
    End Sub

    ' Types the text into a cell and ends the edit (CellEndEdit).
    Private Sub Escrever(dgv As DataGridView, coluna As Integer, linha As Integer, texto As String)
        Dim tab = dgv.Parent
        While Not TypeOf tab Is TabPage
            tab = tab.Parent
        End While
        CType(tab.Parent, TabControl).SelectedTab = CType(tab, TabPage)
        dgv.CurrentCell = dgv(coluna, linha)
        dgv.BeginEdit(False)
        dgv.EditingControl.Text = texto
        dgv.NotifyCurrentCellDirty(True)
        dgv.EndEdit()
    End Sub

    ' Ctrl+V on the grid with the text on the clipboard, from the given cell.
    Private Sub Colar(dgv As DataGridView, coluna As Integer, linha As Integer, texto As String)
        Clipboard.SetText(texto)
        dgv.CurrentCell = dgv(coluna, linha)
        GetType(Control).GetMethod("OnKeyDown", Privado).Invoke(dgv, {New KeyEventArgs(Keys.Control Or Keys.V)})
    End Sub

    ' Types the characters into the box; the box keeps those its KeyPress lets through.
    Private Sub Teclar(caixa As TextBox, texto As String)
        For Each tecla In texto
            Dim e As New KeyPressEventArgs(tecla)
            GetType(Control).GetMethod("OnKeyPress", Privado).Invoke(caixa, {e})
            If Not e.Handled Then caixa.AppendText(tecla)
        Next
    End Sub

    Private Sub Validar(dgv As DataGridView)
        GetType(Control).GetMethod("OnValidated", Privado).Invoke(dgv, {EventArgs.Empty})
    End Sub

    Private Function Linhas(ficheiro As String) As String()
        Return Ler(ficheiro).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Trim()).Where(Function(l) l <> "").ToArray()
    End Function

    Private Function Anos(dgv As DataGridView) As String
        Return String.Join(" ", dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
    End Function

    <Fact>
    Public Sub Horizon_raised_moves_the_grids_and_its_save_writes_the_years()
        NaJanela(Sub()
                     Dim f = Abrir()
                     f.NumericLMHorizonEnd.Value = 2024
                     f.NumericLMHorizonStart.Value = 2015
                     Assert.Equal("10", f.TextBox1.Text)
                     For Each g In {f.dgv_LMPeakLoad, f.dgv_LMSRPInstalledPower, f.dgv_LMAnnualDemand, f.dgv_LMInflows, f.dgv_LMDemand, f.dgv_LMSRP}
                         Assert.Equal("2015 2016 2017 2018 2019 2020 2021 2022 2023 2024", Anos(g))
                     Next
                     Clicar(f.btn_LMHorizontimeSave)
                 End Sub)
        Assert.Equal("2015 2016 2017 2018 2019 2020 2021 2022 2023 2024", String.Join(" ", Linhas("LM_HorizonTime.inc")))
        Assert.Equal("2015" & vbLf, Ler("LM_SubiT.inc"))
        Assert.Equal("2015 1|2016 2|2017 3|2018 4|2019 5|2020 6|2021 7|2022 8|2023 9|2024 10", String.Join("|", Linhas("LM_CorrectionYears.inc")))
    End Sub

    <Fact>
    Public Sub Horizon_lowered_takes_the_years_back_out_of_the_grids()
        NaJanela(Sub()
                     Dim f = Abrir()
                     f.NumericLMHorizonStart.Value = 2015
                     f.NumericLMHorizonEnd.Value = 2024
                     f.NumericLMHorizonStart.Value = 2014
                     f.NumericLMHorizonEnd.Value = 2023
                     For Each g In {f.dgv_LMPeakLoad, f.dgv_LMSRP}
                         Assert.Equal("2014 2015 2016 2017 2018 2019 2020 2021 2022 2023", Anos(g))
                     Next
                     Escrever(f.dgv_LMPeakLoad, 1, 0, "8400")
                     Clicar(f.btn_LMPeackLoadMHoursSave)
                     Clicar(f.btn_LMHorizontimeSave)
                 End Sub)
        Assert.Equal("2014 8400", Linhas("LM_AnnualPeakLoad.inc")(0))
        Assert.Equal("2023", Linhas("LM_AnnualPeakLoad.inc").Last())
        Assert.Equal("2014 1|2015 2|2016 3|2017 4|2018 5|2019 6|2020 7|2021 8|2022 9|2023 10", String.Join("|", Linhas("LM_CorrectionYears.inc")))
        Assert.Equal("2014" & vbLf, Ler("LM_SubiT.inc"))
    End Sub

    <Fact>
    Public Sub Units_typed_removed_validated_and_saved()
        Dim mensagens = NaJanela(Sub()
                                     Dim f = Abrir()
                                     Escrever(f.dgv_LMNewThermalUnits, 1, 0, "coal_a")
                                     Escrever(f.dgv_LMNewThermalUnits, 1, 1, "old")
                                     Escrever(f.dgv_LMNewThermalUnits, 1, 2, "ccgt_a")
                                     f.dgv_LMNewThermalUnits(0, 1).Value = True
                                     Escrever(f.dgv_LMExistentThermalUnits, 1, 0, "coal")
                                     Escrever(f.dgv_LMExistentThermalUnits, 1, 1, "gone")
                                     f.dgv_LMExistentThermalUnits(0, 1).Value = True
                                     Clicar(f.btn_LMNewunitsRemoveRow)
                                     Clicar(f.btn_LMExistentunitsRemoveRow)
                                     Clicar(f.btn_LMAllUnitsValidate)
                                     Clicar(f.btn_LMNewUnitsSave)
                                     Clicar(f.btn_LMExistentUnitsSave)
                                     Clicar(f.btn_LMAllUnitsSave)
                                 End Sub)
        Assert.Contains("Please, pay attention that consideration of new power units or any alteration to those already inserted requires new validation.", mensagens)
        Assert.Equal({"coal_a", "ccgt_a"}, Linhas("LM_NewThermalUnits.inc"))
        Assert.Equal({"nlhydro", "nlhydro_fa"}, Linhas("LM_NewHydroUnits.inc"))
        Assert.Equal({"Onshore", "Offshore"}, Linhas("LM_NewWindUnits.inc"))
        Assert.Equal({"nlhydro_pumping"}, Linhas("LM_NewPumpUnits.inc"))
        Assert.Equal({"nlhydro"}, Linhas("LM_NewHydroUnitsReservoir.inc"))
        Assert.Equal({"coal"}, Linhas("LM_ExistentThermalUnits.inc"))
        Assert.Equal({"elhydro", "elhydro_fa"}, Linhas("LM_ExistentHydroUnits.inc"))
        Assert.Equal({"Wind"}, Linhas("LM_ExistentWindUnits.inc"))
        Assert.Equal({"elhydro_pumping"}, Linhas("LM_ExistentPumpUnits.inc"))
        Assert.Equal({"elhydro"}, Linhas("LM_ExistentHydroUnitsReservoir.inc"))
        Dim novas = {"coal_a", "ccgt_a", "nlhydro", "nlhydro_fa", "Onshore", "Offshore", "nlhydro_pumping"}
        Dim existentes = {"coal", "elhydro", "elhydro_fa", "Wind", "elhydro_pumping"}
        Assert.Equal(novas.Concat(existentes).OrderBy(Function(u) u), Linhas("LM_AllUnits.inc").OrderBy(Function(u) u))
        Assert.Equal(novas.Concat(existentes).Where(Function(u) Not u.EndsWith("pumping")).OrderBy(Function(u) u), Linhas("LM_AllUnitsExPumping.inc").OrderBy(Function(u) u))
        Assert.Equal(novas.OrderBy(Function(u) u), Linhas("LM_NewUnits.inc").OrderBy(Function(u) u))
        Assert.Equal(existentes.OrderBy(Function(u) u), Linhas("LM_ExistentUnits.inc").OrderBy(Function(u) u))
        Assert.Equal({"nlhydro", "nlhydro_fa", "nlhydro_pumping"}, Linhas("LM_AllNewHydroUnits.inc"))
        Assert.Equal({"elhydro", "elhydro_fa", "elhydro_pumping"}, Linhas("LM_AllExistentHydroUnits.inc"))
        Assert.Equal({"nlhydro_pumping", "elhydro_pumping"}, Linhas("LM_AllPumpingUnits.inc"))
        Assert.Equal({"nlhydro", "elhydro"}, Linhas("LM_AllHydroUnitsReservoir.inc"))
    End Sub

End Class
