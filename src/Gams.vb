Module Gams

    ' Has GAMS solve a model: runs "gams MODEL.gms" in the model's folder, where its $include files
    ' are written, and waits for it to end. GAMS writes the listing (MODEL.lst) beside the model.
    Public Sub ExecutarGAMS(ByVal modelo As String)
        modelo = modelo.Replace("\"c, IO.Path.DirectorySeparatorChar)
        Dim info As New ProcessStartInfo("gams", """" & IO.Path.GetFileName(modelo) & """")
        info.WorkingDirectory = IO.Path.GetDirectoryName(modelo)
        info.UseShellExecute = False
        Using processo As Process = Process.Start(info)
            processo.WaitForExit()
        End Using
    End Sub

End Module
