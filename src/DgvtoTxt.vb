Imports System.IO
''' <summary>
''' Each routine writes one include file. The sem_opendialog routines overwrite the given path. The
''' sem_aviso routines show only the error message and never a success message.
''' </summary>
Module DgvtoTxt
    ''' <summary>
    ''' Asks the user for a file, then appends a timestamped header and the grid rows to it.
    ''' </summary>
    Public Sub Guardar_Dgv_TXT(ByVal Titulo As String, ByVal UtilizarSeparador As Boolean, ByVal Separador As String, ByVal Separador2 As String, ByRef dgvViewName As DataGridView)

        Dim contadorLinha As Integer, contadorColuna As Integer
        Dim line As String, celula As String
        ' Failures outside the inner Try, such as from the dialog itself, are swallowed without
        ' any message.
        Try
            Dim dialog As New SaveFileDialog
            dialog.Filter = "Gams include file (*.inc)|*.inc"
            dialog.FilterIndex = 2
            dialog.RestoreDirectory = True

            contadorColuna = 0
            contadorLinha = 0
            celula = ""
            line = ""

            If dialog.ShowDialog() = DialogResult.OK Then
                'Create a file
                Dim filestream As Stream
                filestream = dialog.OpenFile()

                If Not (filestream Is Nothing) Then
                    Dim path As String = dialog.FileName
                    ' The dialog's stream is closed before the StreamWriter opens the same path,
                    ' so the two never hold the file at the same time.
                    filestream.Close()

                    Try
                        Dim writer As StreamWriter
                        'No segundo parametro utilizo sempre true para nunca substituir o ficheiro já existente.
                        writer = New StreamWriter(path, True)
                        ' The header is the title, twenty spaces, and the current date and time in
                        ' the current culture. The two vbNewLine plus the line end from WriteLine
                        ' leave two blank lines before the data. Because the writer appends, every
                        ' save adds another header block.
                        writer.WriteLine(Titulo & "                    " & Now & vbNewLine & vbNewLine)

                        With dgvViewName
                            ' The loop stops at Rows.Count - 2, so the grid's last row is never
                            ' written. When users can add rows, that last row is the empty new-row
                            ' entry.
                            For contadorLinha = 0 To .Rows.Count - 2

                                For contadorColuna = 0 To .Columns.Count - 1
                                    ' The emptiness tests read row contadorLinha. An empty first
                                    ' cell there ends the whole export through FimEscrita, and the
                                    ' rows already written stay in the file. A Value of Nothing
                                    ' makes ToString throw, which lands in the Catch below and shows
                                    ' the error message.
                                    If (contadorColuna = 0 And .Rows(contadorLinha).Cells(contadorColuna).Value.ToString() = Nothing) Then
                                        GoTo FimEscrita
                                    ElseIf .Rows(contadorLinha).Cells(contadorColuna).Value.ToString() <> Nothing Then
                                        ' The last column gets no separator, the one before it
                                        ' gets Separador2 and all others get Separador. Cells x,
                                        ' y, z with Separador "." and Separador2 " " give "x.y z".
                                        ' With UtilizarSeparador False the cells are joined with
                                        ' nothing between them.
                                        If (contadorColuna = .ColumnCount - 1) Then
                                            celula = .Item(contadorColuna, contadorLinha).Value.ToString()
                                        Else
                                            If (UtilizarSeparador) Then
                                                If (contadorColuna = .ColumnCount - 2) Then
                                                    celula = .Item(contadorColuna, contadorLinha).Value.ToString() & Separador2
                                                Else
                                                    celula = .Item(contadorColuna, contadorLinha).Value.ToString() & Separador
                                                End If
                                            Else
                                                celula = .Item(contadorColuna, contadorLinha).Value.ToString()
                                            End If

                                        End If
                                    Else
                                        celula = ""
                                    End If
                                    line = line & celula
                                Next

                                writer.WriteLine(line)
                                line = ""

                            Next
                        End With
FimEscrita:
                        writer.Close()
                        ' This message also appears when the export stops early at FimEscrita.
                        MsgBox("Arquivo .txt gerado com sucesso.", MsgBoxStyle.Information, "IndustGest - Arquivo gerado com Sucesso")
                    Catch ex As Exception
                        'Show an error if the file could not be written.
                        MsgBox("Ocorreu um erro durante a escrita no arquivo.  " & ex.ToString(), MsgBoxStyle.Critical, "IndustGest - Erro ao criar .txt")

                        'Clean up: Close the file system handles.
                    Finally
                        FileClose(1)
                        filestream.Close()
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Asks the user for a file and appends the whole TextBox text with one WriteLine, so line
    ''' breaks typed in the box are kept.
    ''' </summary>
    Public Sub Guardar_textbot_TXT(ByRef txtname As TextBox)
        Try
            Dim dialog As New SaveFileDialog
            dialog.Filter = "Gams include file (*.inc)|*.inc"
            dialog.FilterIndex = 2
            dialog.RestoreDirectory = True

            Dim strText As String = ""
            Dim str2Text As String = ""

            If dialog.ShowDialog() = DialogResult.OK Then
                'Create a file
                Dim filestream As Stream
                filestream = dialog.OpenFile()

                If Not (filestream Is Nothing) Then
                    'Path the file is saved to.
                    Dim path As String = dialog.FileName
                    filestream.Close()

                    Try
                        'Write to the file using a StreamWriter.  NOTE: See the following line the second parameter is a Boolean (True/False) and is used to determine if you
                        'want to append data to the end of the file.  Passing a "true" means you want to append; so creating a log file you'd want to append.  Creating a
                        'new file does not warrant the append.
                        Dim writer As New StreamWriter(path, True)

                        With txtname

                            strText = txtname.Text

                            str2Text += strText

                            writer.WriteLine(str2Text)
                            str2Text = ""
                        End With

                        'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                        writer.Close()
                        MsgBox("Include (.inc) file(s) successfully saved.", MsgBoxStyle.Information, "SEPP - File(s) successfully saved")
                    Catch ex As Exception
                        'Show an error if the file could not be written.
                        MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

                        'Clean up: Close the file system handles.
                    Finally
                        FileClose(1)
                        filestream.Close()
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites the file at path with the TextBox text and shows the success message.
    ''' </summary>
    Public Sub Guardar_textbox_TXT_sem_opendialog(ByRef txtname As TextBox, ByVal path As String)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim writer As StreamWriter
            Try

                ' File.CreateText replaces any existing file. The dialog-based methods append
                ' instead.
                writer = File.CreateText(path)


                With txtname

                    strText = txtname.Text

                    str2Text += strText

                    writer.WriteLine(str2Text)
                    str2Text = ""
                End With

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
                MsgBox("Include (.inc) file(s) successfully saved.", MsgBoxStyle.Information, "SEPP - File(s) successfully saved")
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Guardar_textbox_TXT_sem_opendialog_numericupdown(ByVal path As String, ByVal numericstart As NumericUpDown, ByVal numericend As NumericUpDown)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim writer As StreamWriter
            ' Convert.ToInt32 rounds a decimal value to the nearest integer, and halves go to the
            ' even number.
            Dim tempstart As Integer = Convert.ToInt32(numericstart.Value), tempend As Integer = Convert.ToInt32(numericend.Value)
            Try

                writer = File.CreateText(path)


                ' Every integer from start to end inclusive goes on its own line, so 3 and 5 give
                ' 3, 4 and 5. A start above the end leaves the file empty.
                For i As Integer = tempstart To tempend

                    strText = i

                    str2Text += strText

                    writer.WriteLine(str2Text)
                    str2Text = ""

                Next

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
                MsgBox("Include (.inc) file(s) successfully saved.", MsgBoxStyle.Information, "SEPP - File(s) successfully saved")
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes the first column of each row as one line, overwriting the file at path.
    ''' </summary>
    Public Sub Guardar_dgvsinglecolumn_TXT_sem_opendialog(ByVal path As String, ByVal dgv As DataGridView)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim writer As StreamWriter
            Try

                writer = File.CreateText(path)

                ' Every row up to RowCount - 1 is written, including the new-row entry when the
                ' grid has one. A cell Value of Nothing is written as an empty line.
                For contadorlinhas As Integer = 0 To (dgv.RowCount - 1)

                    strText = dgv.Rows(contadorlinhas).Cells(0).Value

                    str2Text += strText

                    writer.WriteLine(str2Text)
                    str2Text = ""

                Next

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
                MsgBox("Include (.inc) file(s) successfully saved.", MsgBoxStyle.Information, "SEPP - File(s) successfully saved")
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Guardar_dgvsinglecolumn_TXT_sem_opendialog_thermal(ByVal path As String, ByVal dgv As DataGridView)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim writer As StreamWriter
            Try

                writer = File.CreateText(path)

                For contadorlinhas As Integer = 0 To (dgv.RowCount - 1)

                    ' Reads the second column, index 1, instead of the first.
                    strText = dgv.Rows(contadorlinhas).Cells(1).Value

                    str2Text += strText

                    writer.WriteLine(str2Text)
                    str2Text = ""

                Next

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
                MsgBox("Include (.inc) file(s) successfully saved.", MsgBoxStyle.Information, "SEPP - File(s) successfully saved")
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes the first column like Guardar_dgvsinglecolumn_TXT_sem_opendialog, without the success
    ''' message.
    ''' </summary>
    Public Sub Guardar_dgvsinglecolumn_TXT_sem_opendialog_sem_aviso(ByVal path As String, ByVal dgv As DataGridView)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim writer As StreamWriter
            Try

                writer = File.CreateText(path)

                For contadorlinhas As Integer = 0 To (dgv.RowCount - 1)

                    strText = dgv.Rows(contadorlinhas).Cells(0).Value

                    str2Text += strText

                    writer.WriteLine(str2Text)
                    str2Text = ""

                Next

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes the TextBox text like Guardar_textbox_TXT_sem_opendialog, without the success
    ''' message.
    ''' </summary>
    Public Sub Guardar_textbox_TXT_sem_opendialog_sem_aviso(ByRef txtname As TextBox, ByVal path As String)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim writer As StreamWriter
            Try

                writer = File.CreateText(path)


                With txtname

                    strText = txtname.Text

                    str2Text += strText

                    writer.WriteLine(str2Text)
                    str2Text = ""
                End With

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes each grid row as one line, overwriting the file at path.
    ''' </summary>
    Public Sub Guardar_dgvmultiplecolumns_TXT_sem_opendialog(ByVal path As String, ByRef separador As String, ByRef separador2 As String, ByVal dgv As DataGridView)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim contadorLinha As Integer = 0, contadorColuna As Integer = 0
            Dim writer As StreamWriter
            Try

                writer = File.CreateText(path)

                With dgv

                    For contadorLinha = 0 To .Rows.Count - 1

                        For contadorColuna = 0 To .Columns.Count - 1

                            ' With one column the first cell is also the last, so no separator is
                            ' written. With two columns the first cell gets separador2.
                            If (contadorColuna = .ColumnCount - 1) Then

                                strText = .Item(contadorColuna, contadorLinha).Value

                            ElseIf (contadorColuna = .ColumnCount - 2) Then
                                strText = .Item(contadorColuna, contadorLinha).Value & separador2

                            Else
                                strText = .Item(contadorColuna, contadorLinha).Value & separador
                            End If

                            str2Text += strText
                        Next

                        writer.WriteLine(str2Text)
                        str2Text = ""

                    Next
                End With

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
                MsgBox("Include (.inc) file(s) successfully saved.", MsgBoxStyle.Information, "SEPP - File(s) successfully saved")
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes each row like Guardar_dgvmultiplecolumns_TXT_sem_opendialog, without the success
    ''' message.
    ''' </summary>
    Public Sub Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso(ByVal path As String, ByRef separador As String, ByRef separador2 As String, ByVal dgv As DataGridView)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim contadorLinha As Integer = 0, contadorColuna As Integer = 0
            Dim writer As StreamWriter
            Try

                writer = File.CreateText(path)

                With dgv

                    ' This loop runs to Rows.Count - 1 and has no empty-cell stop, so every row is
                    ' written.
                    For contadorLinha = 0 To .Rows.Count - 1

                        For contadorColuna = 0 To .Columns.Count - 1

                            If (contadorColuna = .ColumnCount - 1) Then

                                strText = .Item(contadorColuna, contadorLinha).Value

                            ElseIf (contadorColuna = .ColumnCount - 2) Then
                                ' Convert.ToString with & concatenates whatever the Value type is,
                                ' and it turns Nothing into an empty string.
                                strText = Convert.ToString(.Item(contadorColuna, contadorLinha).Value) & separador2

                            Else
                                strText = .Item(contadorColuna, contadorLinha).Value & separador
                            End If

                            str2Text += strText
                        Next

                        writer.WriteLine(str2Text)
                        str2Text = ""

                    Next
                End With

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes the indices like Guardar_combobox_TXT_sem_opendialog, without the success message.
    ''' </summary>
    Public Sub Guardar_combobox_TXT_sem_opendialog_sem_aviso(ByVal path As String, ByVal combobox As ComboBox)
        Try
            Dim currentitem As Integer
            Dim strText As String = ""
            Dim str2Text As String = ""
            ' Text that is not a whole number throws here, before the file is opened, so any
            ' existing file stays as it was. The outer Catch hides this error without a message.
            currentitem = Convert.ToInt32(combobox.Text)

            Dim writer As StreamWriter
            Try

                writer = File.CreateText(path)

                ' Writes the indices 0 to count minus one, one per line, so "3" gives 0, 1 and 2.
                ' A count of zero or less leaves an empty file, because CreateText has already
                ' run.
                For i As Integer = 0 To (currentitem - 1)

                    strText = i

                    str2Text += strText

                    writer.WriteLine(str2Text)
                    str2Text = ""

                Next
                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes the TextBox value divided by 100 with commas turned into dots, without the success
    ''' message.
    ''' </summary>
    Public Sub Guardar_textbox_TXT_sem_opendialog_sem_aviso_percentagem(ByRef txtname As TextBox, ByVal path As String)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim strtemp As String = ""
            Dim writer As StreamWriter

            strtemp = Replace(strText, ",", ".")
            Try

                writer = File.CreateText(path)


                With txtname

                    ' Dividing the text converts it to a number under the current culture. "15" is
                    ' written as 0.15, and "12,5" in a comma-decimal culture becomes 0,125, then
                    ' 0.125 after Replace. Empty or non-numeric text throws, and the error message
                    ' is shown.
                    strText = (txtname.Text / 100)
                    strtemp = Replace(strText, ",", ".")
                    str2Text += strtemp

                    writer.WriteLine(str2Text)
                    str2Text = ""
                End With

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub
    Public Sub Guardar_combobox_TXT_sem_opendialog(ByVal path As String, ByVal combobox As ComboBox)
        Try
            Dim currentitem As Integer
            Dim strText As String = ""
            Dim str2Text As String = ""
            currentitem = Convert.ToInt32(combobox.Text)

            Dim writer As StreamWriter
            Try

                writer = File.CreateText(path)

                For i As Integer = 0 To (currentitem - 1)

                    strText = i

                    str2Text += strText

                    writer.WriteLine(str2Text)
                    str2Text = ""

                Next
                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
                MsgBox("Include (.inc) file successfully saved.", MsgBoxStyle.Information, "SEPP - File successfully saved")
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes the TextBox value divided by 100 as one line, with commas turned into dots, and shows
    ''' the success message.
    ''' </summary>
    Public Sub Guardar_textbox_TXT_sem_opendialog_percentagem(ByRef txtname As TextBox, ByVal path As String)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim strtemp As String = ""
            Dim writer As StreamWriter

            strtemp = Replace(strText, ",", ".")
            Try

                writer = File.CreateText(path)


                With txtname

                    ' The text is converted under the current culture and divided by 100, so "15"
                    ' is written as 0.15. Empty or non-numeric text throws into the Catch below.
                    strText = (txtname.Text / 100)
                    strtemp = Replace(strText, ",", ".")
                    str2Text += strtemp

                    writer.WriteLine(str2Text)
                    str2Text = ""
                End With

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
                MsgBox("Include (.inc) file successfully saved.", MsgBoxStyle.Information, "SEPP - File successfully saved")
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Works like the multi-column export, but every comma in a cell or separator is written as a
    ''' dot.
    ''' </summary>
    Public Sub Guardar_dgvmultiplecolumns_TXT_sem_opendialog_virgula_por_ponto(ByVal path As String, ByRef separador As String, ByRef separador2 As String, ByVal dgv As DataGridView)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim contadorLinha As Integer = 0, contadorColuna As Integer = 0
            Dim strtemp As String = ""
            Dim writer As StreamWriter

            strtemp = Replace(strText, ",", ".")
            Try

                writer = File.CreateText(path)

                With dgv

                    For contadorLinha = 0 To .Rows.Count - 1

                        For contadorColuna = 0 To .Columns.Count - 1


                            If (contadorColuna = .ColumnCount - 1) Then

                                strText = .Item(contadorColuna, contadorLinha).Value
                                ' Replace runs after the separator is appended, so a comma used as
                                ' separador or separador2 is also written as a dot.
                                strtemp = Replace(strText, ",", ".")

                            ElseIf (contadorColuna = .ColumnCount - 2) Then
                                strText = .Item(contadorColuna, contadorLinha).Value & separador2
                                strtemp = Replace(strText, ",", ".")
                            Else
                                strText = .Item(contadorColuna, contadorLinha).Value & separador
                                strtemp = Replace(strText, ",", ".")
                            End If


                            str2Text += strtemp


                        Next

                        writer.WriteLine(str2Text)
                        str2Text = ""

                    Next
                End With

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
                MsgBox("Include (.inc) file(s) successfully saved.", MsgBoxStyle.Information, "SEPP - File(s) successfully saved")
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same comma-to-dot export as above, without the success message.
    ''' </summary>
    Public Sub Guardar_dgvmultiplecolumns_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(ByVal path As String, ByRef separador As String, ByRef separador2 As String, ByVal dgv As DataGridView)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim contadorLinha As Integer = 0, contadorColuna As Integer = 0
            Dim strtemp As String = ""
            Dim writer As StreamWriter

            strtemp = Replace(strText, ",", ".")
            Try

                writer = File.CreateText(path)

                With dgv

                    For contadorLinha = 0 To .Rows.Count - 1

                        For contadorColuna = 0 To .Columns.Count - 1


                            If (contadorColuna = .ColumnCount - 1) Then

                                strText = .Item(contadorColuna, contadorLinha).Value
                                strtemp = Replace(strText, ",", ".")

                            ElseIf (contadorColuna = .ColumnCount - 2) Then
                                strText = .Item(contadorColuna, contadorLinha).Value & separador2
                                strtemp = Replace(strText, ",", ".")
                            Else
                                strText = .Item(contadorColuna, contadorLinha).Value & separador
                                strtemp = Replace(strText, ",", ".")
                            End If


                            str2Text += strtemp


                        Next

                        writer.WriteLine(str2Text)
                        str2Text = ""

                    Next
                End With

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes one line per cell outside column 0, pairing it with its row key and column header.
    ''' </summary>
    Public Sub Guardar_dgvdoubleset_TXT_sem_opendialog(ByVal path As String, ByRef separador As String, ByRef separador2 As String, ByVal dgv As DataGridView)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim contadorLinha As Integer = 0, contadorColuna As Integer = 0
            Dim strtemp As String = ""
            Dim writer As StreamWriter

            strtemp = Replace(strText, ",", ".")
            Try

                writer = File.CreateText(path)

                For contadorLinha = 0 To dgv.RowCount - 1
                    For contadorColuna = 1 To dgv.ColumnCount - 1

                        ' Column 0 holds the row key, which is paired with each later column's
                        ' header, giving one line per cell. Key "A", header "t1", value "3,5",
                        ' separador "." and separador2 " " give "A.t1 3.5". Two rows and four
                        ' columns give six lines. Commas in the key and header also become dots.
                        strText = dgv.Item(0, contadorLinha).Value & separador & dgv.Columns(contadorColuna).HeaderText & separador2 & dgv.Item(contadorColuna, contadorLinha).Value
                        strtemp = Replace(strText, ",", ".")

                        str2Text += strtemp
                        writer.WriteLine(str2Text)
                        str2Text = ""

                    Next

                Next

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
                MsgBox("Include (.inc) file(s) successfully saved.", MsgBoxStyle.Information, "SEPP - File(s) successfully saved")
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Writes the text as one line with every comma turned into a dot, so "0,75" becomes "0.75". No
    ''' success message is shown.
    ''' </summary>
    Public Sub Guardar_textbox_TXT_sem_opendialog_sem_aviso_virgula_por_ponto(ByRef txtname As TextBox, ByVal path As String)
        Try
            Dim strText As String = ""
            Dim str2Text As String = ""
            Dim strtemp As String = ""
            Dim writer As StreamWriter

            strtemp = Replace(strText, ",", ".")
            Try

                writer = File.CreateText(path)


                With txtname

                    strText = txtname.Text
                    strtemp = Replace(strText, ",", ".")
                    str2Text += strtemp

                    writer.WriteLine(str2Text)
                    str2Text = ""
                End With

                'Close the writer.  Not doing so could cause problems when trying to reopen the file.
                writer.Close()
            Catch ex As Exception
                'Show an error if the file could not be written.
                MsgBox("An error occurred while writing the file.  " & ex.ToString(), MsgBoxStyle.Critical, "SEPP - Error writing the file .inc")

            End Try
        Catch ex As Exception
        End Try
    End Sub
End Module
