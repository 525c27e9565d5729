' Two button handlers walk rows of ResultGrid, load a page for each row in a browser control, wait
' for it to finish, and check its body text for YahooUserId, stopping the whole run at the first
' page that lacks it. The first handler reads addresses from column 13, cuts five fields out of
' _pageSource using marker positions and fixed offsets, writes them to columns 3, 5, 6, 7 and 11,
' then commits the grid through LookupBinding and FifthModel.Update. The second builds an address
' for each selected row from columns 12 and 1, and submits the page's first form unless the body
' text holds a marker. Both read _pageSource, which neither method assigns, and rely on it
' changing while Application.DoEvents runs.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Handles ResetButton.Click and processes every grid row in order, not only the selected ones.
    ''' </summary>
    Private Sub LoadRowsFromWeb(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetButton.Click
        Dim RowTotal As Integer = ResultGrid.RowCount
        LoadProgress.Visible = True
        LoadProgress.Minimum = 0
        LoadProgress.Maximum = RowTotal
        LoadProgress.Value = 0
        For ii As Integer = 0 To RowTotal - 1
            ' Set before the row is processed, so the bar stops at RowTotal - 1 and never
            ' reaches Maximum.
            LoadProgress.Value = ii
            ' Column 13 holds each row's page address; the cell value goes to Navigate without
            ' conversion.
            Dim PageAddress = ResultGrid.Item(13, ii).Value
            Dim SearchPath = ""
            Dim ScanPosition = 0
            Dim LabelPosition = 0
            Dim MatchPosition = String.Empty
            Dim Column3Value = String.Empty
            Dim Column5Value = String.Empty
            Dim Column11Value = String.Empty
            Dim Column7Value = String.Empty
            Dim Column6Value = String.Empty
            ResultViewer.Navigate(PageAddress)
            ' Spins the message loop until the document reports Complete and the control is not
            ' busy; the UI stays responsive but blocks nothing else from running.
            Do
                Application.DoEvents()
            Loop Until ResultViewer.ReadyState = WebBrowserReadyState.Complete And Not ResultViewer.IsBusy
            ' Polls until _pageSource holds the marker, for at most 30 seconds. Any exception,
            ' such as while _pageSource is still Nothing, is swallowed and the poll repeats.
            Dim waitLimit As Date = Now.AddSeconds(30)
            Do While Now < waitLimit
                System.Windows.Forms.Application.DoEvents()
                Try
                    If _pageSource.IndexOf("") > 0 Then Exit Do
                Catch ex As Exception
                End Try
            Loop
            Dim WebPageInnerText = ResultViewer.Document.Body.InnerText

            Dim UserIdPosition = WebPageInnerText.IndexOf(YahooUserId)

            ' Exit Sub here leaves LoadProgress visible and skips the Update at the end, so values
            ' already written to earlier rows stay only in the grid.
            If UserIdPosition = -1 Then
                MessageBox.Show("キャンセル枠です ≡KEY≡47614198289" & vbCrLf &
                               "　取り込みを中止します。")
                Exit Sub
            End If

            ScanPosition = _pageSource.IndexOf("", 0)

            If ScanPosition <> -1 Then
                ' Store picks the skip after the label: 16 characters when it is 0, 15 otherwise.
                If Store = 0 Then
                    LabelPosition = _pageSource.IndexOf("", ScanPosition + 4)
                    ScanPosition = _pageSource.IndexOf("", LabelPosition + 16)
                    ' Takes the text between the skip and the next marker. For example, with
                    ' LabelPosition = 100 and the next match at 130, Substring(116, 14) takes
                    ' characters 116 to 129.
                    Column5Value = _pageSource.Substring(LabelPosition + 16, ScanPosition - LabelPosition - 16).Replace("", System.String.Empty).Replace("", System.String.Empty)
                Else
                    LabelPosition = _pageSource.IndexOf("", ScanPosition + 4)
                    LabelPosition = _pageSource.IndexOf("", ScanPosition + 4)
                    ScanPosition = _pageSource.IndexOf("", LabelPosition + 15)
                    Column5Value = _pageSource.Substring(LabelPosition + 15, ScanPosition - LabelPosition - 15).Replace("", System.String.Empty).Replace("", System.String.Empty)
                End If
            Else
                Column5Value = ""
            End If

            ' Each field has a length cap, and a longer value is treated as a bad cut and blanked,
            ' here above 10 characters.
            If Column5Value.Length > 10 Then Column5Value = ""

            ' This search restarts from position 0; each later field searches from ScanPosition +
            ' 1, so the blocks below must stay in this order.
            ScanPosition = _pageSource.IndexOf("", 0)
            LabelPosition = _pageSource.IndexOf("", ScanPosition + 6)
            ScanPosition = _pageSource.IndexOf("", LabelPosition + 9)
            ' With LabelPosition = 200 and the next marker at 205, this takes the empty string of
            ' Substring(209, -4) only if the marker precedes; normally, e.g. next marker at 212,
            ' it takes Substring(209, 3).
            Column3Value = _pageSource.Substring(LabelPosition + 9, ScanPosition - LabelPosition - 9)
            If Column3Value.Length > 3 Then Column3Value = ""

            LabelPosition = _pageSource.IndexOf("", ScanPosition + 1)
            ScanPosition = _pageSource.IndexOf("", LabelPosition + 9)
            Column11Value = _pageSource.Substring(LabelPosition + 9, ScanPosition - LabelPosition - 9)
            ' Strips the marker, the shipped-item phrase and periods before the 15-character cap
            ' is checked.
            Column11Value = Column11Value.Replace("", System.String.Empty).Replace("商品を発送した", System.String.Empty).Replace(".", System.String.Empty)
            If Column11Value.Length > 15 Then Column11Value = ""

            ScanPosition = _pageSource.IndexOf("", ScanPosition + 1)
            LabelPosition = _pageSource.IndexOf("", ScanPosition + 4)
            ScanPosition = _pageSource.IndexOf("", LabelPosition + 6)
            Column7Value = _pageSource.Substring(LabelPosition + 6, ScanPosition - LabelPosition - 6)
            If Column7Value.Length > 6 Then Column7Value = ""

            LabelPosition = _pageSource.IndexOf("", ScanPosition + 1)
            ScanPosition = _pageSource.IndexOf("", LabelPosition + 6)
            Column6Value = _pageSource.Substring(LabelPosition + 6, ScanPosition - LabelPosition - 6)
            If Column6Value.Length > 6 Then Column6Value = ""

            ' Hyphens become zeros in columns 5, 7 and 6 only; columns 3 and 11 are stored as cut.
            ResultGrid.Item(5, ii).Value = Column5Value.Replace("-"c, "0"c)
            ResultGrid.Item(3, ii).Value = Column3Value
            ResultGrid.Item(11, ii).Value = Column11Value
            ResultGrid.Item(7, ii).Value = Column7Value.Replace("-"c, "0"c)
            ResultGrid.Item(6, ii).Value = Column6Value.Replace("-"c, "0"c)
        Next
        LoadProgress.Visible = False
        ' Commits pending grid edits so Update writes them to GetScheduleTable.
        Me.Validate()
        LookupBinding.EndEdit()
        ' Writes the committed rows back to the schedule table through FifthModel.
        FifthModel.Update(GarvetecDatas.GetScheduleTable())


        ' Plays the sound file under CurrantDIR in the background, so the method returns without
        ' waiting.
        My.Computer.Audio.Play(CurrantDIR & "\tone\Buy.wav", AudioPlayMode.Background)


    End Sub


    ''' <summary>
    ''' Handles ApplyButton2.Click and runs only after the user confirms the count of selected rows.
    ''' </summary>
    Private Sub SubmitSelectedRows2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyButton2.Click
        Dim selectedCount As Integer = 0
        Dim i As Integer
        For Each selRows As DataGridViewRow In ResultGrid.SelectedRows
            selectedCount += 1
        Next

        Dim MarkedCount As Integer = 0
        Dim SubmittedCount As Integer = 0

        Dim result = MessageBox.Show("選択された" & selectedCount.ToString & "件を　取り込みますか？",
                     "自動化の確認",
                     MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation,
                     MessageBoxDefaultButton.Button2)
        If result = DialogResult.OK Then
            LoadProgress.Visible = True
            i = 0
            LoadProgress.Minimum = 0
            ' Because i is increased before it is assigned, the bar reaches Maximum on the last
            ' selected row.
            LoadProgress.Maximum = selectedCount.ToString
            LoadProgress.Value = 0

            ' Switches MainTabs to SettingsTab before the rows are loaded.
            MainTabs.SelectedTab = SettingsTab

            For Each selRows As DataGridViewRow In ResultGrid.SelectedRows

                i += 1
                LoadProgress.Value = i
                ' Joins column 12, the separator "^-^" and column 1 into the address to load.
                Dim URL = ResultGrid.Item(12, selRows.Index).Value + "^-^" + ResultGrid.Item(1, selRows.Index).Value

                PageViewer.Navigate(URL)
                Do
                    Application.DoEvents()
                Loop Until PageViewer.ReadyState = WebBrowserReadyState.Complete And Not PageViewer.IsBusy

                Dim waitLimit As Date = Now.AddSeconds(30)
                Do While Now < waitLimit
                    System.Windows.Forms.Application.DoEvents()
                    Try
                        If _pageSource.IndexOf("") > 0 Then Exit Do
                    Catch ex As Exception
                    End Try
                Loop

                Dim WebPageInnerText = PageViewer.Document.Body.InnerText
                Dim UserIdPosition = WebPageInnerText.IndexOf(YahooUserId)

                If UserIdPosition = -1 Then
                    MessageBox.Show("キャンセル枠です ≡KEY≡47614198289" & vbCrLf &
                                   "　取り込みを中止します。")
                    ' Leaving here skips hiding LoadProgress and the closing summary message.
                    Exit Sub
                End If

                ' Without the marker, the first form is submitted and SubmittedCount grows. With it,
                ' only MarkedCount grows.
                Dim MarkerIndex = WebPageInnerText.IndexOf("")
                If MarkerIndex = -1 Then
                    ' Invokes a member on the first form of the page, then waits for the resulting
                    ' load to finish before counting.
                    PageViewer.Document.Forms(0).InvokeMember("")
                    Do
                        Application.DoEvents()
                    Loop Until PageViewer.ReadyState = WebBrowserReadyState.Complete And Not PageViewer.IsBusy
                    SubmittedCount += 1
                Else
                    MarkedCount += 1
                End If

            Next
            My.Computer.Audio.Play(CurrantDIR & "\tone\Buy.wav", AudioPlayMode.Background)
        End If
        ' Runs whether or not the user confirmed; after Cancel both counts are 0 and the summary
        ' still shows.
        LoadProgress.Visible = False
        ' Reports MarkedCount first and SubmittedCount second.
        MessageBox.Show("落札者無しの件数は " & MarkedCount.ToString & "件" & vbCrLf &
                       "取り込みスキップ件数は " & SubmittedCount.ToString & "件")

    End Sub

End Class
