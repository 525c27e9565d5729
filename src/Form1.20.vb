Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Joins column 12 and column 1 into the page address, as SubmitSelectedRows2 does.
    ''' </summary>
    Private sosLink As String = "^-^"

    Private Sub ProcessSelectedRows(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunButton.Click
        Dim IDcount As Int32 = 0
        For Each row As DataGridViewRow In ResultGrid.SelectedRows
            IDcount += 1
        Next

        Dim mei As Integer = 0, mug As Integer = 0
        Dim result As DialogResult = MessageBox.Show("対象アイテム" & IDcount.ToString & "件 実行しますか？", "一括落札", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If result = DialogResult.OK Then
            LoadProgress.Visible() = True
            Dim Iteration As Integer = 0
            LoadProgress.Minimum = 0
            ' Iteration ends at exactly IDcount, so Value never exceeds Maximum.
            LoadProgress.Maximum = IDcount.ToString
            LoadProgress.Value = 0
            MainTabs.SelectedTab = SettingsTab
            For Each GID As DataGridViewRow In ResultGrid.SelectedRows
                Iteration += 1
                LoadProgress.Value = Iteration
                Dim SuperSox As Object = ResultGrid(12, GID.Index).Value + sosLink + ResultGrid(1, GID.Index).Value
                PageViewer.Navigate(SuperSox)
                ' And evaluates both sides. The loop pumps messages until the load is complete and
                ' the browser is idle, so the page text read below belongs to the new page.
                Do : Application.DoEvents() : Loop Until PageViewer.ReadyState = WebBrowserReadyState.Complete And Not PageViewer.IsBusy

                'typeError対策
                While 1
                    Application.DoEvents()
                    Try
                        Dim bacon As Object = _pageSource.IndexOf("h3")
                        If bacon > 0 Then
                            Exit While
                        End If
                    Catch ex As Exception
                    End Try
                End While

                Dim CheckText As String = PageViewer.Document.Body.InnerText
                ' If the page body lacks YahooUserId, the whole batch stops here. Return skips
                ' hiding the progress bar and the final tally.
                Dim nep As Object = CheckText.IndexOf(YahooUserId)
                If nep = -1 Then
                    MessageBox.Show("汝は、使用権を持たない。")
                    Return
                Else
                    Dim cow As Integer = CheckText.IndexOf("このオーク商品は次の")
                    ' Pages that contain this marker are counted in mei and not submitted. All
                    ' other pages submit their first form and count in mug.
                    If cow = -1 Then
                        PageViewer.Document.Forms(0).InvokeMember("submit")
                        Do : Application.DoEvents() : Loop Until PageViewer.ReadyState = WebBrowserReadyState.Complete And Not PageViewer.IsBusy
                        mug += 1
                    Else
                        mei += 1
                    End If
                End If
            Next
            My.Computer.Audio.Play(CurrantDIR & "\Resources\gs.wav", AudioPlayMode.Background)
        End If
        ' This also runs after Cancel, so the summary then reports 0 and 0.
        LoadProgress.Visible() = False
        MessageBox.Show("失格 " & mei.ToString & "件" & vbCrLf & "実行 " & mug.ToString & "件" & vbCrLf & "終了。")
    End Sub

    Private Sub ClearAllRows(ByVal sender As Object, ByVal e As System.EventArgs) Handles StopButton2.Click
        If ResultGrid.Rows.Count > 0 Then
            ' The count is read once when the loop starts. Removing index 0 that many times
            ' empties the grid.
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
        If ResultGrid.RowCount = 0 Then

        Else
            Dim KyouGenn As String = SearchBox2.Text.ToString
            Dim HitLN As Integer = 0, kougakuRN As Integer = 1

            For i As Integer = 0 To Me.ResultGrid.Rows.Count - 1
                ' Column 0 is never searched. When ModeRadio is checked, only column 2 is
                ' searched.
                For g As Integer = kougakuRN To Me.ResultGrid.Columns.Count - 1

                    If ModeRadio.Checked = True Then g = 2

                    Dim YukiShanai = Me.ResultGrid(g, i).Value.ToString
                    Dim CurV As Integer = YukiShanai.IndexOf(KyouGenn)
                    If CurV > -1 Then
                        HitLN = 1
                        Exit For
                    Else
                        If ModeRadio.Checked = True Then Exit For
                    End If

                Next

                If HitLN = 1 Then
                    Me.ResultGrid.CurrentCell = Me.ResultGrid.Rows(i).Cells(0)
                    Me.ResultGrid.FirstDisplayedScrollingRowIndex = i

                    Dim MT As DialogResult = MessageBox.Show("検索文字が見つかりました。" & vbCrLf & "続きを検索しますか？", "一括落札", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                    If MT = DialogResult.OK Then

                        ' Clearing the hit lets the search go on from the next row. Cancel leaves
                        ' the sub without the end message.
                        HitLN = 0

                    Else : Exit Sub

                    End If
                End If

            Next
            System.Media.SystemSounds.Asterisk.Play()
            MessageBox.Show("これより一覧にありません。")
        End If
    End Sub

    Private Sub FilterRows(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button51.Click
        If ResultGrid.RowCount = 0 Then

        Else
            Dim SMJ As String = SearchBox2.Text.ToString
            ' A DataGridView row holding the current cell cannot be hidden, so the current cell is
            ' cleared before any row is made invisible.
            ResultGrid.CurrentCell = Nothing

            Dim HitLN As Integer = 0, kougakuRN As Integer = 1

            Dim i As Integer = Me.ResultGrid.Rows.Count - 1
            ' Rows are visited from last to first. Matches are highlighted and non-matches hidden.
            Do Until i = -1

                For g As Integer = kougakuRN To ResultGrid.Columns.Count - 1
                    If ModeRadio.Checked = True Then g = 2
                    Dim YukiShanai = Me.ResultGrid(g, i).Value.ToString
                    Dim CurV As Integer = YukiShanai.IndexOf(SMJ)
                    If CurV > -1 Then
                        HitLN = 1
                    End If
                    If ModeRadio.Checked = True Then Exit For
                Next

                If HitLN = 1 Then
                    HitLN = 0
                    ResultGrid.Rows(i).DefaultCellStyle.BackColor = Color.LightYellow
                Else : ResultGrid.Rows(i).Visible = False
                    HitLN = 0
                End If
                i -= 1
            Loop
            My.Computer.Audio.Play(CurrantDIR & "\Resources\gs.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub SelectMatchingRows(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        If ItemsGrid.RowCount = 0 Then

        Else
            Dim hips As Integer = 0, Thigh As Integer = 9
            MainTabs.SelectedTab = WebTab
            Dim Kansai As String = ItemsGrid("5", dgvid).Value.ToString
            If Kansai.ToString = String.Empty Then
            Else
                Dim Unks As Integer = 0
                For Unko As Integer = Unks To ResultGrid.Rows.Count - 1
                    ' Kansai is escaped, so its characters are matched literally. The match is
                    ' only against the start of column 9.
                    If System.Text.RegularExpressions.Regex.IsMatch(ResultGrid.Rows(Unko).Cells(Thigh).Value.ToString, "^" & System.Text.RegularExpressions.Regex.Escape(Kansai)) Then
                        hips = hips + 1
                        If hips = 1 Then
                            ' The first hit becomes the current cell, which replaces the
                            ' selection. Later hits add their column 0 cell to it.
                            ResultGrid.CurrentCell = ResultGrid.Rows(Unko).Cells(3)
                        Else : ResultGrid(0, Unko).Selected = True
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
            Dim Pessy As String = String.Empty

            Dim SFDI As New System.Windows.Forms.SaveFileDialog()
            SFDI.FileName = "出品一覧"
            SFDI.Filter = "CSVファイル(*.csv)|*.csv|すべてのファイル(*.*)|*.*"
            SFDI.InitialDirectory = "C:\ブレイクオールダウン"
            SFDI.Title = "リストの書込場所を指定してください"
            SFDI.RestoreDirectory = True
            SFDI.OverwritePrompt = True
            SFDI.CheckPathExists = True

            If SFDI.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Pessy = SFDI.FileName
            Else : Return
            End If

            Dim VltColumn As String = String.Empty
            VltColumn = VltColumn & "オークションID" & ","
            VltColumn = VltColumn & "評価" & ","
            VltColumn = VltColumn & "開始日付" & ","
            VltColumn = VltColumn & "終了日付" & ","
            VltColumn = VltColumn & "商品名" & ","
            VltColumn = VltColumn & "現在価格" & ","
            VltColumn = VltColumn & "即決価格" & ","
            VltColumn = VltColumn & "入札件数" & ","
            VltColumn = VltColumn & "出品者ID" & ","
            VltColumn = VltColumn & "出品者評価" & ","
            VltColumn = VltColumn & "商品状態" & ","
            VltColumn = VltColumn & vbCrLf

            For i As Integer = 0 To ResultGrid.Rows.Count - 1
                ' Columns are looked up by name, so each of these header names must exist in
                ' ResultGrid.
                VltColumn = VltColumn & CsvField(ResultGrid("オークションID", i).Value.ToString) & ","
                ' Each field is followed by a comma, as in the header. Fields holding commas,
                ' quotes or line breaks are enclosed in quotes.
                VltColumn = VltColumn & CsvField(ResultGrid("評価", i).Value.ToString) & ","
                VltColumn = VltColumn & CsvField(ResultGrid("開始日付", i).Value.ToString) & ","
                VltColumn = VltColumn & CsvField(ResultGrid("終了日付", i).Value.ToString) & ","
                VltColumn = VltColumn & CsvField(ResultGrid("商品名", i).Value.ToString) & ","
                VltColumn = VltColumn & CsvField(ResultGrid("現在価格", i).Value.ToString) & ","
                VltColumn = VltColumn & CsvField(ResultGrid("即決価格", i).Value.ToString) & ","
                VltColumn = VltColumn & CsvField(ResultGrid("入札件数", i).Value.ToString) & ","
                VltColumn = VltColumn & CsvField(ResultGrid("出品者ID", i).Value.ToString) & ","
                VltColumn = VltColumn & CsvField(ResultGrid("出品者評価", i).Value.ToString) & ","
                VltColumn = VltColumn & CsvField(ResultGrid("商品状態", i).Value.ToString) & ","
                VltColumn = VltColumn & vbCrLf
            Next

            Try

                myStreamWriter = New System.IO.StreamWriter(Pessy, False, System.Text.Encoding.GetEncoding("UTF-8"))
                myStreamWriter.Write(VltColumn)
                myStreamWriter.Close()
                My.Computer.Audio.Play(CurrantDIR & "\Resources\gs.wav", AudioPlayMode.Background)
                MessageBox.Show("リストを保存しました。", "一括落札")

            Catch ex As Exception
                MessageBox.Show(ex.ToString, "保存に失敗しました。")
            End Try
        End If
    End Sub

    Private Function CsvField(ByVal value As String) As String
        If value.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) > -1 Then
            Return """" & value.Replace("""", """""") & """"
        End If
        Return value
    End Function

    Private Sub SyncTextBinding(ByVal sender As Object, ByVal e As System.EventArgs) Handles ServerCombo.TextChanged
        ItemIdBox.Text = ServerCombo.Text
        ' The value is pushed to the binding before loading. An empty value is written too, and
        ' then nothing is loaded.
        ItemIdBox.DataBindings("Text").WriteValue()
        If ItemIdBox.Text = String.Empty Then
            Return
        Else : LoadValueFromGrid()
        End If
    End Sub

End Class
