Imports System.Reflection

''' <summary>
''' Every test runs its steps through NaJanela, so the menu's forms are driven on the one shared UI
''' thread and any message box they raise is closed and recorded rather than blocking the run.
''' </summary>
Public Class MainMenuTests

    <Fact>
    Public Sub Load_writes_every_model_and_workbook_into_projdir()
        ' Only the files found in Projdir after the menu is shown are checked: exactly 50 .gms
        ' models and the two workbooks. Adding a model to what the menu writes, or removing one,
        ' changes this count.
        NaJanela(Sub() Forms.Form_MainMenu.Show())
        ' Only the file names are kept, so the Contains check below compares bare names and not
        ' full paths.
        Dim modelos = Directory.GetFiles(Projdir, "*.gms").Select(Function(f) Path.GetFileName(f)).ToList()
        Assert.Equal(50, modelos.Count)
        Assert.Contains("IntegratedModel_Onshore_week_GraphicalInterface.gms", modelos)
        Assert.True(File.Exists(Path.Combine(Projdir, "Modelo_Longo_Prazo.xlsx")))
        Assert.True(File.Exists(Path.Combine(Projdir, "Modelo_Combinado.xlsx")))
    End Sub

    <Fact>
    Public Sub Contacts_and_About_open_their_windows()
        NaJanela(Sub()
                     ' All three items are clicked before any assertion, so the three windows are
                     ' open together when they are checked.
                     Forms.Form_MainMenu.IxtenorUniversityToolStripMenuItem.PerformClick()
                     Forms.Form_MainMenu.DirectionsToolStripMenuItem.PerformClick()
                     Forms.Form_MainMenu.SEPPProjectToolStripMenuItem.PerformClick()
                     Assert.True(Forms.Form_UMContacts.Visible)
                     Assert.Equal("Directions", Forms.Form_UMDirections.Text)
                     Assert.True(Forms.Form_SEPP.Visible)
                 End Sub)
    End Sub

    ' Ctrl+V on a ramp grid pastes the copied cells from the current cell down, adding the rows it
    ' needs; Clear then empties the values and keeps the unit names.
    <Fact>
    Public Sub Ramps_paste_and_clear_through_their_handlers()
        NaJanela(Sub()
                     Dim f = Forms.Form_Ramps
                     f.Show()
                     f.dgv_SMRampUp.Rows.Clear()
                     f.dgv_SMRampUp.Rows.Add("Sines1")
                     f.dgv_SMRampUp.CurrentCell = f.dgv_SMRampUp(0, 0)
                     ' There are two tab-separated rows of unit name and value. "120,5" has a
                     ' decimal comma, and the saved file is expected to hold it as "120.5".
                     Clipboard.SetText("Sines1" & vbTab & "120,5" & vbCrLf & "Sines2" & vbTab & "130" & vbCrLf)
                     ' The KeyDown handler is private to Form_Ramps, so it is found by reflection
                     ' (NonPublic, Instance) and invoked with the grid as sender and Ctrl+V as the
                     ' keys. Renaming the handler makes this lookup return Nothing and the test
                     ' fail at run time.
                     GetType(Form_Ramps).GetMethod("dgv_SMRampUp_KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance) _
                         .Invoke(f, {f.dgv_SMRampUp, New KeyEventArgs(Keys.Control Or Keys.V)})
                     f.btn_SaveRampUp.PerformClick()
                     ' Only the start of the file is compared. Each row is the name, one space and
                     ' the value, and lines end in LF because Ler turns CRLF into LF.
                     Assert.StartsWith("Sines1 120.5" & vbLf & "Sines2 130" & vbLf, Ler("SM_RampUp.inc"))

                     f.btn_ClearRampUp.PerformClick()
                     ' Row 1 exists and still holds "Sines2" after Clear, so the paste added a
                     ' second row below the single row added above.
                     Assert.Equal("Sines2", f.dgv_SMRampUp(0, 1).Value)
                     Assert.True(String.IsNullOrEmpty(f.dgv_SMRampUp(1, 1).Value))
                 End Sub)
    End Sub

    ' The integrated demand Clear keeps Year, Trimester and Hour and empties only the demand.
    <Fact>
    Public Sub Demand_clear_keeps_its_three_key_columns()
        NaJanela(Sub()
                     Dim f = Forms.Form_CombinedModel
                     f.Show()
                     f.Tab_combinedmodel.SelectedTab = f.TabPage12
                     f.btn_CMDemandImport.PerformClick()
                     f.btn_CMDemandClear.PerformClick()
                     ' Columns 0 to 2 of the first row keep "2014", "1" and "0", and column 3, the
                     ' demand, is empty. Convert.ToString turns a Nothing cell value into "", so a
                     ' cleared cell compares equal to "".
                     Assert.Equal({"2014", "1", "0", ""}, Enumerable.Range(0, 4).Select(Function(c) Convert.ToString(f.dgv_CMDemand(c, 0).Value)))
                 End Sub)
    End Sub

End Class
