' The Excel imports of the two screens, read from the workbooks that the main menu writes into
' projdir, and the saves after them.
Public Class ExcelTests

    ' File > Add > Portuguese Case Study > Generation Expansion Problem, which shows the imports.
    Private Function CasoDeEstudo() As Form_LongM
        If Application.OpenForms.OfType(Of Form_LongM).Any() Then Forms.Form_LongM.Close()
        Forms.Form_MainMenu.GenerationExpansionToolStripMenuItem.PerformClick()
        Return Forms.Form_LongM
    End Function

    <Fact>
    Public Sub LongM_demand_import_fills_both_demand_grids_and_the_saves_write_them()
        NaJanela(Sub()
                     Dim f = CasoDeEstudo()
                     f.Tab_LongModel.SelectedTab = f.TabPage3
                     f.btn_LMDemandImport.PerformClick()
                     f.btn_LMMonthlyDemandSave.PerformClick()
                     f.btn_LMAnnualDemandSave.PerformClick()
                 End Sub)
        Dim mensal = Ler("LM_MonthlyDemand.inc").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(120, mensal.Length)
        Assert.Equal({"2014.January 4510000", "2014.February 4182000"}, mensal.Take(2))
        Assert.Equal("2023.December 5005280", mensal.Last())
        Dim anual = Ler("LM_AnnualDemand.inc")
        Assert.StartsWith("2014 49200000" & vbLf & "2015 49692000" & vbLf, anual)
        Assert.EndsWith("2023 53628000" & vbLf, anual)
    End Sub

    <Fact>
    Public Sub CombinedModel_demand_and_SRP_imports_fill_their_grids_and_the_saves_write_them()
        NaJanela(Sub()
                     Dim f = Forms.Form_CombinedModel
                     f.Show()
                     f.Tab_combinedmodel.SelectedTab = f.TabPage12
                     f.btn_CMDemandImport.PerformClick()
                     f.btn_CMSRPImport.PerformClick()
                     Assert.Equal({"Year", "Trimester", "Hour", "MWh"}, f.dgv_CMDemand.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
                     f.btn_CMDemandSave.PerformClick()
                     f.btn_CMSRPSave.PerformClick()
                 End Sub)
        ' Trimester, then year, then hour 0 to 23, as the horizon change lays the grid out.
        Dim procura = Ler("CM_Demand.inc").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(960, procura.Length)
        Assert.Equal({"2014.1.0 4717.4", "2014.1.1 4354.6"}, procura.Take(2))
        Assert.Equal("2015.1.0 4764.6", procura(24))
        Assert.Equal("2023.4.23 5354.4", procura.Last())
        Assert.StartsWith("2014.1.0 2375" & vbLf & "2014.1.1 2375" & vbLf, Ler("CM_SRP.inc"))
    End Sub

End Class
