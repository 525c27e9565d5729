' Exports the rows of the main form's grid that pass this form's filters to a CSV file, then
' closes this form. The date range, an optional text match and a set of column checkboxes decide
' which rows are included. The rows are gathered into one string: a header line first, then one
' line per included row. That string is written in a single call to the path chosen in a save
' dialog. The folder of the last save is stored back into the dataset so the next dialog opens
' there.
Imports System.IO
Imports System.Text

Partial Public Class Form12
    Inherits Form

    ''' <summary>
    ''' Holds the current row's conclusion text from the time it is read until it is appended.
    ''' Because it is declared Object, the Replace calls on it below are late-bound.
    ''' </summary>
    Private _cachedText As Object


    Private Sub ExportGridToCsv(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Panel1 stays visible while the export runs, and each exit path below hides it again.
        Panel1.Visible = True


        Dim DateSt As Integer
        Dim DateEd As Integer
        Dim plindex As Integer
        Dim exportName As String = String.Empty
        Dim PLSearchName As String
        Dim Dialog As SaveFileDialog
        ' Requires the main grid to be sorted by a column. Otherwise SortedColumn is Nothing and
        ' this line throws before any validation runs.
        Dim sortLabel As String = My.Forms.Form1.DataGridView1.SortedColumn.HeaderText
        Dim sortColumn As DataGridViewColumn = My.Forms.Form1.DataGridView1.SortedColumn
        ' The sort direction is read from the header's sort glyph. Its suffix is added to
        ' sortLabel, so a header "X" sorted ascending gives the default file name "統計檔案_X
        ' (遞增).csv".
        Dim SortOrderc As SortOrder = My.Forms.Form1.DataGridView1.Columns(sortColumn.Index).HeaderCell.SortGlyphDirection  '顯示查詢
        Dim FilePath As String
        Dim rowDateText As Object
        Dim matchIndex As Object
        Dim RowDate As Integer

        If SortOrderc = SortOrder.Ascending Then
            sortLabel = sortLabel & " (遞增)"
        ElseIf SortOrderc = SortOrder.Descending Then
            sortLabel = sortLabel & " (遞減)"
        End If


        Try
            ' Removing the slashes turns the masked yyyy/MM/dd text into an eight-digit yyyyMMdd
            ' integer, so plain integer comparison orders the days. Text that will not parse falls
            ' to the Catch and gets the same message as a bad range.
            DateSt = Integer.Parse(MaskedTextBox1.Text.Replace("/", String.Empty))
            DateEd = Integer.Parse(MaskedTextBox2.Text.Replace("/", String.Empty))

            ' Rejects a reversed range and either bound below the fixed minimum. It also resets
            ' _cachedCount, as every early exit does.
            If DateEd < DateSt Or DateSt < 19900101 Or DateEd < 19900101 Then
                Panel1.Visible = False
                _cachedCount = 0
                MessageBox.Show("資料長度錯誤", "長度錯誤")
                Exit Sub
            End If
        Catch ex As Exception
            Panel1.Visible = False
            _cachedCount = 0
            MessageBox.Show("資料長度錯誤", "長度錯誤")
            Exit Sub
        End Try

        plindex = 0
        ' Maps the combo text to a 1-based column number. A match at index 2 gives plindex 3 and
        ' selects "Columns3.Value" below. If several entries match, the last one wins, and 0 means
        ' no match.
        For ii As Integer = 0 To 8
            If ComboBox1.Text = _optionButtons(ii) Then
                plindex = ii + 1
            End If
        Next

        Dim savePath As String = String.Empty


        Dialog = New SaveFileDialog
        exportName = RadioButton4.Text
        Dialog.FileName = "統計檔案_" & sortLabel & ".csv"
        Dialog.Filter = exportName & " (*.csv)|"
        ' Row 0 of the currency table remembers the last CSV folder in its CSVP item. A fixed
        ' table string is used when that item is empty.
        If GarvetecDatasDataSet.GetCurrencyTable().Rows(0).Item("CSVP") = String.Empty Then
            Dialog.InitialDirectory = StringTable.GetString(1992032446)
        Else
            Dialog.InitialDirectory = GarvetecDatasDataSet.GetCurrencyTable().Rows(0).Item("CSVP")
        End If
        Dialog.Title = "請指定CSV檔存檔位置"
        Dialog.RestoreDirectory = False   '記憶目錄
        Dialog.OverwritePrompt = True  '檔案已存在警告
        Dialog.CheckPathExists = True  '檢查路徑是否存在
        If Dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            savePath = Dialog.FileName
            ' The folder is saved before the export runs, so it is remembered even if the write
            ' later fails.
            GarvetecDatasDataSet.GetCurrencyTable().Rows(0).Item("CSVP") = Path.GetDirectoryName(savePath)
        Else
            ' On cancel the method leaves before building or writing anything.
            Panel1.Visible = False
            _cachedCount = 0
            Exit Sub
        End If
        ' The header row is a comma-terminated list of column titles.
        Dim csvText As String = String.Empty     '建立欄位名稱
        csvText += "資料行,"
        csvText += "AP端匯入時間,"
        csvText += "IBM端匯出時間,"
        csvText += "主段檔案名稱,"
        csvText += "區別代號,"
        csvText += "年度別,"
        csvText += "月份別,"
        csvText += "件數,"
        csvText += "匯出檔名,"
        csvText += "清單產檔,"
        csvText += "清單產檔時間,"
        csvText += "補充段產檔,"
        csvText += "補充段產檔時間,"
        csvText += "遠報檔上傳,"
        csvText += "遠報檔上傳時間,"
        csvText += "分公司及課,"
        csvText += "業務員職別,"
        csvText += "接單時間,"
        csvText += "回單時間,"
        csvText += "系統分類,"
        csvText += "傳送方式,"
        csvText += "要保書到件時間,"
        csvText += "y16時間,"
        csvText += "規制內核負責人AB角,"
        csvText += "結論,"
        csvText += "核到件時間,"
        csvText += "結論書上都因告知,"
        csvText += "逾核文字說明,"
        ' Six header titles come from row 0 of the auction table, one per index 1 to 6. They match
        ' the six numbered columns appended near the end of each row.
        For ai As Integer = 1 To 6
            csvText += GarvetecDatasDataSet.GetAuctionTable().Rows(0).Item(StringTable.GetString(1992044331) & ai.ToString) + ","
        Next
        csvText += "核發時間_意核時間,"
        ' Lines end with a bare carriage return, for the header and for every row.
        csvText += vbCr
        ' PLSearchName acts as an include flag: "A5" means export this row and "A51" means skip
        ' it. It is reset to "A51" at the end of every iteration.
        PLSearchName = "A51"
        For I As Integer = 0 To My.Forms.Form1.DataGridView1.Rows.Count - 1   '產生檔案內容
            ' ****************  '由於是以所選欄位作為產生檔名的代號  所以選塞選條件
            If plindex > 0 Then
                ' An empty cell gives RowDate 0, which falls below any accepted start date, so
                ' such rows are always filtered out.
                rowDateText = My.Forms.Form1.DataGridView1("Columns" & plindex.ToString & ".Value", I).Value.ToString.Replace("/", String.Empty)
                If rowDateText = String.Empty Then
                    RowDate = 0
                Else
                    RowDate = CInt(rowDateText)
                End If
            Else
                ' With no combo match the AP import time column is used. Val returns 0 for
                ' non-numeric text, which likewise excludes the row.
                RowDate = Val(My.Forms.Form1.DataGridView1("AP端匯入時間", I).Value.ToString.Replace("/", String.Empty))
            End If

            If DateSt <= RowDate And RowDate <= DateEd Then
                If IsDBNull(TextBox1.Text) Then
                    TextBox1.Text = String.Empty
                End If
                ' An empty search box admits every row in the date range. Otherwise the row is
                ' admitted only if its column text contains the box text.
                If Not TextBox1.Text = String.Empty Then
                    matchIndex = My.Forms.Form1.DataGridView1(StringTable.GetString(1992066130), I).Value.IndexOf(TextBox1.Text)
                    If matchIndex > -1 Then PLSearchName = "A5"
                Else
                    PLSearchName = "A5"
                End If
            End If

            ' A row that passed the date and text filters is reset to excluded. It must then also
            ' pass at least one checked box, so with no box checked nothing is exported.
            If PLSearchName = "A5" Then
                PLSearchName = "A51"
                ' Boxes 1 to 9 each admit the row when their column holds a non-null, non-empty
                ' value. Box 10 admits it unconditionally.
                If CheckBox1.Checked = True Then
                    If IsDBNull(My.Forms.Form1.DataGridView1("M集件檔案名稱", I).Value) Then
                    Else
                        If Not My.Forms.Form1.DataGridView1("M集件檔案名稱", I).Value.ToString = String.Empty Then
                            PLSearchName = "A5"
                        End If
                    End If
                End If
                If CheckBox2.Checked = True Then
                    If IsDBNull(My.Forms.Form1.DataGridView1("專繳書件檔案名稱", I).Value) Then
                    Else
                        If Not My.Forms.Form1.DataGridView1("專繳書件檔案名稱", I).Value.ToString = String.Empty Then
                            PLSearchName = "A5"
                        End If
                    End If
                End If
                If CheckBox3.Checked = True Then
                    If IsDBNull(My.Forms.Form1.DataGridView1("壽險Web開辦業務檔案名稱", I).Value) Then
                    Else
                        If Not My.Forms.Form1.DataGridView1("壽險Web開辦業務檔案名稱", I).Value.ToString = String.Empty Then
                            PLSearchName = "A5"
                        End If
                    End If
                End If
                If CheckBox4.Checked = True Then
                    If IsDBNull(My.Forms.Form1.DataGridView1("壽險Web續保檔案名稱", I).Value) Then
                    Else
                        If Not My.Forms.Form1.DataGridView1("壽險Web續保檔案名稱", I).Value.ToString = String.Empty Then
                            PLSearchName = "A5"
                        End If
                    End If
                End If
                If CheckBox5.Checked = True Then
                    If IsDBNull(My.Forms.Form1.DataGridView1("壽險Web傳統招攬檔案名稱", I).Value) Then
                    Else
                        If Not My.Forms.Form1.DataGridView1("壽險Web傳統招攬檔案名稱", I).Value.ToString = String.Empty Then
                            PLSearchName = "A5"
                        End If
                    End If
                End If

                If CheckBox6.Checked = True Then
                    If IsDBNull(My.Forms.Form1.DataGridView1("當日公告送件檔編號", I).Value) Then
                    Else
                        If Not My.Forms.Form1.DataGridView1("當日公告送件檔編號", I).Value.ToString = String.Empty Then
                            PLSearchName = "A5"
                        End If
                    End If
                End If
                If CheckBox7.Checked = True Then
                    If IsDBNull(My.Forms.Form1.DataGridView1(StringTable.GetString(1992068617), I).Value) Then
                    Else
                        If Not My.Forms.Form1.DataGridView1(StringTable.GetString(1992068617), I).Value.ToString = String.Empty Then
                            PLSearchName = "A5"
                        End If
                    End If
                End If
                If CheckBox8.Checked = True Then
                    If IsDBNull(My.Forms.Form1.DataGridView1("豁免保費入帳檔案編號", I).Value) Then
                    Else
                        If Not My.Forms.Form1.DataGridView1("豁免保費入帳檔案編號", I).Value.ToString = String.Empty Then
                            PLSearchName = "A5"
                        End If
                    End If
                End If
                If CheckBox9.Checked = True Then
                    If IsDBNull(My.Forms.Form1.DataGridView1(StringTable.GetString(1992068807), I).Value) Then
                    Else
                        If Not My.Forms.Form1.DataGridView1(StringTable.GetString(1992068807), I).Value.ToString = String.Empty Then
                            PLSearchName = "A5"
                        End If
                    End If
                End If
                If CheckBox10.Checked = True Then
                    PLSearchName = "A5"
                End If
            End If

            If PLSearchName = "A5" Then

                csvText += My.Forms.Form1.DataGridView1("是否正常", I).Value.ToString '資料行

                csvText += "," & My.Forms.Form1.DataGridView1("IBM匯入時間", I).Value.ToString & "" 'AP端匯入時間

                csvText += "," & My.Forms.Form1.DataGridView1("AP端匯入時間", I).Value.ToString & " " & My.Forms.Form1.DataGridView1(StringTable.GetString(1992068096), I).Value.ToString & "" 'IBM端匯出時間
                csvText += "," & My.Forms.Form1.DataGridView1("IBM匯出時間", I).Value.ToString & ""
                csvText += "," & My.Forms.Form1.DataGridView1("Columns5.Value", I).Value.ToString & "" 'CM 區別代號
                csvText += "," & My.Forms.Form1.DataGridView1("Columns6.Value", I).Value.ToString & "" 'YYYY年度別
                csvText += "," & My.Forms.Form1.DataGridView1("Columns7.Value", I).Value.ToString & "" 'MM月份別
                csvText += "," & My.Forms.Form1.DataGridView1("Columns8.Value", I).Value.ToString & "" 'XXXXXX總件數
                csvText += "," & My.Forms.Form1.DataGridView1(StringTable.GetString(1992065815), I).Value.ToString & ""
                csvText += "," & My.Forms.Form1.DataGridView1(StringTable.GetString(1992066006), I).Value.ToString & ""
                csvText += "," & My.Forms.Form1.DataGridView1(StringTable.GetString(1992067032), I).Value.ToString & ""
                csvText += "," & My.Forms.Form1.DataGridView1(StringTable.GetString(1992065943), I).Value.ToString & ""
                ' Carriage returns and line feeds inside a cell are turned into spaces so a
                ' multi-line value cannot break the row.
                csvText += "," & My.Forms.Form1.DataGridView1("主檔讀檔時間", I).Value.ToString.Replace(vbCr, " ").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & ""
                csvText += "," & My.Forms.Form1.DataGridView1(StringTable.GetString(1992065526), I).Value.ToString.Replace(vbCr, " ").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & ""
                csvText += "," & My.Forms.Form1.DataGridView1(StringTable.GetString(1992065461), I).Value.ToString.Replace(vbCr, " ").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & ""

                Dim exportFileName As String = My.Forms.Form1.DataGridView1("匯出檔名", I).Value.ToString.Replace(vbCr, " ").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                Dim namePart1 As String = String.Empty
                Dim namePart2 As String = String.Empty
                ' Splits the export name at 32 characters. A 40-character name gives namePart1 as
                ' the first 32 and namePart2 as the last 8, and a name of 32 or fewer leaves
                ' namePart2 empty.
                Dim nameLength As Integer = exportFileName.Length
                If nameLength > 32 Then
                    namePart1 = exportFileName.Substring(0, 32)
                    namePart2 = exportFileName.Substring(32, nameLength - 32)
                Else
                    namePart1 = exportFileName
                End If


                ' The name is written three times: whole, then its two parts.
                csvText += "," & exportFileName & ""   '匯出檔名

                csvText += "," & namePart1 & ""   '匯出檔名
                csvText += "," & namePart2 & ""   '匯出檔名


                csvText += "," & My.Forms.Form1.DataGridView1("清單產檔時間", I).Value.ToString.Replace(vbCr, " ").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & "" 'XXXXXX清單時間

                csvText += "," & My.Forms.Form1.DataGridView1("段檔產檔時間", I).Value.ToString.Replace(vbCr, " ").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & "" 'XXXXXX補時間

                csvText += "," & My.Forms.Form1.DataGridView1("上傳檔案時間", I).Value.ToString.Replace(vbCr, " ").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & "" '%%%%+%%% 上傳檔案時間
                ' Only the exact text "OK" counts as uploaded.
                If My.Forms.Form1.DataGridView1("遠報檔案上傳", I).Value.ToString = "OK" Then
                    csvText += ",已上傳"
                Else
                    csvText += ",未上傳"
                End If
                csvText += ",'" & My.Forms.Form1.DataGridView1("IBM匯入時間", I).Value.ToString & ""
                ' For each pair, the first column holding "OK" picks the table string to append,
                ' and neither gives a third.
                If My.Forms.Form1.DataGridView1(StringTable.GetString(1992071210), I).Value.ToString = "OK" Then
                    csvText += StringTable.GetString(1992037004)
                ElseIf My.Forms.Form1.DataGridView1(StringTable.GetString(1992071403), I).Value.ToString = "OK" Then
                    csvText += StringTable.GetString(1992036640)
                Else
                    csvText += StringTable.GetString(1992036651)
                End If
                If My.Forms.Form1.DataGridView1(StringTable.GetString(1992071316), I).Value.ToString = "OK" Then
                    csvText += StringTable.GetString(1992036640)
                ElseIf My.Forms.Form1.DataGridView1(StringTable.GetString(1992071511), I).Value.ToString = "OK" Then
                    csvText += StringTable.GetString(1992036638)
                Else
                    csvText += StringTable.GetString(1992036651)
                End If

                Dim receivedTime As String = My.Forms.Form1.DataGridView1("Columns24.Value", I).Value.ToString.Replace(vbCr, " ").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) '核到件時間
                Try
                    ' The received time is reformatted only when it looks like a date or time. It
                    ' is parsed and rewritten as "yyyy/MM/dd HH:mm:ss".
                    If receivedTime.IndexOf(":") > -1 Or receivedTime.IndexOf("/") > -1 Or receivedTime.IndexOf("-") > -1 Then
                        If receivedTime.IndexOf("1911") = -1 Or receivedTime.IndexOf("999") = -1 Then
                            Dim parsedTime As DateTime = DateTime.Parse(receivedTime)
                            Dim currentTime As DateTime = Date.Now
                            Dim currentYear As String = currentTime.ToString("yyyy")
                            Dim parsedYear As String = parsedTime.ToString("yyyy")
                            If currentYear = "2011" And parsedYear = "1911" Then
                                parsedTime = parsedTime.AddYears(1)
                            End If
                            receivedTime = parsedTime.ToString("yyyy/MM/dd HH:mm:ss")
                        End If
                    End If
                Catch ex As Exception
                    MessageBox.Show(My.Forms.Form1.DataGridView1("主檔讀檔時間", I).Value + " : " + vbCr + StringTable.GetString(1992037008))
                End Try
                csvText += "," & receivedTime & "" '核到件時間

                _cachedText = My.Forms.Form1.DataGridView1("Columns40.Value", I).Value.ToString.Replace(vbCr, " ").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) '結論書上都因告知

                ' _cachedText is assigned just before ParseResponse is called and is read again
                ' just after it.
                ParseResponse()
                _cachedText = _cachedText.Replace(StringTable.GetString(1992044448), StringTable.GetString(1992036817))
                _cachedText = _cachedText.Replace(StringTable.GetString(1992041949), StringTable.GetString(1992036817))
                ' StrConv with Narrow and locale ID 1041 converts full-width characters to their
                ' half-width forms.
                _cachedText = StrConv(_cachedText, VbStrConv.Narrow, 1041)
                csvText += "," + _cachedText + "" '結論書上都因告知

                csvText += "," & My.Forms.Form1.DataGridView1("Columns30.Value", I).Value.ToString & "" '逾核文字說明 Columns30.Value

                ' Appends the six numbered columns (prefix + index + ".Value") whose titles were
                ' added to the header.
                For is1 As Integer = 1 To 6
                    csvText += "," & My.Forms.Form1.DataGridView1(StringTable.GetString(1992041800) & is1.ToString & ".Value", I).Value.ToString.Replace(vbCr, " ").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & ""
                Next
                csvText += "," & My.Forms.Form1.DataGridView1("核發文字說明", I).Value.ToString.Replace(vbCr, " ").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & ""


                csvText += vbCr
            End If
            PLSearchName = "A51"
        Next

        Try

            FilePath = savePath
            ' The second argument False overwrites any existing file instead of appending. The
            ' encoding name comes from the string table.
            Dim writer As New StreamWriter(savePath, False, Encoding.GetEncoding(StringTable.GetString(1992086137)))
            writer.Write(csvText)
            writer.Close()
            ' On success a sound from the main form's directory plays in the background while the
            ' message box is shown.
            My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR & "\Finish.wav", AudioPlayMode.Background)
            MessageBox.Show(exportName & "已經輸出完成", "PM視為")

        Catch ex As Exception
            ' Any exception during the write is shown in full. The method then still falls through
            ' to close the form.
            MessageBox.Show(ex.ToString(), "輸出錯誤")
        End Try

        ' The panel is hidden and the form is closed whether or not the write succeeded.
        Panel1.Visible = False
        Me.Close()

    End Sub


End Class
