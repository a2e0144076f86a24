''' <summary>
''' Builds and resizes the time-horizon grids of several models. Each builder fills a DataGridView's
''' first columns with year, trimester or hour indices, taken from NumericUpDown start and end
''' values or a "24"/"168" ComboBox choice, and leaves the remaining columns empty. The start and
''' end handlers then grow or shrink an existing year grid by one row at the top or bottom instead
''' of rebuilding it. They read the control's Text as the value shown before the change and Value as
''' the new one, so they depend on the grid already holding one row per consecutive year.
''' </summary>
Module HorizonTime


    '------------------------------------------------------ Central Model - Horizon Time change  -------------------------------------------------------------------------------

    Public Sub horizon_time_change(ByVal dgv As DataGridView, ByVal numericstar As NumericUpDown, ByVal numericend As NumericUpDown) 'Change de horizon time data


        ' The Decimal values become strings here and are turned back into Integer by the For loop.
        ' With start 5 and end 7 the loop adds rows 5, 6 and 7; a start above the end adds no
        ' rows.
        Dim numericstart As String = numericstar.Value 'buscar os dados
        Dim numericstopp As String = numericend.Value 'buscar os dados

        Dim x As Integer

        With dgv
            dgv.Columns.Clear()

            dgv.Columns.Add("Years", "Year")
            dgv.Columns.Add("MW", "MW")

            ' Only the year column is locked, so the MW cells stay editable.
            .Columns(0).ReadOnly = True

            For x = numericstart To numericstopp
                ' Each row gets only its year; the MW cell stays empty.
                dgv.Rows.Add(New String() {x})
            Next

        End With


    End Sub

    '------------------------------------------------------   Central Model - Monthly Horizon Time change  -------------------------------------------------------------------------------

    Public Sub monthlyhorizon_time_change(ByVal dgv As DataGridView, ByVal numericstar As NumericUpDown, ByVal numericend As NumericUpDown) 'Change de horizon time data

        Dim numericstart As String = numericstar.Value 'buscar os dados
        Dim numericstopp As String = numericend.Value  'buscar os dados

        Dim x As Integer

        With dgv
            dgv.Columns.Clear()
            ' Thirteen columns in all, the year plus one per month; the monthly start and end
            ' handlers below count on this number.
            .Columns.Add("Years", "Year")
            .Columns.Add("January", "January")
            .Columns.Add("February", "February")
            .Columns.Add("Mars", "March")
            .Columns.Add("April", "April")
            .Columns.Add("May", "May")
            .Columns.Add("June", "June")
            .Columns.Add("July", "July")
            .Columns.Add("August", "August")
            .Columns.Add("September", "September")
            .Columns.Add("October", "October")
            .Columns.Add("November", "November")
            .Columns.Add("December", "December")

            .Columns(0).ReadOnly = True

            For x = numericstart To numericstopp
                dgv.Rows.Add(New String() {x})
            Next

        End With


    End Sub

    '------------------------------------------------------ Central Model - Numeric up down start change  -------------------------------------------------------------------------------

    Sub numericstart_change(ByVal dgv As DataGridView, ByVal numericstar As NumericUpDown) 'change the values of start numeric

        ' Text still holds the start value shown before the change and Value holds the new one, so
        ' a larger Value means the horizon start moved later.
        For Each row As DataGridViewRow In dgv.Rows 'Search in the dgv 
            If Convert.ToInt32(numericstar.Text) < numericstar.Value Then
                ' Removes the row just above the one holding the new start year: with rows 5, 6, 7
                ' and the start raised from 5 to 6, the row at index 0 goes. Exit For is needed
                ' because the collection being enumerated has just changed.
                If numericstar.Value = dgv.Rows(row.Index).Cells(0).Value Then dgv.Rows.RemoveAt(row.Index - 1) : Exit For 'Remove previous row

            End If
        Next

        Dim y As Integer

        ' Runs Columns.Count - 1 times, which is once for the two-column Year/MW grid, so each
        ' step down of the start inserts one row.
        For y = 0 To dgv.Columns.Count - 2

            Dim nume As Integer = dgv.RowCount
            ' The row count is overwritten with 0, so the new year always goes in at the top.
            nume = 0

            If Convert.ToInt32(numericstar.Text) > numericstar.Value Then

                ' Value fills only the first cell; lowering the start from 5 to 4 puts a row 4
                ' above row 5.
                dgv.Rows.Insert(nume, numericstar.Value)

            End If

        Next

    End Sub


    '------------------------------------------------------ Central Model - End numeric up down change  -------------------------------------------------------------------------------


    Sub numericend_change(ByVal dgv As DataGridView, ByVal numericend As NumericUpDown) 'change the values of end numeric

        Dim y As Integer

        ' Runs once per column after the year column, so the two-column grid gets a single
        ' appended row when the end is raised, for example from 7 to 8.
        For y = 0 To dgv.Columns.Count - 2

            If Convert.ToInt32(numericend.Text) < numericend.Value Then
                dgv.Rows.Add(numericend.Value)
            End If

        Next

        For Each row As DataGridViewRow In dgv.Rows 'Search in the dgv 
            If Convert.ToInt32(numericend.Text) > numericend.Value Then
                ' Removes the row just below the one holding the new end year: with rows 5, 6, 7
                ' and the end lowered from 7 to 6, the row at index 2 goes. Exit For stops the
                ' enumeration once the collection has changed.
                If numericend.Value = dgv.Rows(row.Index).Cells(0).Value Then dgv.Rows.RemoveAt(row.Index + 1) : Exit For 'Remove previous row
            End If
        Next


    End Sub


    '------------------------------------------------------ Central Model - Monthly Numeric up down start change  -------------------------------------------------------------------------------


    Sub monthlynumericstart_change(ByVal dgv As DataGridView, ByVal numericstar As NumericUpDown) 'change the values of start numeric


        ' Same steps as numericstart_change, here for the thirteen-column monthly grid.
        For Each row As DataGridViewRow In dgv.Rows 'Search in the dgv 
            If Convert.ToInt32(numericstar.Text) < numericstar.Value Then
                If numericstar.Value = dgv.Rows(row.Index).Cells(0).Value Then dgv.Rows.RemoveAt(row.Index - 1) : Exit For 'Remove previous row

            End If
        Next

        Dim y As Integer

        ' Columns.Count - 13 is 0 for the grid with the year and twelve months, so the loop body
        ' runs once.
        For y = 0 To dgv.Columns.Count - 13

            Dim nume As Integer = dgv.RowCount
            nume = 0
            If Convert.ToInt32(numericstar.Text) > numericstar.Value Then

                dgv.Rows.Insert(nume, numericstar.Value)

            End If

        Next
    End Sub


    '------------------------------------------------------ Central Model - Monthly End numeric up down change  -------------------------------------------------------------------------------


    Sub monthlynumericend_change(ByVal dgv As DataGridView, ByVal numericend As NumericUpDown) 'change the values of end numeric


        Dim y As Integer

        ' One pass for the thirteen-column grid, appending the raised end year at the bottom.
        For y = 0 To dgv.Columns.Count - 13

            If Convert.ToInt32(numericend.Text) < numericend.Value Then
                dgv.Rows.Add(numericend.Value)
            End If

        Next

        For Each row As DataGridViewRow In dgv.Rows 'Search in the dgv 
            If Convert.ToInt32(numericend.Text) > numericend.Value Then
                ' Drops the row after the new end year, in the same way as numericend_change.
                If numericend.Value = dgv.Rows(row.Index).Cells(0).Value Then dgv.Rows.RemoveAt(row.Index + 1) : Exit For 'Remove previous row
            End If
        Next
    End Sub




    '------------------------------------------------------ Horizon Time - change   -------------------------------------------------------------------------------


    Public Sub HorizonTime_change(ByVal dgv As DataGridView, ByVal combobox As ComboBox) 'Change de horizon time data

        Dim i As Double
        Dim e As Integer

        Dim Day As Integer = 23
        Dim Week As Integer = 167


        ' Only rows are cleared, so the block number and hour go into the columns the grid already
        ' has.
        dgv.Rows.Clear()

        With dgv
            ' Any selection other than "24" or "168" leaves the grid empty.
            If combobox.SelectedItem = "24" Then
                ' Four blocks numbered 1 to 4 are made, because the counter loop runs once and
                ' counter + e gives e + 1. Each block gets hours 0 to Day, which makes 96 rows
                ' here and 672 in the "168" branch.
                For e = 0 To 3
                    For i = 0 To Day
                        For counter As Integer = 1 To 1
                            .Rows.Add(New Object() {counter + e, i})

                        Next
                    Next
                Next

            ElseIf combobox.SelectedItem = "168" Then
                For e = 0 To 3
                    For i = 0 To Week
                        For counter As Integer = 1 To 1
                            .Rows.Add(New Object() {counter + e, i})

                        Next
                    Next
                Next

            End If
        End With

    End Sub

    '------------------------------------------------------ Horizon Time - change for GSS  -------------------------------------------------------------------------------

    Public Sub HorizonTime2_change(ByVal dgv As DataGridView, ByVal combobox As ComboBox, ByVal NumericStart As NumericUpDown, ByVal NumericEnd As NumericUpDown) 'Change de horizon time data GSS

        Dim i As Double
        Dim e As Integer

        Dim Day As Integer = 23
        Dim Week As Integer = 167

        Dim Start As String = NumericStart.Value
        Dim Stop_ As String = NumericEnd.Value

        dgv.Rows.Clear()
        dgv.Columns.Clear()

        With dgv
            .Columns.Add("Years", "Year")
            .Columns.Add("Trimesters", "Trimester")
            .Columns.Add("MWH", "MWh")

            ' Rows are grouped by trimester. With years 5 to 6 the order is (5,1), (6,1), (5,2),
            ' (6,2) and so on up to (6,4), eight rows, because the i loop runs once and the
            ' trimester is e + 1.
            For e = 0 To 3
                For i = 1 To 1
                    Dim counter As Integer

                    For counter = Start To Stop_
                        .Rows.Add(New Object() {counter, i + e})
                    Next
                Next

            Next

        End With
    End Sub

    '------------------------------------------------------ Horizon Time - change for Strategic Model  -------------------------------------------------------------------------------

    Public Sub HorizonTime3_change(ByVal dgv As DataGridView, ByVal combobox As ComboBox, ByVal NumericStart As NumericUpDown, ByVal NumericEnd As NumericUpDown) 'Change de horizon time data

        Dim i As Double
        Dim e As Integer

        Dim Day As Integer = 23
        Dim Week As Integer = 167

        Dim Start As String = NumericStart.Value
        Dim Stop_ As String = NumericEnd.Value

        dgv.Columns.Clear()
        dgv.Rows.Clear()


        With dgv
            .Columns.Add("Years", "Year")
            .Columns.Add("Trimesters", "Trimester")
            .Columns.Add("Hours", "Hour")
            .Columns.Add("MWH", "MWh")

            ' For "24" each trimester and year pair gets hours 0 to 23, so years 5 to 6 give 4 × 2
            ' × 24 = 192 rows, ordered by trimester, then year, then hour. "168" gives 168 hours
            ' per pair, and any other choice leaves only the columns.
            If combobox.SelectedItem = "24" Then
                For e = 0 To 3
                    For i = Start To Stop_
                        Dim b As Double
                        For b = 0 To Day

                            Dim counter As Integer

                            For counter = 1 To 1
                                .Rows.Add(New Object() {i, counter + e, b})
                            Next
                        Next
                    Next
                Next

            ElseIf combobox.SelectedItem = "168" Then
                For e = 0 To 3
                    For i = Start To Stop_
                        Dim b As Double
                        For b = 0 To Week
                            Dim counter As Integer

                            For counter = 1 To 1

                                .Rows.Add(New Object() {i, counter + e, b})
                            Next
                        Next
                    Next
                Next
            End If
        End With
    End Sub

    '------------------------------------------------------ Horizon Time - Central model numerics   -------------------------------------------------------------------------------

    Sub CMnumericstart_change(ByVal dgv As DataGridView, ByVal numericstar As NumericUpDown) 'change the values of start numeric

        ' Same steps as numericstart_change. The insert loop runs once per column after the first,
        ' so a grid with more columns inserts that many rows of the new start year.
        For Each row As DataGridViewRow In dgv.Rows 'Search in the dgv 
            If Convert.ToInt32(numericstar.Text) < numericstar.Value Then
                If numericstar.Value = dgv.Rows(row.Index).Cells(0).Value Then dgv.Rows.RemoveAt(row.Index - 1) : Exit For 'Remove previous row

            End If
        Next

        Dim y As Integer

        For y = 0 To dgv.Columns.Count - 2

            Dim nume As Integer = dgv.RowCount
            nume = 0

            If Convert.ToInt32(numericstar.Text) > numericstar.Value Then

                dgv.Rows.Insert(nume, numericstar.Value)

            End If

        Next

    End Sub
    '------------------------------------------------------ Horizon Time - Central model numerics   -------------------------------------------------------------------------------

    Sub CMnumericend_change(ByVal dgv As DataGridView, ByVal numericend As NumericUpDown) 'change the values of end numeric

        Dim y As Integer

        ' As in numericend_change, the raised end year is appended once per column after the
        ' first.
        For y = 0 To dgv.Columns.Count - 2

            If Convert.ToInt32(numericend.Text) < numericend.Value Then
                dgv.Rows.Add(numericend.Value)
            End If

        Next

        For Each row As DataGridViewRow In dgv.Rows 'Search in the dgv 
            If Convert.ToInt32(numericend.Text) > numericend.Value Then
                If numericend.Value = dgv.Rows(row.Index).Cells(0).Value Then dgv.Rows.RemoveAt(row.Index + 1) : Exit For 'Remove previous row
            End If
        Next


    End Sub


    '------------------------------------------------------ Horizon Time - Change for Central Model and GSS -------------------------------------------------------------------------------

    Public Sub HorizonTime4_change(ByVal dgv As DataGridView, ByVal dgv1 As DataGridView, ByVal NumericStart As NumericUpDown, ByVal NumericEnd As NumericUpDown) 'Change de horizon time data GSS

        Dim Start As String = NumericStart.Value
        Dim Stop_ As String = NumericEnd.Value



        dgv.Rows.Clear()
        dgv.Columns.Clear()

        Dim i As Double

        With dgv
            .Columns.Add("Years", "Year")
            .Columns.Add("Name", "Name")
            .Columns.Add("MW", "MW")

            ' Year and name are filled by the code, so only the MW column is editable.
            .Columns(0).ReadOnly = True
            .Columns(1).ReadOnly = True

            ' Reads dgv1 rows 0 to RowCount - 2, so its last row is skipped and a dgv1 with one
            ' row or none adds nothing. The Double i is turned back into a row index with CInt.
            For i = 0.0 To dgv1.RowCount - 2

                Dim counter As Integer

                For counter = Start To Stop_
                    ' Each name from dgv1 gets one row per year, grouped by name: two names over
                    ' years 5 to 6 give (5, first), (6, first), (5, second), (6, second).
                    .Rows.Add(New Object() {counter, dgv1.Rows(CInt(i)).Cells(0).Value})
                Next
            Next

        End With
    End Sub

    '------------------------------------------------------ Horizon Time - Change for DR Model -------------------------------------------------------------------------------

    Public Sub HorizonTime5_change(ByVal dgv As DataGridView, ByVal combobox As ComboBox) 'Change de horizon time data

        Dim i As Double

        Dim Day As Integer = 23
        Dim Week As Integer = 167


        ' Rows are not cleared here, so each call appends 24 or 168 hour rows (0 to Day or 0 to
        ' Week) after any rows already there; other selections add nothing.
        With dgv
            If combobox.SelectedItem = "24" Then
                For i = 0 To Day
                    .Rows.Add(New Object() {i})
                Next

            ElseIf combobox.SelectedItem = "168" Then
                For i = 0 To Week
                    .Rows.Add(New Object() {i})
                Next

            End If
        End With

    End Sub

End Module
