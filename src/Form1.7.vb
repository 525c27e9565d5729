' Reacts to a click on an ItemsGrid row by loading that row into the form's editors and
' recomputing its totals. OnGridCellClick stores the row index in dgvid, toggles controls from
' flag columns, reshapes the date and time text taken from columns chosen by the flag tables, then
' builds TextBox19 from columns 24 to 28 plus option values. UpdateTotalFromRows runs after
' TextBox19 changes and reads dgvid, so that field must already point at the clicked row. Edited
' text boxes are pushed back to their bound source with WriteValue.
Imports System.Text.RegularExpressions

Partial Public Class Form1
    Inherits Form

    Private Sub OnGridCellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ItemsGrid.CellClick


        ' Ignores clicks while Progress is 1, so rows are not loaded in the middle of that work.
        If Progress = 1 Then Exit Sub
        ' A click on a column header has no row (RowIndex -1).
        If ItemsGrid.RowCount = 0 Or e.RowIndex < 0 Then Exit Sub
        If NavimationSize = 1 Then
            PopulateListView()
        End If

        ' dgvid is shared state: UpdateTotalFromRows and the steps below index the grid with it,
        ' so it is set before any of them run.
        dgvid = e.RowIndex
        Dgv1RowSelecetIndex = e.RowIndex

        ComboBox06.Text = ItemsGrid.Item(1, dgvid).Value.ToString


        ServerCombo.Text = ItemsGrid.Item(37, dgvid).Value.ToString
        Dim pictureDir As String
        ' Thumbnail folder comes from the first vote table row, with HtmlPicDIR as fallback when
        ' that value is empty.
        pictureDir = GarvetecDatas.GetVoteTable().Rows(0)("htmpicdir").ToString
        If pictureDir = String.Empty Then pictureDir = HtmlPicDIR

        ' In edit mode every row's thumbnail cell (column 32) is reloaded from "<folder>\<column
        ' 33>_1.jfif"; a file that fails to load leaves the cell empty instead of stopping the
        ' loop.
        If _editMode = "1" Then
            For i = 0 To ItemsGrid.RowCount - 1
                Dim thumbnailPath As String = pictureDir + "\" + ItemsGrid.Item(33, i).Value + "_1.jfif"
                Try
                    ItemsGrid.Item(32, i).Value = New Bitmap(thumbnailPath)
                Catch ex As Exception
                    ItemsGrid.Item(32, i).Value = Nothing
                End Try

            Next
        End If

        If ItemsGrid.Item(37, e.RowIndex).Value.ToString = "고정" Then
            PictureBox1.Image = Image.FromFile("splash_logo.jpg")
        Else
            PictureBox1.Image = Nothing
        End If

        ' An empty column 43 shows StatusLabel3 and disables the search and refresh controls for
        ' this row.
        If ItemsGrid.Item(43, dgvid).Value = String.Empty Then

            StatusLabel3.Visible = True
            Button15.Enabled = False
            SearchButton.Enabled = False
            ComboBox1.Enabled = False
            RefreshButton2.Enabled = False

        Else
            StatusLabel3.Visible = False
            Button15.Enabled = True
            SearchButton.Enabled = True
            ComboBox1.Enabled = True
            RefreshButton2.Enabled = True

        End If

        Dim checkValue As Object
        checkValue = ItemsGrid.Item(44, dgvid).Value
        ' Only the exact value "0" in column 44 clears CheckBox3; anything else checks it.
        If checkValue = "0" Then
            CheckBox3.Checked = False
        Else
            CheckBox3.Checked = True
        End If


        Try


            ' For each of the six sizes flagged "1" in the category table, text boxes TextBox37 to
            ' TextBox42 are converted to narrow characters and written back to their binding.
            For i = 1 To 6
                If GarvetecDatas.GetCategoryTable().Rows(0)("size" & i.ToString) = "1" Then
                    Dim rbox As Control = OptionsGroup.Controls("TextBox" & (i + 36).ToString)
                    If rbox.Text.ToString <> String.Empty Then
                        rbox.Text = StrConv(rbox.Text, vbNarrow)
                        rbox.DataBindings.Item(0).WriteValue()
                    End If
                End If

            Next

            ' StepValues(j) takes the integer in the matching text box when the image table flags
            ' size j; unparsable text gives 0, an unflagged size gives 0, and an empty box leaves
            ' the old value. These values are replaced again further down.
            For j = 1 To 6
                If GarvetecDatas.GetImageTable().Rows(0)("size" & j.ToString) = "1" Then
                    Dim rbox1 As Control = OptionsGroup.Controls("TextBox" & (j + 36).ToString)
                    If rbox1.Text.ToString <> String.Empty Then
                        Try
                            rbox1.Text = Int32.Parse(rbox1.Text)
                            StepValues(j) = rbox1.Text
                        Catch ex As Exception
                            StepValues(j) = 0
                        End Try

                    End If
                Else
                    StepValues(j) = 0
                End If
            Next
        Catch ex As Exception
            MessageBox.Show("dgv1_CellClick 함수문제. CalcArray 정상인지 체크")
        End Try

        ' Overrides the ComboBox1 state set from column 43: it is enabled only while CheckBox3 is
        ' unchecked.
        If CheckBox3.Checked = False Then ComboBox1.Enabled = True Else ComboBox1.Enabled = False
        Dim anyReturnFlag As Integer = 0
        Try
            Dim returnRow = ItemsGrid.Rows(dgvid).Cells(0).Value
            ' If the id matches no row, the exception is swallowed, anyReturnFlag stays 0 and
            ' Button13 is hidden.
            Dim matchingRows = GarvetecDatas.GetReturnTable().Select("id = " & returnRow.ToString & "")
            ' Converts the matched DataRow into its index so the columns named "1" to "30" can be
            ' read by position.
            returnRow = GarvetecDatas.GetReturnTable().Rows.IndexOf(matchingRows(0))

            For j = 1 To 30
                ' Any "1" among return columns 1 to 30 is enough to show Button13.
                If GarvetecDatas.GetReturnTable().Rows(returnRow)(j.ToString) = "1" Then
                    anyReturnFlag = 1
                End If
            Next
        Catch ex As Exception

        End Try

        If anyReturnFlag = 1 Then Button13.Visible = True Else Button13.Visible = False


        If GarvetecDatas.GetRegionTable().Rows(0)("chanss") <> "0" Then
            ' Only the first column whose chan flag is set gets converted; Exit For below stops
            ' the loop even when parsing failed.
            For i As Integer = 1 To 6
                If GarvetecDatas.GetRegionTable().Rows(0)("chan" + (6 + i).ToString).ToString = "1" Then
                    Dim dateText = ItemsGrid.Item(6 + i, dgvid).Value.ToString
                    dateText = StrConv(dateText, vbNarrow, 1041)
                    Try


                        ' The text is parsed as a date only when it holds one of the marker
                        ' strings and lacks at least one of the other two markers; it is then
                        ' normalised to yyyy-MM-dd and shown in DatePicker01.
                        If dateText.IndexOf("면") > -1 Or dateText.IndexOf("안") > -1 Or dateText.IndexOf("exam") > -1 Then
                            If dateText.IndexOf("년") = -1 Or dateText.IndexOf("월") = -1 Then
                                Dim parsedDate = Date.Parse(dateText)
                                Dim currentDate = Date.Now
                                Dim currentYear As String = currentDate.ToString("yyyy")
                                Dim parsedYear As String = parsedDate.ToString("yyyy")
                                If currentYear = "1900" And parsedYear = "1900" Then
                                    parsedDate = parsedDate.AddYears(1)
                                End If
                                dateText = parsedDate.ToString("yyyy-MM-dd")
                                DatePicker01.Value = CDate(dateText)
                            End If
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ItemsGrid.Item(20, dgvid).Value.ToString + "은 날짜 환산이 안됩니다.")
                    End Try
                    Exit For
                End If
            Next
        End If

        If GarvetecDatas.GetRegionTable().Rows(0)("agechan") <> "0" Then
            ' Same first-flagged-column rule as the date step, here reading chan1 to chan6 and
            ' grid columns 7 to 12.
            For i As Integer = 1 To 6
                If GarvetecDatas.GetRegionTable().Rows(0)("chan" + i.ToString).ToString = "1" Then
                    Dim ageText = ItemsGrid.Item(6 + i, dgvid).Value.ToString

                    ageText = StrConv(ageText, vbNarrow, 1041)

                    Try

                        Dim startHour, endHour As String
                        startHour = String.Empty
                        endHour = String.Empty
                        ' Each marker plus the two characters after it is replaced by that number
                        ' plus 12, e.g. a marker then "03" becomes "15". Fewer than two characters
                        ' after the marker makes Substring throw, which lands in the message
                        ' below.
                        Do
                            If ageText.IndexOf("만") > -1 Then
                                Dim textLength As Integer = ageText.Length
                                Dim markerIndex As Integer = ageText.IndexOf("만", 0)
                                Dim hourText As String = ageText.Substring(markerIndex, 3)
                                hourText = (Int32.Parse(hourText.Replace("만", String.Empty)) + 12).ToString
                                ageText = hourText + ageText.Substring(markerIndex + 3, textLength - (markerIndex + 3))
                            Else
                                Exit Do
                            End If
                        Loop

                        ' A marker string sets a fixed label; otherwise only the digits are kept
                        ' and their count chooses the format.
                        If ageText.IndexOf("력") > -1 Then


                            ComboBox06.Text = "양력"
                            BirthTimeTextBox.Text = ComboBox06.Text
                            BirthTimeTextBox.DataBindings.Item(0).WriteValue()
                        ElseIf ageText.IndexOf("음") > -1 Then
                            ComboBox06.Text = "음력"
                            BirthTimeTextBox.Text = ComboBox06.Text
                            BirthTimeTextBox.DataBindings.Item(0).WriteValue()

                        ElseIf ageText.IndexOf("생") > -1 Then
                            ComboBox06.Text = "생력"
                            BirthTimeTextBox.Text = ComboBox06.Text
                            BirthTimeTextBox.DataBindings.Item(0).WriteValue()
                        Else
                            ageText = Regex.Replace(ageText, "\D", String.Empty)


                            Dim digitCount = ageText.Length
                            ' Two digits give a range: the start is the value itself for 15, 20,
                            ' 30, 34 and 35, otherwise value + 1, and the end is value + 2, with
                            ' 32 capped to 30. "14" gives "15-16", "20" gives "20-22", "30" gives
                            ' "30-30".
                            If digitCount = 2 Then
                                startHour = ageText
                                If startHour = "15" Or startHour = "20" Or startHour = "30" Or startHour = "34" Or startHour = "35" Then
                                Else
                                    startHour = (Int32.Parse(ageText) + 1).ToString
                                End If
                                endHour = (Int32.Parse(ageText) + 2).ToString
                                If endHour = "32" Then endHour = "30"
                                ComboBox06.Text = startHour + "-" + endHour + "시"
                                BirthTimeTextBox.Text = ComboBox06.Text
                                BirthTimeTextBox.DataBindings.Item(0).WriteValue()
                            ElseIf digitCount = 3 Then
                                ComboBox06.Text = "양력"
                                BirthTimeTextBox.Text = ComboBox06.Text
                                BirthTimeTextBox.DataBindings.Item(0).WriteValue()

                            ElseIf digitCount = 4 Then
                                startHour = ageText.Substring(0, 2)
                                endHour = ageText.Substring(2, 2)
                                ComboBox06.Text = startHour + "-" + endHour + "시"
                                BirthTimeTextBox.Text = ComboBox06.Text
                                BirthTimeTextBox.DataBindings.Item(0).WriteValue()

                            End If


                        End If

                    Catch ex As Exception
                        MessageBox.Show(ItemsGrid.Item(20, dgvid).Value.ToString + "은 나이 환산이 안됩니다.")
                    End Try

                    Exit For


                End If

            Next
        End If

        If ServerCombo.Visible Then
            LoadValueFromGrid()
        End If

        ' Columns 24 to 28 must hold integer text; a parse failure here is not caught and leaves
        ' the handler.
        Dim column24Value As Integer = Int32.Parse(CStr(ItemsGrid.Item(24, dgvid).Value))
        Dim column25Value As Integer = Int32.Parse(CStr(ItemsGrid.Item(25, dgvid).Value))
        Dim column26Value As Integer = Int32.Parse(CStr(ItemsGrid.Item(26, dgvid).Value))
        Dim column27Value As Integer = Int32.Parse(CStr(ItemsGrid.Item(27, dgvid).Value))
        Dim column28Value As Integer = Int32.Parse(CStr(ItemsGrid.Item(28, dgvid).Value))
        Dim optionTotal As Integer = 0

        For i = 1 To 6

            ' Option values are now read from grid columns 8 to 13, not the text boxes, and
            ' replace the StepValues set earlier. A cell with no digits is reset to 0 in the grid.
            If GarvetecDatas.GetImageTable().Rows(0)("size" & i.ToString) = "1" Then
                Dim optionText As String
                Try
                    optionText = ItemsGrid.Item(7 + i, dgvid).Value
                Catch ex As Exception
                    optionText = 0
                End Try

                optionText = Regex.Replace(optionText, "\D", String.Empty)
                If optionText = String.Empty Then
                    ItemsGrid.Item(7 + i, dgvid).Value = 0
                    StepValues(i) = 0
                Else
                    StepValues(i) = Int32.Parse(optionText)

                End If
                optionTotal = optionTotal + StepValues(i)
            End If
        Next

        ' Total is col24 × col25 + col26 + col27 + options, with col28 added only when
        ' AutoRefreshCheck is ticked. Example: 3 × 1000 + 500 + 0 + 200 = 3700; with col28 = 100
        ' ticked, 3800.
        If AutoRefreshCheck.Checked = True Then
            TextBox19.Text = ((column24Value * column25Value) + column28Value + column26Value + column27Value + optionTotal).ToString
        Else
            TextBox19.Text = ((column24Value * column25Value) + column26Value + column27Value + optionTotal).ToString
        End If



        TextBox19.DataBindings.Item(0).WriteValue()

        Browser.Navigate("about:<!DOCTYPE HTML><div contenteditable></div>")
        ModeCombo.Text = MinPriceBox.Text
        ' Called directly because TextChanged does not fire when the new total equals the previous
        ' text, so the group sums would otherwise keep the old row's values.
        UpdateTotalFromRows(TextBox19, EventArgs.Empty)
        ' Swaps several symbol characters in TextBox04 for substitute characters before writing it
        ' back to the binding.
        TextBox04.Text = TextBox04.Text.Replace("└", "L").Replace("⊙", "0").Replace("⊃", "㉠").Replace("⊂", "㉢").Replace("∏", "TT")
        TextBox04.DataBindings.Item(0).WriteValue()
    End Sub

    ''' <summary>
    ''' Sums column 20 over every other row sharing the clicked row's group (column 39) and shows
    ''' that sum plus TextBox19 in SearchTextBox; SecondaryTextBox gets TextBox19 alone. Both depend
    ''' on dgvid being set first.
    ''' </summary>
    Private Sub UpdateTotalFromRows(sender As Object, e As EventArgs) Handles TextBox19.TextChanged


        If Timeout <> 1 Then
            If Button06.Text <> "외국인" Or Button06.Text <> String.Empty Then
                Dim selectedGroup As Object
                selectedGroup = ItemsGrid.Item(39, dgvid).Value
                If selectedGroup.ToString <> "" Then
                    _runningTotal = 0

                    For i = 0 To ItemsGrid.Rows.Count - 1

                        ' Rows are told apart by their column 0 id, so the clicked row is left out
                        ' of the sum while its own amount comes from TextBox19.
                        If ItemsGrid.Item(0, dgvid).Value <> ItemsGrid.Rows(i).Cells(0).Value Then
                            Dim rowGroup As String = ItemsGrid.Rows(i).Cells(39).Value.ToString
                            If rowGroup = selectedGroup Then
                                ' Column 20 text has its trailing count marker removed before
                                ' parsing; e.g. other rows "3" and "5" with TextBox19 at 100 give
                                ' SearchTextBox "108".
                                Dim countText = ItemsGrid.Item(20, i).Value.ToString.Replace("회", String.Empty)
                                _runningTotal = _runningTotal + Int32.Parse(countText)
                            End If

                        End If

                    Next
                    SearchTextBox.Text = (Int32.Parse(_runningTotal) + Int32.Parse(TextBox19.Text)).ToString("#,##0")
                End If

            End If
            Dim rpTot As Integer
            rpTot = Int32.Parse(TextBox19.Text)
            ' Formats with thousands separators, e.g. 12345 becomes "12,345".
            SecondaryTextBox.Text = rpTot.ToString("#,##0")
        End If


    End Sub
End Class
