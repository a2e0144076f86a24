Public Class MainMenuTests

    <Fact>
    Public Sub Load_writes_every_model_and_workbook_into_projdir()
        NaJanela(Sub() Forms.Form_MainMenu.Show())
        Dim modelos = Directory.GetFiles(Projdir, "*.gms").Select(Function(f) Path.GetFileName(f)).ToList()
        Assert.Equal(50, modelos.Count)
        Assert.Contains("IntegratedModel_Onshore_week_GraphicalInterface.gms", modelos)
        Assert.True(File.Exists(Path.Combine(Projdir, "Modelo_Longo_Prazo.xlsx")))
        Assert.True(File.Exists(Path.Combine(Projdir, "Modelo_Combinado.xlsx")))
    End Sub

End Class
