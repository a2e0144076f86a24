' Reads one worksheet of an Excel workbook into a DataSet through the ACE OLE DB provider and
' binds its first table to a DataGridView. The workbook comes either from a file the user picks in
' an OpenFileDialog or from a given path. Both entry points go through LerExcel and swallow any
' exception.
Imports System.Data
Imports System.Data.OleDb

Module ExceltoDatagrid
    Private Function LerExcel(ByVal arquivo As String, ByVal nomeAba As String) As DataSet

        Dim conexao As OleDb.OleDbConnection
        Dim Tabela As New DataSet

        ' HDR=No makes the provider treat the first row as data, so the columns get generated
        ' names instead of header text.
        Dim stringConexao As String = "Provider=Microsoft.Ace.OLEDB.12.0;Data Source=" _
                & arquivo & ";Extended Properties='Excel 12.0 Xml;HDR=No;'"

        ' Removing "]" stops the sheet name from closing the bracketed identifier early.
        Dim strSQL As String = "select * from [" & Replace(nomeAba, "]", "") & "]"
        conexao = Nothing

        Try
            conexao = New OleDb.OleDbConnection(stringConexao)
            Dim cmd As New OleDb.OleDbCommand(strSQL, conexao)
            Dim da As New OleDb.OleDbDataAdapter(cmd)
            da.Fill(Tabela)

        Catch ex As Exception
            ' After a failure the DataSet is returned with no tables, so Tables(0) in the callers
            ' throws, and that exception is swallowed there.
            MsgBox("Erro na Leitura do Arquivo.", vbInformation, "IndustGest - Erro ao ler Arquivo")

        Finally
            If conexao IsNot Nothing AndAlso conexao.State = ConnectionState.Open Then
                conexao.Close()
            End If
        End Try
        Return Tabela
    End Function
    Sub EXCEL_TO_DATAGRIDVIEW(ByVal dgvEXCEL As DataGridView, ByVal PlanName As String)
        Try
            Dim ofd As New OpenFileDialog
            If (ofd.ShowDialog = DialogResult.OK) Then
                ' If the dialog is cancelled, the grid keeps its current DataSource.
                dgvEXCEL.DataSource = LerExcel(ofd.FileName, PlanName).Tables(0)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Sub EXCEL_TO_DATAGRIDVIEW1(ByVal dgvEXCEL As DataGridView, ByVal PlanName As String, path As String)
        Try
            dgvEXCEL.DataSource = LerExcel(path, PlanName).Tables(0)
        Catch ex As Exception
        End Try
    End Sub
End Module
