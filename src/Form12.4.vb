' Exports the rows of Form2's DataGridView1 to a Shift_JIS CSV file when Button6 is clicked,
' keeping only rows that pass a date-range filter, a text search and a set of check boxes. The
' handler checks the two date boxes first, then asks for a save path through a SaveFileDialog.
' That dialog's starting folder is read from, and written back to, column NA104 of the first
' currency-table row. The whole file is built in one string: a header line from StringTable
' entries and auction-table labels, then one line per row that passes every filter. The string is
' written to disk only at the end, after which the form closes.
Imports System.IO

Partial Public Class Form12
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each early return before the file is chosen hides Panel1 and sets _cachedCount to 0, so an
    ''' added early return should do both to match.
    ''' </summary>
    Private Sub ExportGridToFile(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles Button6.Click 'CSV出力
        ' Panel1 stays visible for the whole export and is hidden again before every return,
        ' including after the final write.
        Me.Panel1.Visible = True

        Dim startDate As Integer
        Dim endDate As Integer
        Dim sfd As SaveFileDialog
        Dim exportName As String = String.Empty
        ' The header text of the grid's currently sorted column becomes part of the suggested file
        ' name. The rows are written in grid order, which follows that sort.
        Dim sortLabel As String = My.Forms.Form2.DataGridView1.SortedColumn.HeaderText
        Dim col As DataGridViewColumn = My.Forms.Form2.DataGridView1.SortedColumn
        ' The direction is read from the header's sort glyph. When the glyph is None, the label is
        ' the bare header text with no marker.
        Dim sortDirection As SortOrder = My.Forms.Form2.DataGridView1.Columns(col.Index).HeaderCell.SortGlyphDirection
        If sortDirection = SortOrder.Ascending Then
            sortLabel &= "(昇順)"
        ElseIf sortDirection = SortOrder.Descending Then
            sortLabel &= "(降順)"
        End If

        Try
            ' Removing the slashes turns a masked date into a yyyymmdd integer, so "2024/03/15"
            ' becomes 20240315 and plain integer comparison orders dates correctly. Int32.Parse
            ' throws on empty or non-digit text, and the Catch below treats that as the same input
            ' error.
            startDate = (Int32.Parse(Me.MaskedTextBox1.Text.Replace("/", String.Empty)))
            endDate = (Int32.Parse(Me.MaskedTextBox2.Text.Replace("/", String.Empty)))
            ' With start 20240101 and end 20231231 the range fails because end < start. Any date
            ' before 19900101 also fails.
            If endDate < startDate Or startDate < 19900101 Or endDate < 19900101 Then
                Me.Panel1.Visible = False
                _cachedCount = 0
                Call MessageBox.Show("入力チェックエラー", "CyteVo")
                Exit Sub
            End If
        Catch
            ' A parse failure takes the same exit as a failed range check.
            Me.Panel1.Visible = False
            _cachedCount = 0
            Call MessageBox.Show("入力チェックエラー", "CyteVo")
            Exit Sub
        End Try

        ' dateColumnNumber is the 1-based position of the ComboBox1 text in _optionButtons(0..8), and the last
        ' match wins. 0 means no match, so the filter falls back to column A9.
        Dim dateColumnNumber As Integer = 0
        For CZA7 As Integer = 0 To 8
            If Me.ComboBox1.Text = _optionButtons(CZA7) Then
                dateColumnNumber = CZA7 + 1
            End If
        Next

        Dim savePath As String = String.Empty

        sfd = New SaveFileDialog()

        ' RadioButton4's caption is used both as the file-type label in the dialog filter and as
        ' the name in the completion message.
        exportName = Me.RadioButton4.Text

        sfd.FileName = "ミニチュアフェア（ブランド表）顧客リスト" & sortLabel & ".csv"
        sfd.Filter = exportName & "(*.csv)|*.csv"
        ' When NA104 is empty the dialog opens on H:\. Otherwise it reuses the folder stored after
        ' the previous export.
        If Me.GarvetecDatasDataSet.GetCurrencyTable().Rows(0)("NA104") = String.Empty Then

            sfd.InitialDirectory = "H:\"

        Else
            sfd.InitialDirectory = CStr(Me.GarvetecDatasDataSet.GetCurrencyTable().Rows(0)("NA104"))
        End If

        sfd.Title = "CSV出力先フォルダを選択してください"
        sfd.RestoreDirectory = False
        sfd.OverwritePrompt = True
        sfd.CheckPathExists = True

        ' On OK the chosen folder is written back into NA104 of the in-memory table, which is what
        ' lets the next export start there. Nothing in this handler saves the dataset itself.
        If sfd.ShowDialog() = DialogResult.OK Then
            '新しいファイルのパス
            savePath = sfd.FileName
            'フォルダのパス
            Me.GarvetecDatasDataSet.GetCurrencyTable().Rows(0)("NA104") = IO.Path.GetDirectoryName(savePath)
        Else
            ' Cancelling aborts with the same cleanup as an input error, but shows no message.
            Me.Panel1.Visible = False
            _cachedCount = 0
            Exit Sub
        End If


        ' The header starts with these StringTable entries concatenated in this order. No
        ' separators are added between them here.
        Dim csvl As String = String.Empty
        csvl &= StringTable.GetString(1992040121)
        csvl &= StringTable.GetString(1992032620)
        csvl &= StringTable.GetString(1992032640)
        csvl &= StringTable.GetString(1992032627)
        csvl &= StringTable.GetString(1992032524)
        csvl &= StringTable.GetString(1992040264)
        csvl &= StringTable.GetString(1992040285)
        csvl &= StringTable.GetString(1992040300)
        csvl &= StringTable.GetString(1992040307)
        csvl &= StringTable.GetString(1992040194)
        csvl &= StringTable.GetString(1992040211)
        csvl &= StringTable.GetString(1992040236)
        csvl &= StringTable.GetString(1992037195)
        csvl &= StringTable.GetString(1992037188)
        csvl &= StringTable.GetString(1992037205)
        csvl &= StringTable.GetString(1992040394)
        csvl &= StringTable.GetString(1992040409)
        csvl &= StringTable.GetString(1992036931)
        csvl &= StringTable.GetString(1992036387)
        csvl &= StringTable.GetString(1992036412)
        csvl &= StringTable.GetString(1992037222)
        csvl &= StringTable.GetString(1992040443)
        csvl &= StringTable.GetString(1992040330)
        csvl &= StringTable.GetString(1992040324)
        csvl &= StringTable.GetString(1992037239)
        csvl &= StringTable.GetString(1992036963)
        csvl &= StringTable.GetString(1992037146)
        csvl &= StringTable.GetString(1992037161)
        csvl &= StringTable.GetString(1992037180)
        csvl &= StringTable.GetString(1992036923)
        csvl &= StringTable.GetString(1992036679)


        ' Six more header cells come from the first auction-table row, columns A1061 to A1066,
        ' each followed by "回目,". The fixed "7回目" then ends the line with no trailing comma before
        ' the CRLF.
        For CZA15 As Integer = 1 To 6
            csvl += Me.GarvetecDatasDataSet.GetAuctionTable().Rows(0)("A106" & CZA15.ToString()) + "回目,"
        Next
        csvl &= "7回目"
        csvl &= Microsoft.VisualBasic.vbCrLf

        ' includeMark acts as the row's include flag. Only the value "通常顧客" means the row is written.
        Dim includeMark As String = "顧客No.""合計"""
        ' Rows are visited by index, so they are read in the grid's current display order.
        For GO6 As Integer = 0 To My.Forms.Form2.DataGridView1.Rows.Count - 1
            Dim rowDateNumber As Integer
            ' When the ComboBox text matched an option, the row date is read from column "A" plus
            ' that number plus a StringTable suffix. Otherwise it is read from A9.
            If dateColumnNumber > 0 Then
                Dim rowDateText As Object = My.Forms.Form2.DataGridView1("A" + dateColumnNumber.ToString() + StringTable.GetString(1992041819), GO6).Value.ToString.Replace("/", String.Empty)
                If rowDateText = String.Empty Then
                    rowDateNumber = 0
                Else
                    ' rowDateText is an Object, so this assignment converts the slash-free text to
                    ' an Integer at run time. For example, "2024/03/15" becomes 20240315.
                    rowDateNumber = rowDateText
                End If
            Else
                ' Val reads leading digits and returns 0 for an empty string, so a blank A9 gives
                ' 0. Because the start date is at least 19900101, a row whose date number is 0
                ' from either branch never falls in the range.
                rowDateNumber = Val(My.Forms.Form2.DataGridView1("A9", GO6).Value.ToString.Replace("/", String.Empty))
            End If
            If startDate <= rowDateNumber And rowDateNumber <= endDate Then

                If IsDBNull(Me.TextBox1.Text) = True Then
                    Me.TextBox1.Text = String.Empty
                End If
                ' With TextBox1 empty, every in-range row becomes a candidate. Otherwise a row
                ' needs TextBox1's text to occur somewhere in its A3 value.
                If Me.TextBox1.Text <> String.Empty Then
                    Dim matchIndex As Object = My.Forms.Form2.DataGridView1("A3", GO6).Value.indexOf(Me.TextBox1.Text)
                    If matchIndex > -1 Then
                        includeMark = "通常顧客"
                    End If
                Else
                    includeMark = "通常顧客"
                End If

            End If

            ' The check boxes form an OR filter. The mark is reset, and the row survives only if
            ' CheckBox10 is checked, or if at least one checked box among CheckBox1 to CheckBox9
            ' has a non-null, non-empty value in its matching ｶｽﾀﾑ column. With no box checked,
            ' the row is dropped. Example: with CheckBox2 and CheckBox5 checked, ｶｽﾀﾑ2 empty and
            ' ｶｽﾀﾑ5 holding "A", the row is kept.
            If includeMark = "通常顧客" Then
                includeMark = "顧客No.""合計"""
                If CheckBox1.Checked = True Then
                    If IsDBNull(My.Forms.Form2.DataGridView1("ｶｽﾀﾑ1", GO6).Value) = True Then
                    Else
                        If My.Forms.Form2.DataGridView1("ｶｽﾀﾑ1", GO6).Value.ToString() <> String.Empty Then
                            includeMark = "通常顧客"
                        End If
                    End If
                End If
                If CheckBox2.Checked = True Then
                    If IsDBNull(My.Forms.Form2.DataGridView1("ｶｽﾀﾑ2", GO6).Value) = True Then
                    Else
                        If My.Forms.Form2.DataGridView1("ｶｽﾀﾑ2", GO6).Value.ToString() <> String.Empty Then
                            includeMark = "通常顧客"
                        End If
                    End If
                End If
                If CheckBox3.Checked = True Then
                    If IsDBNull(My.Forms.Form2.DataGridView1("ｶｽﾀﾑ3", GO6).Value) = True Then
                    Else
                        If My.Forms.Form2.DataGridView1("ｶｽﾀﾑ3", GO6).Value.ToString() <> String.Empty Then
                            includeMark = "通常顧客"
                        End If
                    End If
                End If
                If CheckBox4.Checked = True Then
                    If IsDBNull(My.Forms.Form2.DataGridView1("ｶｽﾀﾑ4", GO6).Value) = True Then
                    Else
                        If My.Forms.Form2.DataGridView1("ｶｽﾀﾑ4", GO6).Value.ToString() <> String.Empty Then
                            includeMark = "通常顧客"
                        End If
                    End If
                End If
                If CheckBox5.Checked = True Then
                    If IsDBNull(My.Forms.Form2.DataGridView1("ｶｽﾀﾑ5", GO6).Value) = True Then
                    Else
                        If My.Forms.Form2.DataGridView1("ｶｽﾀﾑ5", GO6).Value.ToString() <> String.Empty Then
                            includeMark = "通常顧客"
                        End If
                    End If
                End If
                If CheckBox6.Checked = True Then
                    If IsDBNull(My.Forms.Form2.DataGridView1("ｶｽﾀﾑ6", GO6).Value) = True Then
                    Else
                        If My.Forms.Form2.DataGridView1("ｶｽﾀﾑ6", GO6).Value.ToString() <> String.Empty Then
                            includeMark = "通常顧客"
                        End If
                    End If
                End If
                If CheckBox7.Checked = True Then
                    If IsDBNull(My.Forms.Form2.DataGridView1("ｶｽﾀﾑ7", GO6).Value) = True Then
                    Else
                        If My.Forms.Form2.DataGridView1("ｶｽﾀﾑ7", GO6).Value.ToString() <> String.Empty Then
                            includeMark = "通常顧客"
                        End If
                    End If
                End If
                If CheckBox8.Checked = True Then
                    If IsDBNull(My.Forms.Form2.DataGridView1("ｶｽﾀﾑ8", GO6).Value) = True Then
                    Else
                        If My.Forms.Form2.DataGridView1("ｶｽﾀﾑ8", GO6).Value.ToString() <> String.Empty Then
                            includeMark = "通常顧客"
                        End If
                    End If
                End If
                If CheckBox9.Checked = True Then
                    If IsDBNull(My.Forms.Form2.DataGridView1("ｶｽﾀﾑ9", GO6).Value) = True Then
                    Else
                        If My.Forms.Form2.DataGridView1("ｶｽﾀﾑ9", GO6).Value.ToString() <> String.Empty Then
                            includeMark = "通常顧客"
                        End If
                    End If
                End If
                ' CheckBox10 keeps every row that passed the date and text tests, whatever its
                ' ｶｽﾀﾑ columns hold.
                If CheckBox10.Checked = True Then
                    includeMark = "通常顧客"
                End If
            End If

            If includeMark = "通常顧客" Then


                ' The first field is written without quotes. Every later field is preceded by a
                ' comma and wrapped in double quotes.
                csvl &= My.Forms.Form2.DataGridView1(StringTable.GetString(1992068007), GO6).Value.ToString()
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("会員番号", GO6).Value.ToString() & """"
                ' A9 and A2 share one quoted field, joined by an apostrophe.
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("A9", GO6).Value.ToString() & "'" & My.Forms.Form2.DataGridView1("A2", GO6).Value.ToString() & """"
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("A8", GO6).Value.ToString() & """"
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("W26", GO6).Value.ToString() & """"
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("W16", GO6).Value.ToString() & """"
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("W12", GO6).Value.ToString() & """"
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("W10", GO6).Value.ToString() & """"
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("W20", GO6).Value.ToString() & """"
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("A1", GO6).Value.ToString() & """"
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("A4", GO6).Value.ToString() & """"
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("A5", GO6).Value.ToString() & """"


                ' Line breaks are flattened so a value cannot split the CSV line. CRLF pairs
                ' become an apostrophe first, then any lone CR or LF left over becomes a space;
                ' doing the pairs first keeps each CRLF from turning into two spaces. The
                ' flattened A18 value is written whole, then split at 16 characters. A
                ' 20-character value gives parts of 16 and 4, and one of 16 or fewer leaves the
                ' second part empty.
                Dim fieldText As String = My.Forms.Form2.DataGridView1("A18", GO6).Value.ToString().Replace(vbCrLf, "'").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                Dim firstPart As String = String.Empty
                Dim secondPart As String = String.Empty
                Dim fieldLength As Integer = fieldText.Length
                If fieldLength > 16 Then
                    firstPart = fieldText.Substring(0, 16)
                    secondPart = fieldText.Substring(16, fieldLength - 16)
                Else
                    firstPart = fieldText
                End If
                csvl = csvl & ",""" & fieldText & """"
                csvl = csvl & ",""" & firstPart & """"
                csvl = csvl & ",""" & secondPart & """"


                ' These two columns are flattened the same way but written unsplit.
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1(StringTable.GetString(1992065526), GO6).Value.ToString().Replace(vbCrLf, "'").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & """"
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1(StringTable.GetString(1992065461), GO6).Value.ToString().Replace(vbCrLf, "'").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & """"


                fieldText = My.Forms.Form2.DataGridView1(StringTable.GetString(1992065652), GO6).Value.ToString().Replace(vbCrLf, "'").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                firstPart = String.Empty
                secondPart = String.Empty
                Dim thirdPart As String = String.Empty
                fieldLength = fieldText.Length
                ' This value is split into up to three 16-character parts. A 40-character value
                ' gives 16, 16 and the remaining 8. A 20-character value gives 16 and 4, with an
                ' empty third part.
                If fieldLength > 16 Then
                    firstPart = fieldText.Substring(0, 16)
                    secondPart = fieldText.Substring(16, fieldLength - 16)
                    fieldLength = secondPart.Length
                    If fieldLength > 16 Then
                        fieldText = secondPart
                        secondPart = fieldText.Substring(0, 16)
                        thirdPart = fieldText.Substring(16, fieldLength - 16)
                    End If
                Else
                    firstPart = fieldText
                End If
                csvl = csvl & ",""" & fieldText & """"
                csvl = csvl & ",""" & firstPart & """"
                csvl = csvl & ",""" & secondPart & """"
                csvl = csvl & ",""" & thirdPart & """"


                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("Z7", GO6).Value.ToString().Replace(vbCrLf, "'").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & """"
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("住所1", GO6).Value.ToString().Replace(vbCrLf, "'").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & """"
                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("住所2", GO6).Value.ToString().Replace(vbCrLf, "'").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & """"
                ' W8 is compared by its string form, so a Boolean True matches "True". Any other
                ' value, including DBNull, writes DM要.
                If My.Forms.Form2.DataGridView1("W8", GO6).Value.ToString() = "True" Then
                    csvl &= ",DM不要"
                Else
                    csvl &= ",DM要"
                End If

                ' The member number is written a second time, after a StringTable prefix and
                ' followed by a closing quote.
                csvl = csvl & StringTable.GetString(1992037089) & My.Forms.Form2.DataGridView1("会員番号", GO6).Value.ToString() & """"

                If My.Forms.Form2.DataGridView1("A7", GO6).Value.ToString() = "True" Then
                    csvl &= ",有効"
                Else
                    csvl &= ",無効"
                End If

                ' W2 takes priority, so a row with both W2 and W70 true is written as 既存顧客.
                If My.Forms.Form2.DataGridView1("W2", GO6).Value.ToString() = "True" Then
                    csvl &= ",既存顧客"
                Else
                    If My.Forms.Form2.DataGridView1("W70", GO6).Value.ToString() = "True" Then
                        csvl &= ",要注意"
                    Else
                        csvl &= ",通常"
                    End If
                End If

                Dim tradeDateText As String = My.Forms.Form2.DataGridView1("W62", GO6).Value.ToString().Replace(vbCrLf, "'").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                ' Locale 1041 with VbStrConv.Narrow turns full-width characters into half-width
                ' ones. This lets full-width slashes and dots match the plain-character tests
                ' below.
                tradeDateText = StrConv(tradeDateText, VbStrConv.Narrow, 1041) '全て半角に

                Try

                    ' Only text containing the StringTable marker, a slash or a dot is treated as
                    ' a date. Anything else is written as it stands.
                    If ((tradeDateText.IndexOf(StringTable.GetString(1992041851)) > -1) Or (tradeDateText.IndexOf("/") > -1)) Or tradeDateText.IndexOf(".") > -1 Then

                        ' Because the two tests are joined by Or, parsing is skipped only when the
                        ' text contains both a colon and a comma.
                        If (tradeDateText.IndexOf(":") = -1) Or (tradeDateText.IndexOf(",") = -1) Then

                            Dim parsedDate As Date = Date.Parse(tradeDateText)
                            Dim currentDate As Date = Date.Now
                            Dim currentYear As String = currentDate.ToString("yy")
                            Dim parsedYear As String = parsedDate.ToString("yy")
                            ' The year moves forward by one only when the current year ends in 00
                            ' and the parsed year ends in 99. The result is then reformatted, so
                            ' "2023/4/5" becomes "2023/04/05".
                            If currentYear = "00" And parsedYear = "99" Then
                                parsedDate = parsedDate.AddYears(1)
                            End If
                            tradeDateText = parsedDate.ToString("yyyy/MM/dd")

                        End If

                    End If


                Catch ex As Exception
                    ' On a parse failure the message names the row by its A18 value. The
                    ' flattened, half-width text is still written unchanged below.
                    MessageBox.Show(My.Forms.Form2.DataGridView1("A18", GO6).Value + "の取引日が変換出来ませんでした。" + vbCrLf + "後ほど手作業で日付入力してください。")
                End Try

                csvl = csvl & ",""" & tradeDateText & """"

                ' _cachedText is a field, so ParseResponse is called with it already holding this
                ' row's flattened A14 value. The replacements below then act on whatever
                ' _cachedText holds after that call.
                _cachedText = My.Forms.Form2.DataGridView1("A14", GO6).Value.ToString().Replace(vbCrLf, "'").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)

                ParseResponse()

                ' The replacements run in this order, so each pattern sees text already changed by
                ' the earlier ones, and reordering them can change the output.
                _cachedText = _cachedText.Replace(StringTable.GetString(1992044448), "99")
                _cachedText = _cachedText.Replace(StringTable.GetString(1992041949), "99")
                _cachedText = _cachedText.Replace(StringTable.GetString(1992036817), "99")
                _cachedText = _cachedText.Replace(StringTable.GetString(1992047289), "00")
                _cachedText = _cachedText.Replace(StringTable.GetString(1992047286), StringTable.GetString(1992219860))
                _cachedText = _cachedText.Replace(StringTable.GetString(1992047427), StringTable.GetString(1992219898))
                _cachedText = _cachedText.Replace(StringTable.GetString(1992047448), StringTable.GetString(1992219784))
                _cachedText = _cachedText.Replace(StringTable.GetString(1992037361), StringTable.GetString(1992219783))
                _cachedText = _cachedText.Replace(StringTable.GetString(1992037262), StringTable.GetString(1992037275))
                csvl += ",""" + _cachedText + """"

                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("W47", GO6).Value.ToString() & """"

                ' Six fields come from columns W411 to W416, each name followed by the same
                ' StringTable suffix used for the date column.
                For CZA2 As Integer = 1 To 6
                    csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("W41" + CZA2.ToString() + StringTable.GetString(1992041819), GO6).Value.ToString().Replace(vbCrLf, "'").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & """"
                Next

                csvl = csvl & ",""" & My.Forms.Form2.DataGridView1("W73", GO6).Value.ToString().Replace(vbCrLf, "'").Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & """"
                csvl &= Microsoft.VisualBasic.vbCrLf
            End If

            ' Without this reset, an included row would leave the mark set, and the next row would
            ' be written even if it fell outside the date range.
            includeMark = "顧客No.""合計"""

        Next

        Try
            Dim load_file As String = savePath
            ' Passing False makes the writer replace any existing file; the dialog has already
            ' asked before overwriting. The whole text is written in a single call.
            Dim Sw As New StreamWriter(savePath, False, System.Text.Encoding.GetEncoding("Shift_JIS"))

            Sw.Write(csvl)

            '閉じる
            Sw.Close()
            ' The sound file path is built from Form1.CurrantDIR. If playing it throws, the Catch
            ' reports it like a write failure even though the file was already closed.
            My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR + "\SE\seikomi.wav", AudioPlayMode.Background)
            MessageBox.Show(exportName + "の出力が正常に終了しました。", "完了")
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "顧客リスト出力失敗")
        End Try

        ' This is reached after both success and the Catch, so the form also closes when writing
        ' failed. In that case the message box is the only report of the error.
        Me.Panel1.Visible = False

        Me.Close()
    End Sub

End Class
