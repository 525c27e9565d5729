' Exports the rows of Form1's grid to a CSV file the user chooses, keeping only rows that pass a
' date range, an optional text match and a set of check-box conditions. The button handler first
' checks the two date boxes and uses the combo box to pick which grid column gives each row's
' date. It then asks for a file name, starting in the folder stored in the country table, and
' builds the whole file as one string: a header line, then one line per kept row. Each row's
' fields come from named grid columns. Line breaks are flattened, long address texts are cut into
' 16-character pieces, a date field is normalised, and one free-text field goes through
' ParseResult and a fixed chain of replacements. Panel1 is visible while the export runs and
' hidden on every exit path.
Option Explicit On
Option Strict Off
Imports System.Data.OleDb
Imports System.IO
Imports System.Text


Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    Private Sub ExportGridToFile2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' Panel1 stays visible for the whole export. Every early exit below hides it again and
        ' resets _counter to 0, so any new exit path must do the same.
        Panel1.Visible = True

        Dim j As Integer
        Dim i As Integer
        Dim toDate As Integer
        Dim fromDate As Integer
        Dim RowIndex As Integer = 0
        Dim myColumn As Integer
        Dim SendTo As String = String.Empty

        ' Form1's grid must be sorted by a column here, because SortedColumn is read outside any
        ' Try. Its header text, plus a suffix for the sort direction, becomes part of the
        ' suggested file name.
        Dim sd4 As String = My.Forms.Form1.Datagridview1.SortedColumn.HeaderText
        Dim dataGridViewColumn1 As DataGridViewColumn = My.Forms.Form1.Datagridview1.SortedColumn
        Dim sortOrder1 As SortOrder = My.Forms.Form1.Datagridview1.Columns(dataGridViewColumn1.Index).HeaderCell.SortGlyphDirection
        ' A glyph direction of None adds no suffix, so the file name then carries only the header
        ' text.
        If sortOrder1 = sortOrder1.Ascending Then
            sd4 = sd4 + "（昇順）"
        ElseIf sortOrder1 = sortOrder1.Descending Then
            sd4 = sd4 + "（降順）"
        End If


        Try
            ' The masked text loses its dashes, so the date is parsed as one integer of the form
            ' yyyyMMdd. Because of this, comparing the integers orders the dates the same way the
            ' calendar does.
            fromDate = Integer.Parse(MaskedTextBox1.Text.Replace("-", String.Empty))
            toDate = Integer.Parse(MaskedTextBox2.Text.Replace("-", String.Empty))


            ' Both bounds must be at or after 19900101, and the end must not come before the
            ' start. Equal bounds are accepted and select a single day.
            If toDate < fromDate Or fromDate < 19900101 Or toDate < 19900101 Then
                Panel1.Visible = False
                _counter = 0
                MessageBox.Show("更新日は1990年以降の半角数字を入力してください。", "入力エラー")
                Exit Sub
            End If

        Catch ex As Exception
            Panel1.Visible = False
            _counter = 0
            MessageBox.Show("更新日は1990年以降の半角数字を入力してください。", "入力エラー")
            Exit Sub

        End Try

        ' Compares the combo box text against the nine cached values and maps a match at index i
        ' to RowIndex i + 1. If several values match, the last one wins. If none match, RowIndex
        ' stays 0 and the loop further down falls back to a fixed date column.
        For i = 0 To 8
            If ComboBox1.Text = _cachedValues(i) Then
                RowIndex = i + 1
            End If
        Next

        Dim Filename As String = String.Empty


        Dim saveFileDialog1 As New SaveFileDialog()

        ' The radio button's caption labels both the file-type filter and the completion message.
        SendTo = RadioButton4.Text


        saveFileDialog1.FileName = "SenDEXL_EC_KANRI_" + sd4 + ".csv"
        saveFileDialog1.Filter = SendTo + "CSV(*.csv)|*.csv"
        ' Row 0 of the country table remembers the last export folder. If it is empty, the dialog
        ' opens at the C drive root.
        If GarvetecDatasDataSet.GetCountryTable().Rows(0)("CurrantDIR") = String.Empty Then
            saveFileDialog1.InitialDirectory = "C:\"
        Else
            saveFileDialog1.InitialDirectory = GarvetecDatasDataSet.GetCountryTable().Rows(0)("CurrantDIR")
        End If

        saveFileDialog1.Title = "新しいファイルを開く"
        saveFileDialog1.RestoreDirectory = False
        saveFileDialog1.OverwritePrompt = True
        saveFileDialog1.CheckPathExists = True

        If saveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Filename = saveFileDialog1.FileName
            ' Only a confirmed choice updates the remembered folder, so the next export starts
            ' where this one was saved.
            GarvetecDatasDataSet.GetCountryTable().Rows(0)("CurrantDIR") = Path.GetDirectoryName(Filename)
        Else
            ' Cancelling the dialog is treated like the input errors above: the panel is hidden,
            ' the counter is reset and nothing is written.
            Panel1.Visible = False
            _counter = 0
            Exit Sub
        End If

        Dim SendStr As String = String.Empty


        ' The header line is built from fixed StringTable pieces, then six names taken from the
        ' auction table, then a closing piece and a line break.
        SendStr += StringTable.GetString(1992040121)
        SendStr += StringTable.GetString(1992032620)
        SendStr += StringTable.GetString(1992032640)
        SendStr += StringTable.GetString(1992032627)
        SendStr += StringTable.GetString(1992032524)
        SendStr += StringTable.GetString(1992040264)
        SendStr += StringTable.GetString(1992040285)
        SendStr += StringTable.GetString(1992040300)
        SendStr += StringTable.GetString(1992040307)
        SendStr += StringTable.GetString(1992040194)
        SendStr += StringTable.GetString(1992040211)
        SendStr += StringTable.GetString(1992040236)
        SendStr += StringTable.GetString(1992037195)
        SendStr += StringTable.GetString(1992037188)
        SendStr += StringTable.GetString(1992037205)
        SendStr += StringTable.GetString(1992040394)
        SendStr += StringTable.GetString(1992040409)
        SendStr += StringTable.GetString(1992036931)
        SendStr += StringTable.GetString(1992036387)
        SendStr += StringTable.GetString(1992036412)
        SendStr += StringTable.GetString(1992037222)
        SendStr += StringTable.GetString(1992040443)
        SendStr += StringTable.GetString(1992040330)
        SendStr += StringTable.GetString(1992040324)
        SendStr += StringTable.GetString(1992037239)
        SendStr += StringTable.GetString(1992036963)
        SendStr += StringTable.GetString(1992037146)
        SendStr += StringTable.GetString(1992037161)
        SendStr += StringTable.GetString(1992037180)
        SendStr += StringTable.GetString(1992036923)
        SendStr += StringTable.GetString(1992036679)
        ' These six header entries come from Column1 to Column6 of row 0 in the auction table. The
        ' per-row loop further down emits exactly six matching values, so header and data stay
        ' aligned.
        For myColumn = 1 To 6
            SendStr += GarvetecDatasDataSet.GetAuctionTable().Rows(0)("Column" + myColumn.ToString) + StringTable.GetString(1992086016)
        Next
        SendStr += StringTable.GetString(1992179045)
        SendStr += vbCrLf

        ' myFlag switches between two StringTable values: this one means "not selected", and the
        ' one from 1992036716 means "selected". A row is written only if the flag holds the
        ' selected value once every filter has run.
        Dim myFlag As String = StringTable.GetString(1992036694)

        For j = 0 To My.Forms.Form1.Datagridview1.Rows.Count - 1
            Dim Kaijyotesuryo As Integer
            ' With a combo box match, the date comes from the grid column named by the prefix,
            ' RowIndex and suffix. An empty cell counts as 0, which always falls below the range,
            ' and any other text goes to CInt. Without a match, Val reads the fixed column; it
            ' returns 0 for text that does not start with a number.
            If RowIndex > 0 Then
                Dim myValue As Object = My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992035024) + RowIndex.ToString + StringTable.GetString(1992090612), j).Value.ToString.Replace("-", String.Empty)
                If myValue = String.Empty Then
                    Kaijyotesuryo = 0
                Else
                    Kaijyotesuryo = CInt(myValue)
                End If
            Else
                Kaijyotesuryo = Val(My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992070874), j).Value.ToString.Replace("-", String.Empty))
            End If
            ' Rows whose date is outside the inclusive range never set the flag, so later checks
            ' cannot select them.
            If fromDate <= Kaijyotesuryo And Kaijyotesuryo <= toDate Then

                If IsDBNull(TextBox1.Text) Then
                    TextBox1.Text = String.Empty
                End If

                ' With TextBox1 filled, the row is selected only if its text column contains the
                ' entered text as a substring. With TextBox1 empty, every row in the date range is
                ' selected.
                If TextBox1.Text <> String.Empty Then

                    If My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992093544), j).Value.IndexOf(TextBox1.Text) > -1 Then
                        myFlag = StringTable.GetString(1992036716)
                    End If


                Else
                    myFlag = StringTable.GetString(1992036716)

                End If

            End If

            ' Once a row passes the date and text filters, the flag is cleared again. The row is
            ' then kept only if at least one checked box is satisfied. This means a row with none
            ' of CheckBox1 to CheckBox10 checked is always dropped.
            If myFlag = StringTable.GetString(1992036716) Then


                myFlag = StringTable.GetString(1992036694)
                ' CheckBox1 to CheckBox9 each need their own grid column to be neither DBNull nor
                ' empty. The conditions are combined with OR, so any single satisfied box is
                ' enough.
                If CheckBox1.Checked = True Then
                    If Not IsDBNull(My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091761), j).Value) Then
                        If My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091761), j).Value.ToString <> String.Empty Then
                            myFlag = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox2.Checked = True Then
                    If Not IsDBNull(My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091691), j).Value) Then
                        If My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091691), j).Value.ToString <> String.Empty Then
                            myFlag = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox3.Checked = True Then
                    If Not IsDBNull(My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091853), j).Value) Then
                        If My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091853), j).Value.ToString <> String.Empty Then
                            myFlag = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox4.Checked = True Then
                    If Not IsDBNull(My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091879), j).Value) Then
                        If My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091879), j).Value.ToString <> String.Empty Then
                            myFlag = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox5.Checked = True Then
                    If Not IsDBNull(My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091801), j).Value) Then
                        If My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091801), j).Value.ToString <> String.Empty Then
                            myFlag = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox6.Checked = True Then
                    If Not IsDBNull(My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091827), j).Value) Then
                        If My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091827), j).Value.ToString <> String.Empty Then
                            myFlag = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox7.Checked = True Then
                    If Not IsDBNull(My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091989), j).Value) Then
                        If My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091989), j).Value.ToString <> String.Empty Then
                            myFlag = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox8.Checked = True Then
                    If Not IsDBNull(My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091919), j).Value) Then
                        If My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091919), j).Value.ToString <> String.Empty Then
                            myFlag = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox9.Checked = True Then
                    If Not IsDBNull(My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091937), j).Value) Then
                        If My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992091937), j).Value.ToString <> String.Empty Then
                            myFlag = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                ' CheckBox10 has no column condition: when it is checked, every row that got this
                ' far is selected.
                If CheckBox10.Checked = True Then
                    myFlag = StringTable.GetString(1992036716)
                End If

            End If

            If myFlag = StringTable.GetString(1992036716) Then
                ' The first field is appended bare. Each later field is wrapped between the same
                ' two StringTable strings, which keeps the field layout of every data line
                ' consistent.
                SendStr += My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992070693), j).Value.ToString
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992092123), j).Value.ToString + StringTable.GetString(1992042030)
                ' This field joins two grid columns with the same StringTable string that also
                ' replaces CRLF pairs in the flattened text fields.
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992070874), j).Value.ToString + StringTable.GetString(1992044262) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992070811), j).Value.ToString + StringTable.GetString(1992042030)


                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992070917), j).Value.ToString + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992092375), j).Value.ToString + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992071108), j).Value.ToString + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992092253), j).Value.ToString + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992092178), j).Value.ToString + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992093227), j).Value.ToString + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992093416), j).Value.ToString + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992090255), j).Value.ToString + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992093359), j).Value.ToString + StringTable.GetString(1992042030)
                ' Replacing CRLF before lone CR and lone LF turns a Windows line break into one
                ' replacement string instead of two spaces. Any leftover break becomes a space, so
                ' a field can never break the one-line-per-row layout.
                Dim myAdress As String = My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992071088), j).Value.ToString.Replace(vbCrLf, StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c)

                Dim myAdressA1 As String = String.Empty
                Dim myAdressA2 As String = String.Empty
                Dim myKensu As Integer = myAdress.Length

                ' The first address is written three times: in full, as its first 16 characters,
                ' and as the rest. For example, a 40-character address gives 16 and 24 characters,
                ' while a 10-character one gives the full text and an empty remainder.
                If myKensu > 16 Then
                    myAdressA1 = myAdress.Substring(0, 16)
                    myAdressA2 = myAdress.Substring(16, (myKensu - 16))
                Else
                    myAdressA1 = myAdress
                End If

                SendStr += StringTable.GetString(1992032663) + myAdress + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + myAdressA1 + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + myAdressA2 + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992092927), j).Value.ToString.Replace(vbCrLf, StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992092860), j).Value.ToString.Replace(vbCrLf, StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)


                ' The second address is split into up to three pieces instead. For example, 40
                ' characters give 16, 16 and 8; 20 characters give 16, 4 and an empty third piece.
                myAdress = My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992093041), j).Value.ToString.Replace(vbCrLf, StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c)

                myAdressA1 = String.Empty
                myAdressA2 = String.Empty
                Dim myAdressA3 As String = String.Empty
                myKensu = myAdress.Length

                If myKensu > 16 Then
                    myAdressA1 = myAdress.Substring(0, 16)
                    myAdressA2 = myAdress.Substring(16, (myKensu - 16))

                    myKensu = myAdressA2.Length

                    If myKensu > 16 Then
                        Dim myAdressRest As String = myAdressA2
                        myAdressA2 = myAdressRest.Substring(0, 16)
                        myAdressA3 = myAdressRest.Substring(16, (myKensu - 16))

                    End If
                Else
                    myAdressA1 = myAdress
                End If

                SendStr += StringTable.GetString(1992032663) + myAdress + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + myAdressA1 + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + myAdressA2 + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + myAdressA3 + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992092978), j).Value.ToString.Replace(vbCrLf, StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992039500), j).Value.ToString.Replace(vbCrLf, StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992093097), j).Value.ToString.Replace(vbCrLf, StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)


                ' Each of these flag columns is compared to one StringTable value, and a fixed
                ' string is appended for the match or for the other case. The third block tests
                ' two columns in order, so the first column wins when both match.
                If My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992090539), j).Value.ToString = StringTable.GetString(1992043723) Then
                    SendStr += StringTable.GetString(1992037325)
                Else
                    SendStr += StringTable.GetString(1992037099)
                End If
                ' The value from column 1992092123 is written a second time here, after its own
                ' fixed prefix.
                SendStr += StringTable.GetString(1992037089) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992092123), j).Value.ToString + StringTable.GetString(1992042030)

                If My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992090734), j).Value.ToString = StringTable.GetString(1992043723) Then
                    SendStr += StringTable.GetString(1992036640)
                Else
                    SendStr += StringTable.GetString(1992036638)
                End If


                If My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992090860), j).Value.ToString = StringTable.GetString(1992043723) Then
                    SendStr += StringTable.GetString(1992037336)
                ElseIf My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992090797), j).Value.ToString = StringTable.GetString(1992043723) Then
                    SendStr += StringTable.GetString(1992037355)
                Else
                    SendStr += StringTable.GetString(1992037350)
                End If


                Dim myJyuutyuubi As String = My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992093666), j).Value.ToString.Replace(vbCrLf, StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c)

                ' Converts full-width characters to half-width using the Japanese locale ID 1041,
                ' so the separator checks below also catch full-width input.
                myJyuutyuubi = StrConv(myJyuutyuubi, VbStrConv.Narrow, 1041)

                Try


                    ' Only text containing one of the three separators is treated as a date, and
                    ' it is skipped when both of the two other markers appear. Anything else
                    ' passes through unchanged.
                    If (myJyuutyuubi.IndexOf(StringTable.GetString(1992041851)) > -1) Or (myJyuutyuubi.IndexOf("-") > -1) Or (myJyuutyuubi.IndexOf(StringTable.GetString(1992041842)) > -1) Then


                        If myJyuutyuubi.IndexOf(StringTable.GetString(1992041737)) = -1 Or myJyuutyuubi.IndexOf(StringTable.GetString(1992041734)) = -1 Then
                            Dim myJyuutyuubiA2 As Date = DateTime.Parse(myJyuutyuubi)
                            Dim nowDate As Date = DateTime.Now
                            ' The current date and the parsed date are formatted with the same
                            ' pattern. When they equal two specific StringTable values, one year
                            ' is added to the parsed date before it is written in the output
                            ' format.
                            Dim myDate1 As String = nowDate.ToString(StringTable.GetString(1992041757))
                            Dim mySaiyoubi As String = myJyuutyuubiA2.ToString(StringTable.GetString(1992041757))

                            If myDate1 = StringTable.GetString(1992219846) And mySaiyoubi = StringTable.GetString(1992041748) Then
                                myJyuutyuubiA2 = myJyuutyuubiA2.AddYears(1)
                            End If
                            myJyuutyuubi = myJyuutyuubiA2.ToString(StringTable.GetString(1992043972))
                        End If

                    End If
                Catch ex As Exception
                    MessageBox.Show(My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992071088), j).Value + StringTable.GetString(1992037017) + vbCrLf + StringTable.GetString(1992037008))

                End Try

                SendStr += StringTable.GetString(1992032663) + myJyuutyuubi + StringTable.GetString(1992042030)

                ' _cellText is a form field shared with ParseResult. ParseResult runs while the
                ' field holds the flattened cell text, and whatever it leaves there goes through
                ' the replacements below.
                _cellText = My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992093607), j).Value.ToString.Replace(vbCrLf, StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c)

                ParseResult()

                ' These replacements run in a fixed order. Text produced by an earlier Replace can
                ' be matched by a later one, so reordering them can change the output.
                _cellText = _cellText.Replace(StringTable.GetString(1992044448), StringTable.GetString(1992041748))
                _cellText = _cellText.Replace(StringTable.GetString(1992041949), StringTable.GetString(1992041748))
                _cellText = _cellText.Replace(StringTable.GetString(1992036817), StringTable.GetString(1992041748))
                _cellText = _cellText.Replace(StringTable.GetString(1992047289), StringTable.GetString(1992219846))
                _cellText = _cellText.Replace(StringTable.GetString(1992047286), StringTable.GetString(1992219860))
                _cellText = _cellText.Replace(StringTable.GetString(1992047427), StringTable.GetString(1992219898))
                _cellText = _cellText.Replace(StringTable.GetString(1992047448), StringTable.GetString(1992219784))
                _cellText = _cellText.Replace(StringTable.GetString(1992037361), StringTable.GetString(1992219783))
                _cellText = _cellText.Replace(StringTable.GetString(1992037262), StringTable.GetString(1992037275))


                SendStr += StringTable.GetString(1992032663) + _cellText + StringTable.GetString(1992042030)


                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992089657), j).Value.ToString + StringTable.GetString(1992042030)

                ' Emits the six per-row values that line up with the six auction-table names in
                ' the header.
                For myColumn = 1 To 6
                    SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992041800) + myColumn.ToString + StringTable.GetString(1992090612), j).Value.ToString.Replace(vbCrLf, StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)
                Next
                SendStr += StringTable.GetString(1992032663) + My.Forms.Form1.Datagridview1.Item(StringTable.GetString(1992093290), j).Value.ToString.Replace(vbCrLf, StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)
                SendStr += vbCrLf


            End If
            ' The flag is cleared after every row, so a selection never carries over into the next
            ' row.
            myFlag = StringTable.GetString(1992036694)
        Next

        Try
            Dim filename1 As String = Filename

            ' Passing False overwrites any existing file, and the encoding is looked up by the
            ' name stored in StringTable. The whole file is written in one call from the
            ' accumulated string.
            Dim sw As New System.IO.StreamWriter(filename1, False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992086137)))
            sw.Write(SendStr)
            sw.Close()

            ' The sound file is looked up under Form1's CurrantDIR and played in the background,
            ' so the success message appears without waiting for it.
            My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR + StringTable.GetString(1992041203), AudioPlayMode.Background)

            MessageBox.Show(SendTo + StringTable.GetString(1992036814), StringTable.GetString(1992032845))

        Catch ex As Exception
            ' Any write or playback error shows the full exception text. Execution then continues,
            ' so the panel is hidden and the form closes whether the export succeeded or not.
            MessageBox.Show(ex.ToString, StringTable.GetString(1992032862))

        End Try

        Panel1.Visible = False

        ' The form closes after every attempt that reaches the write step.
        Me.Close()

    End Sub

End Class
