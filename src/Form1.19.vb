Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' For each grid row, opens the address in column 13 and checks that YahooUserId appears in the
    ''' page text. It then fills columns 5, 3, 11, 7 and 6 from the page source and saves the list
    ''' at the end.
    ''' </summary>
    Private Sub LoadRowsFromWeb(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetButton.Click
        Dim UnLoadTotal As Integer = ResultGrid.RowCount
        LoadProgress.Visible = True
        LoadProgress.Minimum = 0
        LoadProgress.Maximum = UnLoadTotal
        LoadProgress.Value = 0
        For ii As Integer = 0 To UnLoadTotal - 1
            ' Set before the row is processed, so the bar stops at UnLoadTotal - 1 and never
            ' reaches Maximum.
            LoadProgress.Value = ii
            Dim Hozon_Code = ResultGrid.Item(13, ii).Value
            Dim SearhPath = ""
            Dim NumberOfLineS = 0
            Dim NumberOfLineE = 0
            Dim MatchPosition = String.Empty
            Dim Valu1 = String.Empty
            Dim Valu7_ng_No_Use = String.Empty
            Dim Valu3 = String.Empty
            Dim Valu6 = String.Empty
            Dim Valu5 = String.Empty
            ResultViewer.Navigate(Hozon_Code)
            Do
                Application.DoEvents()
            Loop Until ResultViewer.ReadyState = WebBrowserReadyState.Complete And Not ResultViewer.IsBusy
            ' Polls until _pageSource holds the marker. Any exception, such as while _pageSource
            ' is still Nothing, is swallowed and the poll repeats.
            Do While True
                System.Windows.Forms.Application.DoEvents()
                Try
                    If _pageSource.IndexOf("") > 0 Then Exit Do
                Catch ex As Exception
                End Try
            Loop
            Dim WebPageInnerText = ResultViewer.Document.Body.InnerText

            Dim BuyerNumber = WebPageInnerText.IndexOf(YahooUserId)

            If BuyerNumber = -1 Then
                MessageBox.Show("キャンセル枠です ≡KEY≡47614198289" & vbCrLf &
                               "　取り込みを中止します。")
                ' Returns before Update, so values already written to earlier rows stay in the
                ' grid but are not saved.
                Exit Sub
            End If

            NumberOfLineS = _pageSource.IndexOf("", 0)

            If NumberOfLineS <> -1 Then
                ' The two Store layouts differ only in the skip after the marker: 16 characters
                ' when Store is 0, otherwise 15.
                If Store = 0 Then
                    NumberOfLineE = _pageSource.IndexOf("", NumberOfLineS + 4)
                    NumberOfLineS = _pageSource.IndexOf("", NumberOfLineE + 16)
                    ' Takes the text between the skip and the next marker. For example, with
                    ' NumberOfLineE = 100 and the next match at 130, Substring(116, 14) takes
                    ' characters 116 to 129.
                    Valu7_ng_No_Use = _pageSource.Substring(NumberOfLineE + 16, NumberOfLineS - NumberOfLineE - 16).Replace("", System.String.Empty).Replace("", System.String.Empty)
                Else
                    NumberOfLineE = _pageSource.IndexOf("", NumberOfLineS + 4)
                    NumberOfLineE = _pageSource.IndexOf("", NumberOfLineS + 4)
                    NumberOfLineS = _pageSource.IndexOf("", NumberOfLineE + 15)
                    Valu7_ng_No_Use = _pageSource.Substring(NumberOfLineE + 15, NumberOfLineS - NumberOfLineE - 15).Replace("", System.String.Empty).Replace("", System.String.Empty)
                End If
            Else
                Valu7_ng_No_Use = ""
            End If

            ' Values longer than expected are blanked, not truncated.
            If Valu7_ng_No_Use.Length > 10 Then Valu7_ng_No_Use = ""

            NumberOfLineS = _pageSource.IndexOf("", 0)
            NumberOfLineE = _pageSource.IndexOf("", NumberOfLineS + 6)
            NumberOfLineS = _pageSource.IndexOf("", NumberOfLineE + 9)
            Valu1 = _pageSource.Substring(NumberOfLineE + 9, NumberOfLineS - NumberOfLineE - 9)
            If Valu1.Length > 3 Then Valu1 = ""

            ' Each search starts after the previous match, so the fields must be read in this
            ' order.
            NumberOfLineE = _pageSource.IndexOf("", NumberOfLineS + 1)
            NumberOfLineS = _pageSource.IndexOf("", NumberOfLineE + 9)
            Valu3 = _pageSource.Substring(NumberOfLineE + 9, NumberOfLineS - NumberOfLineE - 9)
            Valu3 = Valu3.Replace("", System.String.Empty).Replace("商品を発送した", System.String.Empty).Replace(".", System.String.Empty)
            If Valu3.Length > 15 Then Valu3 = ""

            NumberOfLineS = _pageSource.IndexOf("", NumberOfLineS + 1)
            NumberOfLineE = _pageSource.IndexOf("", NumberOfLineS + 4)
            NumberOfLineS = _pageSource.IndexOf("", NumberOfLineE + 6)
            Valu6 = _pageSource.Substring(NumberOfLineE + 6, NumberOfLineS - NumberOfLineE - 6)
            If Valu6.Length > 6 Then Valu6 = ""

            NumberOfLineE = _pageSource.IndexOf("", NumberOfLineS + 1)
            NumberOfLineS = _pageSource.IndexOf("", NumberOfLineE + 6)
            Valu5 = _pageSource.Substring(NumberOfLineE + 6, NumberOfLineS - NumberOfLineE - 6)
            If Valu5.Length > 6 Then Valu5 = ""

            ' Dashes become zeros in the numeric columns 5, 7 and 6 only.
            ResultGrid.Item(5, ii).Value = Valu7_ng_No_Use.Replace("-"c, "0"c)
            ResultGrid.Item(3, ii).Value = Valu1
            ResultGrid.Item(11, ii).Value = Valu3
            ResultGrid.Item(7, ii).Value = Valu6.Replace("-"c, "0"c)
            ResultGrid.Item(6, ii).Value = Valu5.Replace("-"c, "0"c)
        Next
        LoadProgress.Visible = False
        ' Commits pending grid edits so Update writes them to GetScheduleTable.
        Me.Validate()
        LookupBinding.EndEdit()
        FifthModel.Update(GarvetecDatas.GetScheduleTable())


        My.Computer.Audio.Play(CurrantDIR & "\tone\Buy.wav", AudioPlayMode.Background)


    End Sub


    ''' <summary>
    ''' Asks for confirmation, then opens column 12 + "^-^" + column 1 for each selected row.
    ''' </summary>
    Private Sub SubmitSelectedRows2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyButton2.Click
        Dim index As Integer = 0
        Dim i As Integer
        For Each selRows As DataGridViewRow In ResultGrid.SelectedRows
            index += 1
        Next

        Dim UnLoadTotal As Integer = 0
        Dim UnLoadCount As Integer = 0

        Dim result = MessageBox.Show("選択された" & index.ToString & "件を　取り込みますか？",
                     "自動化の確認",
                     MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation,
                     MessageBoxDefaultButton.Button2)
        If result = DialogResult.OK Then
            LoadProgress.Visible = True
            i = 0
            LoadProgress.Minimum = 0
            LoadProgress.Maximum = index.ToString
            LoadProgress.Value = 0

            MainTabs.SelectedTab = SettingsTab

            For Each selRows As DataGridViewRow In ResultGrid.SelectedRows

                i += 1
                ' i is incremented first, so with 3 rows Value goes 1, 2, 3 and ends at Maximum.
                LoadProgress.Value = i
                Dim URL = ResultGrid.Item(12, selRows.Index).Value + "^-^" + ResultGrid.Item(1, selRows.Index).Value

                PageViewer.Navigate(URL)
                Do
                    Application.DoEvents()
                Loop Until PageViewer.ReadyState = WebBrowserReadyState.Complete And Not PageViewer.IsBusy

                Do While True
                    System.Windows.Forms.Application.DoEvents()
                    Try
                        If _pageSource.IndexOf("") > 0 Then Exit Do
                    Catch ex As Exception
                    End Try
                Loop

                Dim WebPageInnerText = PageViewer.Document.Body.InnerText
                Dim BuyerNumber = WebPageInnerText.IndexOf(YahooUserId)

                If BuyerNumber = -1 Then
                    MessageBox.Show("キャンセル枠です ≡KEY≡47614198289" & vbCrLf &
                                   "　取り込みを中止します。")
                    Exit Sub
                End If

                ' Without the marker, the first form is submitted and UnLoadCount grows. With it,
                ' only UnLoadTotal grows.
                Dim MarkerIndex = WebPageInnerText.IndexOf("")
                If MarkerIndex = -1 Then
                    PageViewer.Document.Forms(0).InvokeMember("")
                    Do
                        Application.DoEvents()
                    Loop Until PageViewer.ReadyState = WebBrowserReadyState.Complete And Not PageViewer.IsBusy
                    UnLoadCount += 1
                Else
                    UnLoadTotal += 1
                End If

            Next
            My.Computer.Audio.Play(CurrantDIR & "\tone\Buy.wav", AudioPlayMode.Background)
        End If
        ' Also runs on Cancel, so the summary then shows two zero counts.
        LoadProgress.Visible = False
        MessageBox.Show("落札者無しの件数は " & UnLoadTotal.ToString & "件" & vbCrLf &
                       "取り込みスキップ件数は " & UnLoadCount.ToString & "件")

    End Sub

End Class
