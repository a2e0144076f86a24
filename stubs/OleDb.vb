' A stand-in for the ACE OLEDB provider under Mono, which has no OleDb. ExceltoDatagrid.LerExcel's
' OleDb.OleDbConnection binds here, before System.Data.OleDb. The sheet named in the query
' ("select * from [Folha1$]") is read from the workbook of the connection string's Data Source
' with ExcelDataReader, every row as data (HDR=No), into columns F1, F2, ... A missing file or
' sheet throws.
Namespace OleDb

    Public Class OleDbConnection
        Public ReadOnly State As ConnectionState = ConnectionState.Closed
        Friend ReadOnly Ficheiro As String

        Public Sub New(stringConexao As String)
            For Each parte As String In stringConexao.Split(";"c)
                If parte.StartsWith("Data Source=") Then Ficheiro = parte.Substring(12)
            Next
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Folha As String
        Friend ReadOnly Conexao As OleDbConnection

        Public Sub New(strSQL As String, conexao As OleDbConnection)
            ' "select * from [Folha1$]" names the sheet Folha1.
            Folha = strSQL.Substring(strSQL.IndexOf("[") + 1).TrimEnd("]"c).TrimEnd("$"c)
            Me.Conexao = conexao
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly cmd As OleDbCommand

        Public Sub New(cmd As OleDbCommand)
            Me.cmd = cmd
        End Sub

        Public Sub Fill(Tabela As DataSet)
            Using fluxo = IO.File.Open(cmd.Conexao.Ficheiro, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite),
                  leitor = ExcelDataReader.ExcelReaderFactory.CreateReader(fluxo)
                Do Until leitor.Name = cmd.Folha
                    If Not leitor.NextResult() Then Throw New ArgumentException("No sheet " & cmd.Folha & " in " & cmd.Conexao.Ficheiro)
                Loop
                Dim folha As New DataTable(cmd.Folha & "$")
                For coluna As Integer = 1 To leitor.FieldCount
                    folha.Columns.Add("F" & coluna, GetType(Object))
                Next
                Dim valores(leitor.FieldCount - 1) As Object
                While leitor.Read()
                    leitor.GetValues(valores)
                    folha.Rows.Add(valores)
                End While
                Tabela.Tables.Add(folha)
            End Using
        End Sub
    End Class

End Namespace
