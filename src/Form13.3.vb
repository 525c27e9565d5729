' Exports the rows of the main form's grid to an HTML file in Shift_JIS, filtered by a date range,
' a text match and a set of column checkboxes. The single click handler checks the dates, picks
' the file through a save dialog, then builds the whole page in one string: fixed header
' fragments, one row per kept grid row, then one write. The shared field _cellText passes a note
' cell to ParseResult and back before it is written. Panel1 stays visible while the handler runs
' and is hidden on every exit path.
Imports System.IO


Partial Public Class Form13


    ''' <summary>
    ''' Holds the current row's note text while ParseResult runs; it is set just before each call
    ''' and read back afterwards.
    ''' </summary>
    Dim _cellText As Object


    ''' <summary>
    ''' Runs the whole export in one pass; every early exit hides Panel1 and resets _counter to 0
    ''' first, so the form returns to its idle state.
    ''' </summary>
    Private Sub ExportToFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click

        Panel1.Visible = True
        Dim endDate As Integer
        Dim startDate As Integer
        Dim SaveFileName As String
        Dim Msg As String = String.Empty
        Dim exp As SaveFileDialog

        Dim sortLabel As String
        Dim ColvIndex As Integer

        ' The file name and its suffix come from the column the main grid is sorted by and from
        ' that column's sort glyph.
        sortLabel = Form1.DataGridView1.SortedColumn.HeaderText
        Dim sortColumn As DataGridViewColumn = Form1.DataGridView1.SortedColumn
        Dim sord As SortOrder = Form1.DataGridView1.Columns(sortColumn.Index).HeaderCell.SortGlyphDirection

        ' With no glyph (SortOrder.None) neither branch runs and the header text is used without a
        ' suffix.
        If sord = Windows.Forms.SortOrder.Ascending Then
            sortLabel = sortLabel + " : m_f"
        ElseIf sord = Windows.Forms.SortOrder.Descending Then
            sortLabel = sortLabel + " : f_m"
        End If

        ' A parse failure and a bad range give the same message and the same exit, so either error
        ' leaves no file and no dialog.
        Try
            ' Slashes are removed so a date compares as a number, e.g. "2010/01/01" becomes
            ' 20100101. MaskedTextBox1 is the lower bound (startDate) and MaskedTextBox2 the upper bound
            ' (endDate).
            startDate = Int32.Parse(MaskedTextBox1.Text.Replace("/", String.Empty))
            endDate = Int32.Parse(MaskedTextBox2.Text.Replace("/", String.Empty))

            ' Both bounds must be 19900101 or later and start must not exceed end; equal bounds
            ' are allowed and keep one day.
            If endDate < startDate Or startDate < 19900101 Or endDate < 19900101 Then
                Panel1.Visible = False
                _counter = 0
                MessageBox.Show("開始日付、終了日付を確認してください" & vbCrLf & "開始日、終了日はCyteVoを導入した年を指定してください。例:2010/01/01", "エラー")
                Exit Sub
            End If

        Catch ex As Exception
            Panel1.Visible = False
            _counter = 0
            MessageBox.Show("開始日付、終了日付を確認してください" & vbCrLf & "開始日、終了日はCyteVoを導入した年を指定してください。例:2010/01/01", "エラー")
            Exit Sub
        End Try

        ' ColvIndex is 1-based: a match at _cachedValues(2) gives 3. Zero means no entry matched,
        ' and the loop keeps the last match if several entries are equal.
        ColvIndex = 0
        For I As Integer = 0 To 8
            If ComboBox1.Text = _cachedValues(I) Then
                ColvIndex = I + 1
            End If
        Next

        ' SaveFileName is filled only when the dialog returns OK.
        SaveFileName = String.Empty

        exp = New SaveFileDialog
        Msg = RadioButton4.Text

        ' The suggested name is "[買]" plus the sort label, e.g. a header "X" sorted ascending
        ' gives "[買]X : m_f.htm".
        exp.FileName = "[買]" & sortLabel & ".htm"
        ' The text of RadioButton4 is put in front of the first filter label and is reused in the
        ' completion message.
        exp.Filter = Msg + "htmファイル(*.htm)|*.htm|すべてのファイル(*.*)|*.*"
        ' Row 0 of the country table keeps the last export folder in EXPL; an empty value falls
        ' back to the root of drive C.
        If GarvetecDatasDataSet.GetCountryTable().Rows(0).Item("EXPL") = String.Empty Then
            exp.InitialDirectory = "c:\"
        Else
            exp.InitialDirectory = GarvetecDatasDataSet.GetCountryTable().Rows(0).Item("EXPL")
        End If

        exp.Title = "保存先htmファイル選択"
        exp.RestoreDirectory = False
        exp.OverwritePrompt = True
        exp.CheckPathExists = True

        ' Cancelling the dialog exits before any HTML is built, so no file is written.
        If exp.ShowDialog() = Windows.Forms.DialogResult.OK Then
            SaveFileName = exp.FileName
            ' The chosen folder is stored back into EXPL, so the next export opens in the same
            ' place.
            GarvetecDatasDataSet.GetCountryTable().Rows(0).Item("EXPL") = System.IO.Path.GetDirectoryName(SaveFileName)
        Else
            Panel1.Visible = False
            _counter = 0
            Exit Sub
        End If

        ' DirtStr gathers the whole page in memory; nothing reaches the disk until the final
        ' write.
        Dim DirtStr As String
        DirtStr = String.Empty

        DirtStr = DirtStr + StringTable.GetString(1992040121)
        DirtStr = DirtStr + StringTable.GetString(1992032620)
        DirtStr = DirtStr + StringTable.GetString(1992032640)
        DirtStr = DirtStr + StringTable.GetString(1992032627)
        DirtStr = DirtStr + StringTable.GetString(1992032524)
        DirtStr = DirtStr + StringTable.GetString(1992040264)
        DirtStr = DirtStr + StringTable.GetString(1992040285)
        DirtStr = DirtStr + StringTable.GetString(1992040300)
        DirtStr = DirtStr + StringTable.GetString(1992040307)
        DirtStr = DirtStr + StringTable.GetString(1992040194)
        DirtStr = DirtStr + StringTable.GetString(1992040211)
        DirtStr = DirtStr + StringTable.GetString(1992040236)
        DirtStr = DirtStr + StringTable.GetString(1992040255)
        DirtStr = DirtStr + StringTable.GetString(1992040394)
        DirtStr = DirtStr + StringTable.GetString(1992040409)
        DirtStr = DirtStr + StringTable.GetString(1992036931)
        DirtStr = DirtStr + StringTable.GetString(1992036387)
        DirtStr = DirtStr + StringTable.GetString(1992036412)
        DirtStr = DirtStr + StringTable.GetString(1992040443)
        DirtStr = DirtStr + StringTable.GetString(1992040330)
        DirtStr = DirtStr + StringTable.GetString(1992040324)
        DirtStr = DirtStr + StringTable.GetString(1992036956)
        DirtStr = DirtStr + StringTable.GetString(1992036963)
        DirtStr = DirtStr + StringTable.GetString(1992036988)
        DirtStr = DirtStr + StringTable.GetString(1992036865)
        DirtStr = DirtStr + StringTable.GetString(1992036886)
        DirtStr = DirtStr + StringTable.GetString(1992036923)
        DirtStr = DirtStr + StringTable.GetString(1992036679)
        ' Six header cells come from WDTE1 to WDTE6 of row 0 of the auction table, each followed
        ' by the same fixed fragment.
        For I As Integer = 1 To 6
            DirtStr = DirtStr + (GarvetecDatasDataSet.GetAuctionTable().Rows(0).Item("WDTE" & I.ToString) + StringTable.GetString(1992086016))
        Next
        DirtStr = DirtStr & "<col width=""100"">"
        DirtStr = DirtStr & StringTable.GetString(1992085681)

        Dim group3 As String = "0"
        ' Every grid row is tested; group3 is "1" only while the current row is being kept, and is
        ' reset to "0" at the end of each pass.
        For rowIndex As Integer = 0 To Form1.DataGridView1.Rows.Count - 1
            Dim rowDateText As Object
            Dim rowDate As Integer
            ' With a column chosen in ComboBox1, that column's date is used; otherwise "買主番号" is
            ' read through Val, which gives 0 for text that does not start with a number.
            If ColvIndex > 0 Then
                rowDateText = Form1.DataGridView1(StringTable.GetString(1992035024) + ColvIndex.ToString + StringTable.GetString(1992090612), rowIndex).Value.ToString.Replace("/", String.Empty)
                ' An empty date becomes 0, which is below any valid start date, so the row falls
                ' outside the range.
                If rowDateText = String.Empty Then
                    rowDate = 0
                Else
                    rowDate = rowDateText
                End If
            Else
                rowDate = Val(Form1.DataGridView1("買主番号", rowIndex).Value.ToString.Replace("/", String.Empty))
            End If

            ' A row in the date range is kept for the next step only if TextBox1 is empty or its
            ' text occurs in the row's "種類コード" value.
            If startDate <= (rowDate) And (rowDate) <= endDate Then

                If IsDBNull(TextBox1.Text) Then
                    TextBox1.Text = String.Empty
                End If
                If TextBox1.Text <> String.Empty Then
                    ' IndexOf is late-bound on the cell value and returns -1 when the text is
                    ' absent.
                    Dim pos As Object = Form1.DataGridView1("種類コード", rowIndex).Value.IndexOf(TextBox1.Text)
                    If pos > -1 Then
                        group3 = "1"
                    End If
                Else
                    group3 = "1"
                End If
            End If
            ' The checkbox step is an OR: the flag is cleared, then each checked box whose column
            ' holds a non-empty, non-null value sets it again. With no box checked, the row is
            ' dropped.
            If group3 = "1" Then

                group3 = "0"

                If CheckBox1.Checked Then
                    ' The empty Then branch leaves group3 unchanged for DBNull cells, so a null
                    ' value never selects a row.
                    If IsDBNull(Form1.DataGridView1(StringTable.GetString(1992091761), rowIndex).Value) = True Then
                    ElseIf Form1.DataGridView1(StringTable.GetString(1992091761), rowIndex).Value.ToString <> String.Empty Then
                        group3 = "1"
                    End If
                End If

                If CheckBox2.Checked Then
                    ' Example: with only CheckBox2 checked, a row whose "買主ｻｲｽﾞ" is "A" is kept,
                    ' and one with an empty value is dropped.
                    If IsDBNull(Form1.DataGridView1("買主ｻｲｽﾞ", rowIndex).Value) = True Then
                    ElseIf Form1.DataGridView1("買主ｻｲｽﾞ", rowIndex).Value.ToString <> String.Empty Then
                        group3 = "1"
                    End If
                End If

                If CheckBox3.Checked Then
                    If IsDBNull(Form1.DataGridView1(StringTable.GetString(1992091853), rowIndex).Value) = True Then
                    ElseIf Form1.DataGridView1(StringTable.GetString(1992091853), rowIndex).Value.ToString <> String.Empty Then
                        group3 = "1"
                    End If
                End If

                If CheckBox4.Checked Then
                    If IsDBNull(Form1.DataGridView1(StringTable.GetString(1992091879), rowIndex).Value) = True Then
                    ElseIf Form1.DataGridView1(StringTable.GetString(1992091879), rowIndex).Value.ToString <> String.Empty Then
                        group3 = "1"
                    End If
                End If

                If CheckBox5.Checked Then
                    If IsDBNull(Form1.DataGridView1("廃止日", rowIndex).Value) = True Then
                    ElseIf Form1.DataGridView1("廃止日", rowIndex).Value.ToString <> String.Empty Then
                        group3 = "1"
                    End If
                End If

                If CheckBox6.Checked Then
                    If IsDBNull(Form1.DataGridView1(StringTable.GetString(1992091827), rowIndex).Value) = True Then
                    ElseIf Form1.DataGridView1(StringTable.GetString(1992091827), rowIndex).Value.ToString <> String.Empty Then
                        group3 = "1"
                    End If
                End If

                If CheckBox7.Checked Then
                    If IsDBNull(Form1.DataGridView1("捨印欄", rowIndex).Value) = True Then
                    ElseIf Form1.DataGridView1("捨印欄", rowIndex).Value.ToString <> String.Empty Then
                        group3 = "1"
                    End If
                End If

                If CheckBox8.Checked Then
                    If IsDBNull(Form1.DataGridView1("電算№", rowIndex).Value) = True Then
                    ElseIf Form1.DataGridView1("電算№", rowIndex).Value.ToString <> String.Empty Then
                        group3 = "1"
                    End If
                End If

                If CheckBox9.Checked Then
                    If IsDBNull(Form1.DataGridView1(StringTable.GetString(1992091937), rowIndex).Value) = True Then
                    ElseIf Form1.DataGridView1(StringTable.GetString(1992091937), rowIndex).Value.ToString <> String.Empty Then
                        group3 = "1"
                    End If
                End If

                ' CheckBox10 keeps every row that passed the date and text filters, whatever the
                ' other columns hold.
                If CheckBox10.Checked Then
                    group3 = "1"
                End If

            End If

            ' Each kept row becomes a run of cells in a fixed column order, which must match the
            ' header built above.
            If group3 = "1" Then

                DirtStr = DirtStr & Form1.DataGridView1("分類", rowIndex).Value.ToString
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1(StringTable.GetString(1992092123), rowIndex).Value.ToString() + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1("買主番号", rowIndex).Value.ToString() + " " + Form1.DataGridView1(StringTable.GetString(1992070811), rowIndex).Value.ToString() + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1(StringTable.GetString(1992070917), rowIndex).Value.ToString() + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1(StringTable.GetString(1992092375), rowIndex).Value.ToString() + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1(StringTable.GetString(1992071108), rowIndex).Value.ToString() + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1(StringTable.GetString(1992092253), rowIndex).Value.ToString() + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1(StringTable.GetString(1992092178), rowIndex).Value.ToString() + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1(StringTable.GetString(1992093227), rowIndex).Value.ToString() + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1(StringTable.GetString(1992093416), rowIndex).Value.ToString() + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1(StringTable.GetString(1992090255), rowIndex).Value.ToString() + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1(StringTable.GetString(1992093359), rowIndex).Value.ToString() + "</td>"
                ' The same fragment that ends the header and each row is replaced by a space in
                ' cell text, as are CR and LF, so a cell value cannot split a row.
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1(StringTable.GetString(1992071088), rowIndex).Value.ToString().Replace(StringTable.GetString(1992085681), " ").Replace(vbCr, " ").Replace(vbLf, " ") + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1("奥行", rowIndex).Value.ToString().Replace(StringTable.GetString(1992085681), " ").Replace(vbCr, " ").Replace(vbLf, " ") + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1("地坪", rowIndex).Value.ToString().Replace(StringTable.GetString(1992085681), " ").Replace(vbCr, " ").Replace(vbLf, " ") + "</td>"

                Dim strs As String
                Dim str1 As String
                Dim str2 As String
                Dim parkingLength As Integer

                strs = Form1.DataGridView1("駐車", rowIndex).Value.ToString.Replace(StringTable.GetString(1992085681), " ").Replace(vbCr, " ").Replace(vbLf, " ")
                str1 = String.Empty
                str2 = String.Empty
                parkingLength = strs.Length
                ' The parking text is written three times: whole, then its first 32 characters,
                ' then the rest. A 40-character value gives 32 and 8; a 20-character value gives
                ' all 20 and an empty cell.
                If parkingLength > 32 Then
                    str1 = strs.Substring(0, 32)
                    str2 = strs.Substring(32, parkingLength - 32)
                Else
                    str1 = strs
                End If

                DirtStr = DirtStr + "<td>" + strs + "</td>"

                DirtStr = DirtStr + "<td>" + str1 + "</td>"
                DirtStr = DirtStr + "<td>" + str2 + "</td>"

                DirtStr = DirtStr + "<td>" + Form1.DataGridView1("住所", rowIndex).Value.ToString().Replace(StringTable.GetString(1992085681), " ").Replace(vbCr, " ").Replace(vbLf, " ") + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1(StringTable.GetString(1992039500), rowIndex).Value.ToString().Replace(StringTable.GetString(1992085681), " ").Replace(vbCr, " ").Replace(vbLf, " ") + "</td>"
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1("買主詳細", rowIndex).Value.ToString().Replace(StringTable.GetString(1992085681), " ").Replace(vbCr, " ").Replace(vbLf, " ") + "</td>"

                ' Each flag column is compared with one fixed marker string, and the match picks
                ' which fixed fragment is appended.
                If Form1.DataGridView1("可", rowIndex).Value.ToString = StringTable.GetString(1992043723) Then
                    DirtStr = DirtStr + StringTable.GetString(1992037064)
                Else
                    DirtStr = DirtStr + StringTable.GetString(1992037099)
                End If

                DirtStr = DirtStr + StringTable.GetString(1992037089) + Form1.DataGridView1(StringTable.GetString(1992092123), rowIndex).Value.ToString() + "</td>"

                ' "付" is checked before "不可", so a row that has both marked gets the "付" fragment.
                If Form1.DataGridView1("付", rowIndex).Value.ToString = StringTable.GetString(1992043723) Then
                    DirtStr = DirtStr + StringTable.GetString(1992037004)
                ElseIf Form1.DataGridView1("不可", rowIndex).Value.ToString = StringTable.GetString(1992043723) Then
                    DirtStr = DirtStr + StringTable.GetString(1992036640)
                Else
                    DirtStr = DirtStr + StringTable.GetString(1992036651)
                End If

                ' The same fallback fragment as above is used when neither of these two columns
                ' holds the marker.
                If Form1.DataGridView1(StringTable.GetString(1992090860), rowIndex).Value.ToString = StringTable.GetString(1992043723) Then
                    DirtStr = DirtStr + StringTable.GetString(1992036640)
                ElseIf Form1.DataGridView1(StringTable.GetString(1992090797), rowIndex).Value.ToString = StringTable.GetString(1992043723) Then
                    DirtStr = DirtStr + StringTable.GetString(1992036638)
                Else
                    DirtStr = DirtStr + StringTable.GetString(1992036651)
                End If

                Dim dateText As String
                dateText = Form1.DataGridView1(StringTable.GetString(1992093666), rowIndex).Value.ToString().Replace(StringTable.GetString(1992085681), " ").Replace(vbCr, " ").Replace(vbLf, " ")

                Try
                    ' Only text that looks like a date (it holds the marker, a slash or a dot) and
                    ' lacks "年" or "月" is parsed and reformatted; anything else is written as it
                    ' is.
                    If dateText.IndexOf(StringTable.GetString(1992041851)) > -1 Or dateText.IndexOf("/") > -1 Or dateText.IndexOf(".") > -1 Then
                        If dateText.IndexOf("年") = -1 Or dateText.IndexOf("月") = -1 Then
                            Dim parsedDate As DateTime = DateTime.Parse(dateText)
                            Dim currentDate As Date = Date.Now
                            Dim currentYear As String = currentDate.ToString("yy")
                            Dim parsedYear As String = parsedDate.ToString("yy")

                            ' When the current two-digit year is "10" and the parsed one is "13",
                            ' one year is added before formatting.
                            If currentYear = "10" And parsedYear = "13" Then
                                parsedDate = parsedDate.AddYears(1)
                            End If

                            ' Example: "2013/4/5" becomes "13/04/05".
                            dateText = parsedDate.ToString("yy/MM/dd")

                        End If
                    End If
                Catch ex As Exception
                    ' A date that fails to parse shows a message naming the row and keeps its
                    ' original text, so one bad date does not stop the export.
                    MessageBox.Show(Form1.DataGridView1(StringTable.GetString(1992071088), rowIndex).Value + StringTable.GetString(1992037017) + StringTable.GetString(1992085681) + StringTable.GetString(1992037008))
                End Try


                DirtStr = DirtStr + "<td>" + dateText + "</td>"

                ' _cellText is set before ParseResult runs, and the replacements below act on the
                ' value the field holds after it returns.
                _cellText = Form1.DataGridView1("備考1", rowIndex).Value.ToString.Replace(StringTable.GetString(1992085681), " ").Replace(vbCr, " ").Replace(vbLf, " ")
                ParseResult()
                _cellText = _cellText.Replace(StringTable.GetString(1992044448), StringTable.GetString(1992036817))
                _cellText = _cellText.Replace(StringTable.GetString(1992041949), StringTable.GetString(1992036817))

                ' StrConv with vbNarrow and locale 1041 turns full-width characters into their
                ' half-width forms for the Japanese locale.
                _cellText = StrConv(CStr(_cellText), vbNarrow, 1041)

                DirtStr = DirtStr + ("<td>" + _cellText + "</td>")
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1("印刷日", rowIndex).Value.ToString + "</td>"

                ' Six cells come from the columns "抵当1" to "抵当6", each name built with the same
                ' suffix used for the date columns.
                For chRow As Integer = 1 To 6
                    DirtStr = DirtStr + "<td>" + Form1.DataGridView1("抵当" + chRow.ToString + StringTable.GetString(1992090612), rowIndex).Value.ToString.Replace(StringTable.GetString(1992085681), " ").Replace(vbCr, " ").Replace(vbLf, " ") + "</td>"
                Next
                DirtStr = DirtStr + "<td>" + Form1.DataGridView1(StringTable.GetString(1992093290), rowIndex).Value.ToString.Replace(StringTable.GetString(1992085681), " ").Replace(vbCr, " ").Replace(vbLf, " ") + "</td>"

                ' The row ends with the same fragment that closes the header, which is also the
                ' one stripped from cell text.
                DirtStr = DirtStr + StringTable.GetString(1992085681)

            End If

            ' The flag is cleared after every row, so a kept row never carries over to the next
            ' one.
            group3 = "0"

        Next

        Try

            Dim savedPath As String = SaveFileName

            ' The second argument False overwrites any existing file, and the text is encoded as
            ' Shift_JIS.
            Dim writer As New StreamWriter(SaveFileName, False, System.Text.Encoding.GetEncoding("Shift_JIS"))
            writer.Write(DirtStr)
            writer.Close()

            ' CurrantDIR has no separator at its end, so the file name starts with one.
            My.Computer.Audio.Play(Form1.CurrantDIR + "\Beep.wav", AudioPlayMode.Background)

            ' The completion message starts with the same RadioButton4 text used in the file
            ' filter.
            MessageBox.Show(Msg + "書込みが完了しました。", "情報")
        Catch ex As Exception
            ' A write failure shows the full exception text, yet the panel is still hidden and the
            ' form still closes below.
            MessageBox.Show(ex.ToString, "エラー発生")
        End Try

        Panel1.Visible = False

        ' The form closes after both a successful write and a failed one.
        Me.Close()

    End Sub
End Class
