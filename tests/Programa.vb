Imports System.Threading

' What the tests share: the program's forms through their default instances (My.Forms), the
' project folder they write into, and one UI thread on which every handler runs while a timer
' answers the message boxes that it shows.
Friend Module Programa

    Public ReadOnly Property Forms As Global.Aplicação_gráfica.My.MyProject.MyForms
        Get
            Return Global.Aplicação_gráfica.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Projdir As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "gamsdir", "projdir")
        End Get
    End Property

    ' The text of an .inc file that a handler wrote, with its line ends made plain.
    Public Function Ler(ficheiro As String) As String
        Return File.ReadAllText(Path.Combine(Projdir, ficheiro)).Replace(vbCrLf, vbLf)
    End Function

    ' Brings forward the tab pages that hold the control, as the user does before using it.
    Public Sub Mostrar(controlo As Control)
        Dim c = controlo
        While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
    End Sub

    ' Clicks each button or radio button as the user does, on its tab, which must let it be clicked.
    Public Sub Clicar(ParamArray botoes As Object())
        For Each b In botoes
            Mostrar(b)
            Assert.True(b.CanSelect, b.Name)
            b.PerformClick()
        Next
    End Sub

    Private janela As Form

    Private Sub Iniciar()
        If janela IsNot Nothing Then Return
        Dim pronto As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                janela = New Form()
                                Dim h = janela.Handle
                                pronto.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        pronto.WaitOne()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Encerrar(t)
    End Sub

    ' At the end of the run the forms are disposed and the UI thread ends while the display is still
    ' open, so that no control is finalized after it.
    Private Sub Encerrar(t As Thread)
        janela.Invoke(Sub()
                          For Each f In Application.OpenForms.Cast(Of Form).ToList()
                              f.Dispose()
                          Next
                          janela.Dispose()
                          Application.ExitThread()
                      End Sub)
        t.Join()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ' Runs the action on the UI thread and returns the texts of the message boxes it showed, each
    ' closed as soon as it opens. The main menu is shown first, as the program starts with it.
    Public Function NaJanela(acao As Action) As List(Of String)
        Iniciar()
        Dim mensagens As New List(Of String)
        Dim erro As Exception = Nothing
        janela.Invoke(Sub()
                          Dim relogio As New System.Windows.Forms.Timer With {.Interval = 20}
                          AddHandler relogio.Tick, Sub() FecharCaixas(mensagens)
                          relogio.Start()
                          Try
                              If Not Forms.Form_MainMenu.Visible Then Forms.Form_MainMenu.Show()
                              acao()
                          Catch ex As Exception
                              erro = ex
                          Finally
                              relogio.Stop()
                              relogio.Dispose()
                              ' Under Mono, fonts finalized on the finalizer thread while the UI
                              ' thread draws can crash libgdiplus: they are finalized here instead,
                              ' while the UI thread waits.
                              GC.Collect()
                              GC.WaitForPendingFinalizers()
                          End Try
                      End Sub)
        If erro IsNot Nothing Then Throw New Exception(erro.ToString(), erro)
        Return mensagens
    End Function

    Private Sub FecharCaixas(mensagens As List(Of String))
        For Each caixa In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Dim texto = caixa.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            mensagens.Add(If(texto Is Nothing, caixa.Text, CStr(texto.GetValue(caixa))))
            caixa.Close()
        Next
    End Sub

End Module
