Partial Public Class Form1
    Inherits Form

    Private Sub SummarizeRows(sender As Object, e As EventArgs) Handles ClickButton01.Click
        Dim PAIDSUM, SHIPPINGSUM, TAXSUM As Int64
        Dim LASTROW As Int32
        Dim PRICESUM, NR As Int64
        Dim BILLEDSUM As Int32
        Dim AT As Int64
        Dim MONTHROWS, I As Int32
        Dim AV, FEESUM As Int64
        Dim MATCHES() As DataRow
        Dim B As Object
        Dim ROWINDEX As Int32
        Dim DR As GarvetecDatasDataSet.取引完了Row
        Dim KEY, TITLE As Object
        Dim VAL As Int64
        Dim C As Object
        If DataGridView1.RowCount = 0 Then Exit Sub
        ' The Enabled state of GetClickButton02 is the only record of whether a summary is
        ' showing. The first press disables the buttons and builds subtotals. The next press
        ' re-enables them, calls FillTable and returns.
        If GetClickButton02.Enabled = False Then
            GetClickButton02.Enabled = True
            ClickButton04.Enabled = True
            CloseButton2.Enabled = True
            ExportButton.Enabled = True
            ClearButton.Enabled = True
            Preferences.FillTable(GarvetecDatas.GetAddressTable)
            Exit Sub
        Else
            GetClickButton02.Enabled = False
            ClickButton04.Enabled = False
            CloseButton2.Enabled = False
            ExportButton.Enabled = False
            ClearButton.Enabled = False
            Preferences.FillTable(GarvetecDatas.GetAddressTable)
            ' ItemsGrid rows are merged only when the check box state's text equals a StringTable
            ' entry, and the same test gates the turquoise marking after the subtotals.
            If OptionCheckBox.CheckState.ToString = StringTable.GetString(1992043723) Then
                For N = 0 To ItemsGrid.RowCount - 1
                    B = ItemsGrid(0, N).Value
                    MATCHES = GarvetecDatas.GetMessageTable.Select(StringTable.GetString(1992041660) & B.ToString & "")
                    ' Select must return at least one row for each ItemsGrid value, or MATCHES(0)
                    ' throws IndexOutOfRangeException.
                    ROWINDEX = GarvetecDatas.GetMessageTable.Rows.IndexOf(MATCHES(0))
                    ' LoadDataRow updates the row whose primary key matches the copied values, or
                    ' appends the values as a new row if none matches; False leaves the change
                    ' unaccepted.
                    GarvetecDatas.GetAddressTable.LoadDataRow(GarvetecDatas.GetMessageTable.Rows(ROWINDEX).ItemArray, False)
                Next
            End If
            ' The walk below needs ascending order on this column, because a run ends at the first
            ' row whose value is not below the boundary.
            DataGridView1.Sort(DataGridView1.Columns(StringTable.GetString(1992090612)), System.ComponentModel.ListSortDirection.Ascending)
            LASTROW = DataGridView1.Rows.Count
            LASTROW -= 1
            MONTHROWS = 0
            PRICESUM = 0
            NR = 0
            AT = 0
            PAIDSUM = 0
            TAXSUM = 0
            FEESUM = 0
            AV = 0
            SHIPPINGSUM = 0
            I = 0
            BILLEDSUM = 0
            Do While True
                If I > LASTROW Then Exit Do
                KEY = DataGridView1(StringTable.GetString(1992090612), I).Value
                ' TITLE joins two results of the StringTable-named member called on the key, with
                ' arguments (0, 4) and (4, 2), plus separator strings. The next line rebuilds KEY
                ' from the same two pieces plus a suffix and parses it, turning it into the run's
                ' upper boundary.
                TITLE = CallByName(KEY, StringTable.GetString(1992044784), CallType.Get, 0, 4) + StringTable.GetString(1992035439) + CallByName(KEY, StringTable.GetString(1992044784), CallType.Get, 4, 2) + StringTable.GetString(1992041851)
                KEY = Long.Parse(CStr(CallByName(KEY, StringTable.GetString(1992044784), CallType.Get, 0, 4) + CallByName(KEY, StringTable.GetString(1992044784), CallType.Get, 4, 2) + StringTable.GetString(1992035430)))
                Do While True
                    VAL = Long.Parse(CStr(DataGridView1(StringTable.GetString(1992090612), I).Value))
                    If VAL < KEY Then
                        MONTHROWS += 1
                        PRICESUM += Long.Parse(CStr(DataGridView1(StringTable.GetString(1992092178), I).Value))
                        TAXSUM += Long.Parse(CStr(DataGridView1(StringTable.GetString(1992093416), I).Value))
                        FEESUM += Long.Parse(CStr(DataGridView1(StringTable.GetString(1992090255), I).Value))
                        SHIPPINGSUM += Long.Parse(CStr(DataGridView1(StringTable.GetString(1992093359), I).Value))
                        PAIDSUM += Long.Parse(CStr(DataGridView1(StringTable.GetString(1992093227), I).Value))
                        BILLEDSUM += Long.Parse(CStr(DataGridView1(StringTable.GetString(1992089657), I).Value))
                    Else
                        Exit Do
                    End If
                    I += 1
                    If I > LASTROW Then Exit Do
                Loop
                ' With no primary key, Rows.Add makes no key uniqueness check, so every month's
                ' subtotal row can carry the same 0 set just below.
                GarvetecDatas.GetAddressTable.PrimaryKey = Nothing
                DR = GarvetecDatas.GetAddressTable.NewRow()
                ' The subtotal row gets 0 here, a title with the run's row count, the six totals
                ' formatted with one StringTable format, and the boundary KEY in another column.
                DR.Item(StringTable.GetString(1992206404)) = 0
                DR.Item(StringTable.GetString(1992226685)) = TITLE + StringTable.GetString(1992035441) + MONTHROWS.ToString + StringTable.GetString(1992035330)
                DR.Item(StringTable.GetString(1992178882)) = PRICESUM.ToString(StringTable.GetString(1992042032))
                DR.Item(StringTable.GetString(1992179411)) = KEY
                DR.Item(StringTable.GetString(1992178974)) = SHIPPINGSUM.ToString(StringTable.GetString(1992042032))
                DR.Item(StringTable.GetString(1992179058)) = PAIDSUM.ToString(StringTable.GetString(1992042032))
                DR.Item(StringTable.GetString(1992178947)) = TAXSUM.ToString(StringTable.GetString(1992042032))
                DR.Item(StringTable.GetString(1992179227)) = FEESUM.ToString(StringTable.GetString(1992042032))
                DR.Item(StringTable.GetString(1992179168)) = BILLEDSUM.ToString(StringTable.GetString(1992042032))
                GarvetecDatas.GetAddressTable.Rows.Add(DR)
                ' This relies on the new subtotal row appearing in the sorted grid at index I,
                ' just after its month. It is coloured, skipped by I += 1, and counted by LASTROW += 1.
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.Chartreuse
                I += 1
                ' The counters are cleared so that the next pass totals only its own run.
                MONTHROWS = 0
                LASTROW += 1
                PRICESUM = 0
                NR = 0
                AT = 0
                TAXSUM = 0
                FEESUM = 0
                AV = 0
                SHIPPINGSUM = 0
                PAIDSUM = 0
            Loop
            ' For each ItemsGrid value, only the first grid row whose column 0 equals it is
            ' coloured, so later duplicates keep their colour.
            If OptionCheckBox.CheckState.ToString = StringTable.GetString(1992043723) Then
                For L = 0 To ItemsGrid.Rows.Count - 1
                    C = ItemsGrid(0, L).Value
                    For M = 0 To DataGridView1.Rows.Count - 1
                        If C = DataGridView1(0, M).Value Then
                            DataGridView1.Rows(M).DefaultCellStyle.BackColor = Color.MediumTurquoise
                            Exit For
                        End If
                    Next M
                Next L
            End If
            DataGridView1.CurrentCell = DataGridView1.Rows(I - 1).Cells(0)
        End If
    End Sub

    ''' <summary>
    ''' This uses the same toggle, merge and sort as SummarizeRows, but each run totals only one
    ''' column, scaled by YahooTAX. The subtotal title reports that total both before and after
    ''' CountryTAX.
    ''' </summary>
    Private Sub SummarizeRowsWithTax(sender As Object, e As EventArgs) Handles ClickButton03.Click
        Dim FEESUM As Decimal
        Dim LASTROW, I As Int32
        Dim TAXEDFEE As Int64
        Dim MATCHES() As DataRow
        Dim B As Object
        Dim ROWINDEX As Int32
        Dim MONTHROWS As Int32
        Dim DR As GarvetecDatasDataSet.取引完了Row
        Dim YR As Int32
        Dim YEARTEXT, KEY As Object
        Dim TITLE As String
        Dim NEXTMONTH As Int32
        Dim MONTHTEXT As Object
        Dim VAL As Int64
        Dim C As Object
        Dim NEXTYEAR As Int32
        If DataGridView1.RowCount = 0 Then Exit Sub
        If GetClickButton02.Enabled = False Then
            GetClickButton02.Enabled = True
            ClickButton04.Enabled = True
            CloseButton2.Enabled = True
            ExportButton.Enabled = True
            ClearButton.Enabled = True
            Preferences.FillTable(GarvetecDatas.GetAddressTable)
            Exit Sub
        Else
            GetClickButton02.Enabled = False
            ClickButton04.Enabled = False
            CloseButton2.Enabled = False
            ExportButton.Enabled = False
            ClearButton.Enabled = False
            Preferences.FillTable(GarvetecDatas.GetAddressTable)
            If OptionCheckBox.CheckState.ToString = StringTable.GetString(1992043723) Then
                For N = 0 To ItemsGrid.RowCount - 1
                    B = ItemsGrid(0, N).Value
                    MATCHES = GarvetecDatas.GetMessageTable.Select(StringTable.GetString(1992041660) & B.ToString & "")
                    ROWINDEX = GarvetecDatas.GetMessageTable.Rows.IndexOf(MATCHES(0))
                    GarvetecDatas.GetAddressTable.LoadDataRow(GarvetecDatas.GetMessageTable.Rows(ROWINDEX).ItemArray, False)
                Next
            End If
            DataGridView1.Sort(DataGridView1.Columns(StringTable.GetString(1992090612)), System.ComponentModel.ListSortDirection.Ascending)
            LASTROW = DataGridView1.Rows.Count
            LASTROW -= 1
            TAXEDFEE = 0
            I = 0
            Do While True
                ' Unlike in SummarizeRows, MONTHROWS is cleared at the top of every pass rather
                ' than after the row is added.
                MONTHROWS = 0
                If I > LASTROW Then Exit Do
                KEY = DataGridView1(StringTable.GetString(1992090612), I).Value
                ' For a key whose (4, 2) piece parses to 12, NEXTMONTH becomes 13 and is wrapped
                ' to 1 below, and the title year becomes YR + 1. For 5 it becomes 6 and the year
                ' stays YR.
                NEXTMONTH = Integer.Parse(CStr(CallByName(KEY, StringTable.GetString(1992044784), CallType.Get, 4, 2))) + 1
                YR = Integer.Parse(CStr(CallByName(KEY, StringTable.GetString(1992044784), CallType.Get, 0, 4)))
                ' The month advances by one and December wraps to 1. Only in that case do the
                ' title's year and the year used for the boundary move to the next year.
                If NEXTMONTH = 13 Then NEXTMONTH = 1
                TITLE = If(NEXTMONTH = 1, YR + 1, YR).ToString & StringTable.GetString(1992035439) & NEXTMONTH.ToString & StringTable.GetString(1992035353)
                YEARTEXT = CallByName(KEY, StringTable.GetString(1992044784), CallType.Get, 0, 4)
                MONTHTEXT = CallByName(KEY, StringTable.GetString(1992044784), CallType.Get, 4, 2)
                ' Without a wrap, the boundary is built from the key's own year and month pieces.
                ' Only the wrapped case puts in the next year and a fixed month string from
                ' StringTable.
                If NEXTMONTH = 1 Then
                    NEXTYEAR = YR + 1
                    YEARTEXT = NEXTYEAR.ToString
                    MONTHTEXT = StringTable.GetString(1992035350)
                End If
                KEY = Long.Parse(CStr(YEARTEXT + MONTHTEXT + StringTable.GetString(1992035373)))
                ' The parsed boundary is raised by 1000000 before any row is compared against it.
                KEY += 1000000
                Do While True
                    VAL = Long.Parse(CStr(DataGridView1(StringTable.GetString(1992090612), I).Value))
                    If VAL < KEY Then
                        MONTHROWS += 1
                        ' Only the column also summed as PRICESUM in SummarizeRows is used here, with
                        ' each value scaled by YahooTAX.
                        FEESUM += Long.Parse(CStr(DataGridView1(StringTable.GetString(1992092178), I).Value)) * YahooTAX
                    Else
                        Exit Do
                    End If
                    I += 1
                    If I > LASTROW Then Exit Do
                Loop
                ' CLng rounds half to even. For example, FEESUM = 1000 with CountryTAX = 0.08 gives
                ' 1080, and FEESUM = 1234 gives 1332.72, stored as 1333.
                TAXEDFEE = CLng(FEESUM * (CountryTAX + 1))
                GarvetecDatas.GetAddressTable.PrimaryKey = Nothing
                DR = GarvetecDatas.GetAddressTable.NewRow()
                DR.Item(StringTable.GetString(1992206404)) = 0
                ' The title carries both totals in the same StringTable format, and the row count
                ' goes into a separate column.
                DR.Item(StringTable.GetString(1992226685)) = TITLE.ToString & StringTable.GetString(1992035384) & FEESUM.ToString(StringTable.GetString(1992042032)) & StringTable.GetString(1992035527) & TAXEDFEE.ToString(StringTable.GetString(1992042032)) & StringTable.GetString(1992035536)
                DR.Item(StringTable.GetString(1992178597)) = StringTable.GetString(1992035565) & MONTHROWS.ToString & StringTable.GetString(1992035330)
                DR.Item(StringTable.GetString(1992179411)) = KEY
                GarvetecDatas.GetAddressTable.Rows.Add(DR)
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.Chartreuse
                I += 1
                LASTROW += 1
                TAXEDFEE = 0
                FEESUM = 0
            Loop
            If OptionCheckBox.CheckState.ToString = StringTable.GetString(1992043723) Then
                For L = 0 To ItemsGrid.Rows.Count - 1
                    C = ItemsGrid(0, L).Value
                    For M = 0 To DataGridView1.Rows.Count - 1
                        If C = DataGridView1(0, M).Value Then
                            DataGridView1.Rows(M).DefaultCellStyle.BackColor = Color.MediumTurquoise
                            Exit For
                        End If
                    Next M
                Next L
            End If
            DataGridView1.CurrentCell = DataGridView1.Rows(I - 1).Cells(0)
        End If
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until Form13 closes, and a form shown modally is not disposed on close, so
    ''' Dispose is called afterwards.
    ''' </summary>
    Private Sub OpenDetailDialog(sender As Object, e As EventArgs) Handles ClickButton05.Click
        Dim DETAILFORM As New Form13
        DETAILFORM.ShowDialog(Me)
        DETAILFORM.Dispose()
    End Sub

    ''' <summary>
    ''' Scans visible rows top to bottom for the QueryBox text and stops at each hit to select the
    ''' row, scroll to it and ask whether to go on. OK resumes at the next row and Cancel ends the
    ''' scan. The closing message appears only once the scan runs past the last row.
    ''' </summary>
    Private Sub FindNextMatch(sender As Object, e As EventArgs) Handles ExportButton.Click
        Dim FOUND As Integer
        Dim STARTROW As Integer
        ' An empty query makes IndexOf return 0 for every cell, so the first visible row matches
        ' at once.
        Dim KEY As String = QueryBox.Text.ToString
        STARTROW = 0
        Dim STARTCOL As Integer = 0
        Dim POS As Integer
        For I = STARTROW To DataGridView1.Rows.Count - 1
            ' A row hidden by the highlight search can't be selected, so it is not searched.
            If Not DataGridView1.Rows(I).Visible Then Continue For
            For J = STARTCOL To DataGridView1.Columns.Count - 1
                ' Column 3 is never searched. When the check below matches, J is forced to 4 and
                ' the later Exit For ends the column loop after that one cell, so only column 4 is
                ' searched.
                If J = 3 Then Continue For
                If ActiveOption.Checked = CBool(StringTable.GetString(1992044318)) Then J = 4
                ' A cell whose Value is Nothing throws NullReferenceException here.
                Dim WORD As String = DataGridView1.Item(J, I).Value.ToString
                ' IndexOf(String) compares culture-sensitively and is case-sensitive.
                POS = WORD.IndexOf(KEY)
                If POS > -1 Then
                    FOUND = 1
                    Exit For
                End If
                If ActiveOption.Checked = CBool(StringTable.GetString(1992044318)) Then Exit For
            Next J
            If FOUND = 1 Then
                DataGridView1.CurrentCell = DataGridView1.Rows(I).Cells(0)
                DataGridView1.FirstDisplayedScrollingRowIndex = I
                ' Button2 makes Cancel the default, so pressing Enter ends the search.
                Dim ANSWER As DialogResult = MessageBox.Show(StringTable.GetString(1992034656), StringTable.GetString(1992040737), MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                If ANSWER = DialogResult.OK Then
                    STARTROW = I - 1
                    FOUND = 0
                Else
                    Exit Sub
                End If
            End If
        Next I
        MessageBox.Show(StringTable.GetString(1992034591))
    End Sub

    ''' <summary>
    ''' Walks rows from last to first, colouring each row with the query in a searched column
    ''' LightYellow and hiding every other row. Rows that are already hidden are searched too: a
    ''' match recolours such a row but does not show it again.
    ''' </summary>
    Private Sub HighlightAndHideRows(sender As Object, e As EventArgs) Handles CloseButton2.Click
        If DataGridView1.RowCount = 0 Then Exit Sub
        Dim POS As Integer
        Dim KEY As String = QueryBox.Text.ToString
        Dim FOUND As Integer
        ' The grid refuses to hide the row that holds the current cell, so the current cell is
        ' cleared before any row is made invisible.
        DataGridView1.CurrentCell = Nothing
        Dim YY As Integer = 0
        Dim STARTCOL As Integer = 0
        For I = DataGridView1.Rows.Count - 1 To 0 Step -1
            For J = STARTCOL To DataGridView1.Columns.Count - 1
                If J = 3 Then Continue For
                If ActiveOption.Checked = CBool(StringTable.GetString(1992044318)) Then J = 4
                Dim WORD As String = DataGridView1.Item(J, I).Value.ToString
                POS = WORD.IndexOf(KEY)
                ' FOUND is set on any matching column and is reset in both branches below, so one
                ' row's result never carries into the next row.
                If POS > -1 Then
                    FOUND = 1
                End If
                If ActiveOption.Checked = CBool(StringTable.GetString(1992044318)) Then Exit For
            Next J
            If FOUND = 1 Then
                FOUND = 0
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.LightYellow
            Else
                DataGridView1.Rows(I).Visible = False
                FOUND = 0
            End If
        Next I
        ' AudioPlayMode.Background lets the handler return without waiting for the sound to
        ' finish.
        My.Computer.Audio.Play(CurrantDIR + StringTable.GetString(1992041203), AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Keeps the rows whose date value lies strictly between the two mask bounds and colours them
    ''' LightYellow; every other row is hidden.
    ''' </summary>
    Private Sub FilterByDateRange(sender As Object, e As EventArgs) Handles ClearButton.Click
        If DataGridView1.RowCount = 0 Then Exit Sub
        Dim ROWDATE As Integer
        Dim LOWERBOUND, UPPERBOUND As Int64
        Dim X As Integer
        Dim KEY As String = TextBox07.Text
        DataGridView1.CurrentCell = Nothing
        X = 0
        ROWDATE = 0
        ' Val reads leading digits and stops at the first other character, giving 0 for empty
        ' text, and its Double result is stored as Int64.
        LOWERBOUND = Val(ZipMask.Text.Replace(StringTable.GetString(1992043989), String.Empty))
        UPPERBOUND = Val(PhoneMask.Text.Replace(StringTable.GetString(1992043989), String.Empty))
        If LOWERBOUND > UPPERBOUND Then
            MessageBox.Show(StringTable.GetString(1992035576))
            Exit Sub
        End If
        ' Both bounds are compared as plain integers and must each be at least 19900000. An empty
        ' or partly filled bound reads as a smaller number, so it gets this message too.
        If LOWERBOUND < 19900000 Or UPPERBOUND < 19900000 Then
            MessageBox.Show(StringTable.GetString(1992035475))
            Exit Sub
        End If
        ' Rows already hidden are tested again, so a hidden row that falls in range is recoloured
        ' but stays hidden.
        For I = DataGridView1.Rows.Count - 1 To 0 Step -1
            ' The StringTable-named member is called on the cell value with a StringTable string
            ' and String.Empty, and the result is parsed as Long. CInt then throws
            ' OverflowException above Int32.MaxValue, and the parse throws FormatException on
            ' non-digits.
            ROWDATE = CInt(Long.Parse(CStr(CallByName(DataGridView1.Item(StringTable.GetString(1992070874), I).Value, StringTable.GetString(1992047730), CallType.Get, StringTable.GetString(1992043989), String.Empty))))
            ' Both bounds are exclusive. With bounds 20000000 and 20000010, rows reading 20000000
            ' or 20000010 are hidden and 20000005 is kept, and equal bounds hide every row.
            If LOWERBOUND < ROWDATE And UPPERBOUND > ROWDATE Then
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.LightYellow
            Else
                DataGridView1.Rows(I).Visible = False
            End If
        Next I
        My.Computer.Audio.Play(CurrantDIR + StringTable.GetString(1992041203), AudioPlayMode.Background)
    End Sub

End Class
