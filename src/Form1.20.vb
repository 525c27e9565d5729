' Drives a result grid (ResultGrid) and an embedded browser (PageViewer) to work through listing
' pages in batches. Selected rows are opened one by one and checked, and each page's first form is
' submitted, while the other handlers search, filter, clear and export the grid.
' ProcessSelectedRows builds each page address from grid columns 12 and 1, joined by sosLink. It
' waits for each page by pumping Application.DoEvents until the browser is idle. FindInGrid and
' FilterRows both read SearchBox2 and ModeRadio, so each searches either every column from 1
' upward or column 2 alone.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Joins column 12 and column 1 into the page address, as SubmitSelectedRows2 does.
    ''' </summary>
    Private sosLink As String = "^-^"

    ''' <summary>
    ''' Selected rows are counted first so that the prompt and the progress bar share one total. For
    ''' example, three selected rows give "3件" in the prompt and a Maximum of 3, and Iteration then
    ''' steps from 1 to 3.
    ''' </summary>
    Private Sub ProcessSelectedRows(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunButton.Click
        Dim IDcount As Int32 = 0
        For Each row As DataGridViewRow In ResultGrid.SelectedRows
            IDcount += 1
        Next

        Dim MarkedCount As Integer = 0, SubmittedCount As Integer = 0
        ' Button2 (Cancel) is the default button. On Cancel the loop is skipped, but the lines
        ' after End If still run, so the summary appears with both counts at 0.
        Dim result As DialogResult = MessageBox.Show("対象アイテム" & IDcount.ToString & "件 実行しますか？", "一括落札", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If result = DialogResult.OK Then
            LoadProgress.Visible() = True
            Dim Iteration As Integer = 0
            LoadProgress.Minimum = 0
            LoadProgress.Maximum = IDcount.ToString
            LoadProgress.Value = 0
            MainTabs.SelectedTab = SettingsTab
            For Each GridRow As DataGridViewRow In ResultGrid.SelectedRows
                Iteration += 1
                LoadProgress.Value = Iteration
                Dim PageAddress As Object = ResultGrid(12, GridRow.Index).Value + sosLink + ResultGrid(1, GridRow.Index).Value
                PageViewer.Navigate(PageAddress)
                ' Navigate returns before the page has loaded. This loop pumps messages until
                ' ReadyState is Complete and IsBusy is false, so the body text read below comes
                ' from the new page.
                Do : Application.DoEvents() : Loop Until PageViewer.ReadyState = WebBrowserReadyState.Complete And Not PageViewer.IsBusy

                'typeError対策
                While 1
                    Application.DoEvents()
                    Try
                        ' The wait only ends once _pageSource holds "h3" at a position above 0; a
                        ' match at 0 or no match keeps it spinning. Any exception is swallowed,
                        ' such as one from _pageSource being Nothing, so the loop also keeps
                        ' waiting in that case.
                        Dim HeadingPosition As Object = _pageSource.IndexOf("h3")
                        If HeadingPosition > 0 Then
                            Exit While
                        End If
                    Catch ex As Exception
                    End Try
                End While

                Dim CheckText As String = PageViewer.Document.Body.InnerText
                Dim UserIdPosition As Object = CheckText.IndexOf(YahooUserId)
                ' Return leaves the sub at once, which skips the remaining rows, the sound, hiding
                ' LoadProgress and the summary message.
                If UserIdPosition = -1 Then
                    MessageBox.Show("汝は、使用権を持たない。")
                    Return
                Else
                    Dim MarkerPosition As Integer = CheckText.IndexOf("このオーク商品は次の")
                    ' Pages that contain this marker are counted in MarkedCount and not submitted. All
                    ' other pages submit their first form and count in SubmittedCount.
                    If MarkerPosition = -1 Then
                        ' The submission's own page load is awaited before it is counted, so the
                        ' next row's Navigate does not start while the submission is still
                        ' loading.
                        PageViewer.Document.Forms(0).InvokeMember("submit")
                        Do : Application.DoEvents() : Loop Until PageViewer.ReadyState = WebBrowserReadyState.Complete And Not PageViewer.IsBusy
                        SubmittedCount += 1
                    Else
                        MarkedCount += 1
                    End If
                End If
            Next
            ' The sound plays only when a confirmed run gets through every selected row.
            My.Computer.Audio.Play(CurrantDIR & "\Resources\gs.wav", AudioPlayMode.Background)
        End If
        LoadProgress.Visible() = False
        MessageBox.Show("失格 " & MarkedCount.ToString & "件" & vbCrLf & "実行 " & SubmittedCount.ToString & "件" & vbCrLf & "終了。")
    End Sub

    ''' <summary>
    ''' Rows.Count is read once, when the For starts, so removing index 0 that many times empties
    ''' the grid; with 4 rows, RemoveAt(0) runs four times. Validate and EndEdit then push pending
    ''' edits before FifthModel.Update writes GetScheduleTable back.
    ''' </summary>
    Private Sub ClearAllRows(ByVal sender As Object, ByVal e As System.EventArgs) Handles StopButton2.Click
        If ResultGrid.Rows.Count > 0 Then
            For i As Integer = 0 To ResultGrid.Rows.Count - 1
                ResultGrid.Rows.RemoveAt(0)
            Next
        End If
        Me.Validate()
        LookupBinding.EndEdit()
        Me.FifthModel.Update(Me.GarvetecDatas.GetScheduleTable)

        My.Computer.Audio.Play(CurrantDIR & "\Resources\gs.wav", AudioPlayMode.Background)
    End Sub

    Private Sub FindInGrid(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button50.Click
        ' An empty grid makes this handler do nothing.
        If ResultGrid.RowCount = 0 Then

        Else
            Dim SearchText As String = SearchBox2.Text.ToString
            Dim HitFlag As Integer = 0, FirstColumn As Integer = 1

            For i As Integer = 0 To Me.ResultGrid.Rows.Count - 1
                ' Column 0 is never searched. When ModeRadio is checked, only column 2 is
                ' searched.
                For g As Integer = FirstColumn To Me.ResultGrid.Columns.Count - 1

                    ' Setting g to 2 overrides the loop counter, and the Exit For below stops
                    ' after that single cell, so each row tests column 2 only.
                    If ModeRadio.Checked = True Then g = 2

                    ' Each scanned cell must have a Value that is not Nothing, or ToString throws.
                    Dim CellText = Me.ResultGrid(g, i).Value.ToString
                    ' An empty SearchText gives IndexOf a result of 0, so every row counts as a
                    ' hit.
                    Dim MatchIndex As Integer = CellText.IndexOf(SearchText)
                    If MatchIndex > -1 Then
                        HitFlag = 1
                        Exit For
                    Else
                        If ModeRadio.Checked = True Then Exit For
                    End If

                Next

                ' On a hit the grid jumps to row i. OK clears HitFlag and resumes at the next row,
                ' while Cancel ends the search. Reaching the last row ends with the "not found"
                ' sound and message.
                If HitFlag = 1 Then
                    Me.ResultGrid.CurrentCell = Me.ResultGrid.Rows(i).Cells(0)
                    Me.ResultGrid.FirstDisplayedScrollingRowIndex = i

                    Dim Answer As DialogResult = MessageBox.Show("検索文字が見つかりました。" & vbCrLf & "続きを検索しますか？", "一括落札", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                    If Answer = DialogResult.OK Then

                        HitFlag = 0

                    Else : Exit Sub

                    End If
                End If

            Next
            System.Media.SystemSounds.Asterisk.Play()
            MessageBox.Show("これより一覧にありません。")
        End If
    End Sub

    ''' <summary>
    ''' Rows are walked from last to first. Matching rows are tinted LightYellow and the others are
    ''' hidden. Unlike FindInGrid, a hit does not stop the column loop, but HitFlag stays 1 once
    ''' set. Nothing here clears earlier tints or shows hidden rows again, so repeated runs narrow
    ''' the grid further.
    ''' </summary>
    Private Sub FilterRows(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button51.Click
        If ResultGrid.RowCount = 0 Then

        Else
            Dim SearchText As String = SearchBox2.Text.ToString
            ResultGrid.CurrentCell = Nothing

            Dim HitFlag As Integer = 0, FirstColumn As Integer = 1

            Dim i As Integer = Me.ResultGrid.Rows.Count - 1
            Do Until i = -1

                For g As Integer = FirstColumn To ResultGrid.Columns.Count - 1
                    If ModeRadio.Checked = True Then g = 2
                    Dim CellText = Me.ResultGrid(g, i).Value.ToString
                    Dim MatchIndex As Integer = CellText.IndexOf(SearchText)
                    If MatchIndex > -1 Then
                        HitFlag = 1
                    End If
                    If ModeRadio.Checked = True Then Exit For
                Next

                If HitFlag = 1 Then
                    HitFlag = 0
                    ResultGrid.Rows(i).DefaultCellStyle.BackColor = Color.LightYellow
                Else : ResultGrid.Rows(i).Visible = False
                    HitFlag = 0
                End If
                i -= 1
            Loop
            My.Computer.Audio.Play(CurrantDIR & "\Resources\gs.wav", AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' The prefix comes from ItemsGrid column "5" at row dgvid, and an empty prefix does nothing.
    ''' WebTab is shown even when nothing matches.
    ''' </summary>
    Private Sub SelectMatchingRows(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        If ItemsGrid.RowCount = 0 Then

        Else
            Dim HitCount As Integer = 0, MatchColumn As Integer = 9
            MainTabs.SelectedTab = WebTab
            Dim SearchPrefix As String = ItemsGrid("5", dgvid).Value.ToString
            If SearchPrefix.ToString = String.Empty Then
            Else
                Dim FirstRow As Integer = 0
                For RowIndex As Integer = FirstRow To ResultGrid.Rows.Count - 1
                    ' SearchPrefix is escaped, so its characters are matched literally. The match is
                    ' only against the start of column 9.
                    If System.Text.RegularExpressions.Regex.IsMatch(ResultGrid.Rows(RowIndex).Cells(MatchColumn).Value.ToString, "^" & System.Text.RegularExpressions.Regex.Escape(SearchPrefix)) Then
                        HitCount = HitCount + 1
                        ' For example, the prefix "AB" matches "AB123" but not "XAB". The first
                        ' hit becomes CurrentCell in column 3, and each later hit adds its
                        ' column-0 cell to the selection.
                        If HitCount = 1 Then
                            ResultGrid.CurrentCell = ResultGrid.Rows(RowIndex).Cells(3)
                        Else : ResultGrid(0, RowIndex).Selected = True
                        End If
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub ExportToFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenButton.Click
        If ResultGrid.RowCount = 0 Then

        Else
            Dim myStreamWriter As System.IO.StreamWriter
            Dim SavePath As String = String.Empty

            Dim SaveDialog As New System.Windows.Forms.SaveFileDialog()
            SaveDialog.FileName = "出品一覧"
            SaveDialog.Filter = "CSVファイル(*.csv)|*.csv|すべてのファイル(*.*)|*.*"
            SaveDialog.InitialDirectory = "C:\ブレイクオールダウン"
            SaveDialog.Title = "リストの書込場所を指定してください"
            SaveDialog.RestoreDirectory = True
            SaveDialog.OverwritePrompt = True
            SaveDialog.CheckPathExists = True

            ' If the dialog is cancelled, the handler returns before any text is built or written.
            If SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                SavePath = SaveDialog.FileName
            Else : Return
            End If

            ' The header lists eleven names, and each row below writes the same names in the same
            ' order.
            Dim CsvText As String = String.Empty
            CsvText = CsvText & "オークションID" & ","
            CsvText = CsvText & "評価" & ","
            CsvText = CsvText & "開始日付" & ","
            CsvText = CsvText & "終了日付" & ","
            CsvText = CsvText & "商品名" & ","
            CsvText = CsvText & "現在価格" & ","
            CsvText = CsvText & "即決価格" & ","
            CsvText = CsvText & "入札件数" & ","
            CsvText = CsvText & "出品者ID" & ","
            CsvText = CsvText & "出品者評価" & ","
            CsvText = CsvText & "商品状態" & ","
            CsvText = CsvText & vbCrLf

            For i As Integer = 0 To ResultGrid.Rows.Count - 1
                ' Cells are read by column name, so every one of these names must exist in
                ' ResultGrid.
                CsvText = CsvText & CsvField(ResultGrid("オークションID", i).Value.ToString) & ","
                ' Each field is followed by a comma, as in the header. Fields holding commas,
                ' quotes or line breaks are enclosed in quotes.
                CsvText = CsvText & CsvField(ResultGrid("評価", i).Value.ToString) & ","
                CsvText = CsvText & CsvField(ResultGrid("開始日付", i).Value.ToString) & ","
                CsvText = CsvText & CsvField(ResultGrid("終了日付", i).Value.ToString) & ","
                CsvText = CsvText & CsvField(ResultGrid("商品名", i).Value.ToString) & ","
                CsvText = CsvText & CsvField(ResultGrid("現在価格", i).Value.ToString) & ","
                CsvText = CsvText & CsvField(ResultGrid("即決価格", i).Value.ToString) & ","
                CsvText = CsvText & CsvField(ResultGrid("入札件数", i).Value.ToString) & ","
                CsvText = CsvText & CsvField(ResultGrid("出品者ID", i).Value.ToString) & ","
                CsvText = CsvText & CsvField(ResultGrid("出品者評価", i).Value.ToString) & ","
                CsvText = CsvText & CsvField(ResultGrid("商品状態", i).Value.ToString) & ","
                CsvText = CsvText & vbCrLf
            Next

            Try

                ' False replaces any existing file; OverwritePrompt has already asked the user
                ' about that. An exception while opening or writing is shown through the Catch,
                ' together with its full text.
                myStreamWriter = New System.IO.StreamWriter(SavePath, False, System.Text.Encoding.GetEncoding("UTF-8"))
                myStreamWriter.Write(CsvText)
                myStreamWriter.Close()
                My.Computer.Audio.Play(CurrantDIR & "\Resources\gs.wav", AudioPlayMode.Background)
                MessageBox.Show("リストを保存しました。", "一括落札")

            Catch ex As Exception
                MessageBox.Show(ex.ToString, "保存に失敗しました。")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A field is wrapped in quotes only if it holds a comma, a quote, CR or LF, and inner quotes
    ''' are doubled. For example, a"b,c becomes "a""b,c", while abc is returned unchanged.
    ''' </summary>
    Private Function CsvField(ByVal value As String) As String
        If value.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) > -1 Then
            Return """" & value.Replace("""", """""") & """"
        End If
        Return value
    End Function

    ''' <summary>
    ''' WriteValue pushes the copied text into the bound source straight away. LoadValueFromGrid
    ''' runs only when that text is not empty.
    ''' </summary>
    Private Sub SyncTextBinding(ByVal sender As Object, ByVal e As System.EventArgs) Handles ServerCombo.TextChanged
        ItemIdBox.Text = ServerCombo.Text
        ItemIdBox.DataBindings("Text").WriteValue()
        If ItemIdBox.Text = String.Empty Then
            Return
        Else : LoadValueFromGrid()
        End If
    End Sub

End Class
