''' <summary>
''' Checks each row of Form1.ItemsGrid for new messages on its transaction page and lists unseen
''' ones from other users in ListView1. The Start handler loads each row's page in the hidden
''' PageBrowser and pumps messages until it completes. PageBrowser_DocumentCompleted stores the raw
''' page source in YahooNaviSyoriTxt, which the Start handler then parses. The handler compares the
''' page's message count with the count stored for that item in the return table and adds only the
''' surplus to the list. HyoujiFlg marks a run in progress so closing is refused, and the click
''' handlers use column 4 of a list item to reach its grid row.
''' </summary>
Public Class Form6
    ''' <summary>
    ''' Row count of ItemsGrid taken at load; it is the loop bound and the progress bar maximum for
    ''' every later run.
    ''' </summary>
    Dim HyoujiNo As Object
    ''' <summary>
    ''' Decoded raw source of the last completed page, written only by PageBrowser_DocumentCompleted
    ''' and read by the Start handler; it stays Nothing until a page completes.
    ''' </summary>
    Dim YahooNaviSyoriTxt As Object
    Dim WhBrowser_Txt As Object = String.Empty
    ''' <summary>
    ''' Used for two things: first the marker position found during the wait loop, then set to 1
    ''' when the auto-run search finds a matching grid row.
    ''' </summary>
    Dim KahukaiSyoriFlg As Object
    Dim ConnectTxt As Object
    ''' <summary>
    ''' Position of the current item's row in the return table, or -1 when Select finds none.
    ''' </summary>
    Dim NaviDataTableIndex As Object
    ''' <summary>
    ''' Number of filled message columns already stored for the current item; it is reset to 0 at
    ''' the end of each row pass so counts do not add up across items.
    ''' </summary>
    Dim NaviRow_Count As Object = 0
    Dim ItemID As Object
    ''' <summary>
    ''' 1 while a run is in progress; FormClosing reads it, and every exit path of the run sets it
    ''' back to 0.
    ''' </summary>
    Dim HyoujiFlg As Object = 0

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads all four tables before any handler searches them; the return table is later looked
        ' up by item ID to learn how many messages were already seen.
        Me.OptionsTableAdapter.Fill21(Me.TradeDataSet.GetVoteTable())
        Me.TradeMTableAdapter.Fill13(Me.TradeDataSet.GetInvoiceTable())
        Me.TradeDTableAdapter.Fill(Me.TradeDataSet.GetRefundTable())
        Me.TradeCTableAdapter.Fill(Me.TradeDataSet.GetReturnTable())
        Me.LoadProgress.Visible = False
        Me.PageBrowser.Visible = False
        ' Snapshot of the ItemsGrid row count at load; the check loop visits only this many rows.
        HyoujiNo = Form1.ItemsGrid.Rows.Count
        ' The count shown is the same snapshot that limits the run.
        Me.CountLabel.Text = ErrorMessages.GetString(1992055306) & HyoujiNo.ToString() & ErrorMessages.GetString(1992055323)
    End Sub

    Private Sub Form6_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' A close during a run is cancelled with a warning sound, but the handler does not return,
        ' so the button re-enable and the save below still run.
        If HyoujiFlg = 1 Then
            System.Media.SystemSounds.Hand.Play()
            e.Cancel = True
        End If
        Form1.MouseButton01.Enabled = True

        ' Validate and EndEdit push pending edits into the table so UpdateData writes them.
        Me.Validate()
        Me.OptionsBindingSource.EndEdit()
        Me.OptionsTableAdapter.UpdateData(Me.TradeDataSet.GetVoteTable())
    End Sub


#Region "更新ロジック"
    'StartButtonを押した時
    Private Sub Form6Browser(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Dim RowIndex As Object
        Dim TorihikiNaviTopTxt As String
        Dim TorihikiNaviBottomTxt As String
        Dim YahooID As Object
        Dim YahooNaviStartNo As Integer
        Dim Temp2 As Integer
        Dim Temp1 As Integer
        Dim TorihikiNaviTxt As Object
        Dim MemberIDPWText As String = String.Empty
        Dim sr As System.IO.StreamReader
        Dim TempFileReadText As String
        Dim KahukaiHantei As Object
        Dim UntiValue As String
        Dim NaviSt As Integer
        Dim NaviEd As Integer
        Dim PassNaviTxt As Object
        Dim YahooNaviDateTxt As String
        Dim KakuninSITxt As Integer
        Dim KakuninEDTxt As Integer
        Dim KakuninFla As Integer
        Dim HyoujiCnt As Integer
        Dim NaviYahooIDTxt As String
        Dim KingakuTxt As String
        Dim myJimuteTxt As String
        Dim KakuninCnt As Integer
        Dim NaviExitFlg2 As Integer
        Dim NaviExitFlg As Integer
        Dim NaviMax As Integer
        Dim GetNaviEDTxt As String
        Dim GetNaviSTTxt As String
        Dim ProductIndex As Object
        Dim SQLNaviTxt As String
        Dim WebNaviEndNo As Integer
        Dim WebNaviStartNo As Integer
        Dim NaviRow As System.Data.DataRow()
        Dim NaviDataRowRow As System.Data.DataRow()
        Dim NewDataRow As System.Data.DataRow
        Dim YahooNaviEndFlg As String
        Dim nnnn As Integer
        Dim lvItem As ListViewItem
        Dim HikitsugiFlg As Integer
        Dim ob As Form5
        Dim KakuninTxt As String
        Dim KakuninIndex As Integer

        ' The run flag is set first so a close during the long loop is refused, and the Start
        ' button is hidden so no second run can begin. Progress values go from 0 to HyoujiNo - 1,
        ' so the bar stops one short of its maximum.
        HyoujiFlg = 1
        Me.ListView1.Enabled = False
        Me.StartButton.Visible = False
        Me.LoadProgress.Visible = True
        Me.LoadProgress.Minimum = 0
        Me.LoadProgress.Maximum = HyoujiNo
        Me.LoadProgress.Value = 0

        ' Store mode is when itaNavi equals the resource text and Store is nonzero; only the other
        ' mode reads the URL template file. A missing marker in the file makes IndexOf or
        ' Substring throw, and nothing here catches it.
        If Form1.itaNavi = ErrorMessages.GetString(1992043723) And Form1.Store <> 0 Then
        Else
            sr = New System.IO.StreamReader(ErrorMessages.GetString(1992044911), System.Text.Encoding.GetEncoding(ErrorMessages.GetString(1992085648)))
            TempFileReadText = sr.ReadToEnd()
            Temp1 = TempFileReadText.IndexOf(ErrorMessages.GetString(1992044919))
            Temp2 = TempFileReadText.IndexOf(ErrorMessages.GetString(1992044064), Temp1)
            ' The template is the text between the two markers, starting 3 characters past the
            ' first marker's position. Example: markers at 10 and 40 give a start of 13 and a
            ' length of 27.
            MemberIDPWText = TempFileReadText.Substring(Temp1 + 3, Temp2 - Temp1 - 3)
            sr.Close()
        End If

        'YahooIDを取得
        YahooID = Form1.YahooUserId

        TorihikiNaviBottomTxt = String.Empty
        TorihikiNaviTopTxt = String.Empty
        YahooNaviStartNo = 0
        For YahooNaviStartNo = 0 To HyoujiNo - 1
            Me.LoadProgress.Value = YahooNaviStartNo
            ' The top and bottom keys identify the transaction; column 0 gives the item ID used
            ' for the table lookup.
            TorihikiNaviTopTxt = Form1.ItemsGrid(ErrorMessages.GetString(1992068858), YahooNaviStartNo).Value
            TorihikiNaviBottomTxt = Form1.ItemsGrid(ErrorMessages.GetString(1992068271), YahooNaviStartNo).Value
            ItemID = Form1.ItemsGrid(0, YahooNaviStartNo).Value

            If Form1.itaNavi = ErrorMessages.GetString(1992043723) And Form1.Store <> 0 Then
                ' The source cell comes from Form1.Dgv1RowSelecetIndex, not the loop row, so every
                ' pass reads the same cell. The part between the two markers is cut out, skipping
                ' 4 characters after the first one.
                PassNaviTxt = Form1.ItemsGrid(ErrorMessages.GetString(1992066969), CInt(Form1.Dgv1RowSelecetIndex)).Value
                NaviSt = 0
                NaviEd = 0
                NaviSt = PassNaviTxt.IndexOf(ErrorMessages.GetString(1992044771), 0)
                NaviEd = PassNaviTxt.IndexOf(ErrorMessages.GetString(1992044792), 0)
                PassNaviTxt = PassNaviTxt.Substring(NaviSt + 4, NaviEd - NaviSt - 4)
                TorihikiNaviTxt = ErrorMessages.GetString(1992044672) + PassNaviTxt + ErrorMessages.GetString(1992044714) + TorihikiNaviTopTxt
            Else
                ' Outside store mode the URL is the template with three placeholders replaced by
                ' the top key, the user ID and the bottom key.
                TorihikiNaviTxt = MemberIDPWText.Replace(ErrorMessages.GetString(1992044802), TorihikiNaviTopTxt).Replace(ErrorMessages.GetString(1992044825), CStr(YahooID)).Replace(ErrorMessages.GetString(1992044816), TorihikiNaviBottomTxt)
            End If

            WhBrowser_Txt = TorihikiNaviTxt
            ' Navigate returns at once; the wait loop below is what holds this pass until the page
            ' is ready.
            Me.PageBrowser.Navigate(WhBrowser_Txt)

            ' Pumps messages until the loaded body contains the marker text, or until a complete
            ' page has gone 30 seconds without it; the checks below then stop the run. DoEvents
            ' lets DocumentCompleted run and refresh YahooNaviSyoriTxt meanwhile.
            Dim waitLimit As Date = Now.AddSeconds(30)
            Do
                Application.DoEvents()
                If Me.PageBrowser.ReadyState = WebBrowserReadyState.Complete And Not Me.PageBrowser.IsBusy Then
                    Application.DoEvents()
                    ConnectTxt = Me.PageBrowser.Document.Body.InnerHtml
                    KahukaiSyoriFlg = ConnectTxt.IndexOf(ErrorMessages.GetString(1992050026))
                    ' A marker at position 0 does not count, since the test is > 0. The time limit
                    ' is checked only in the completed-page branch, so the loop keeps pumping for
                    ' as long as the browser stays busy.
                    If KahukaiSyoriFlg > 0 Or Now > waitLimit Then
                        Exit Do
                    End If
                End If
            Loop

            ' InnerText is the visible text. If the user ID is absent, the whole run ends with a
            ' message; the Start button stays hidden after this and the other early exits.
            UntiValue = Me.PageBrowser.Document.Body.InnerText
            KahukaiHantei = UntiValue.IndexOf(YahooID)
            If KahukaiHantei = -1 Then
                System.Media.SystemSounds.Hand.Play()
                MessageBox.Show(ErrorMessages.GetString(1992044847))
                HyoujiFlg = 0
                Me.LoadProgress.Visible = False
                Me.ListView1.Enabled = True
                Exit Sub
            End If

            ' If this text is found on the page, the run also ends at once.
            KahukaiHantei = UntiValue.IndexOf(ErrorMessages.GetString(1992055514))
            If KahukaiHantei > -1 Then
                System.Media.SystemSounds.Hand.Play()
                MessageBox.Show(ErrorMessages.GetString(1992055551))
                HyoujiFlg = 0
                Me.LoadProgress.Visible = False
                Me.ListView1.Enabled = True
                Exit Sub
            End If

            ' This check uses the raw source from DocumentCompleted rather than the body text; if
            ' the bottom key is absent, the page is not taken as this transaction's.
            If YahooNaviSyoriTxt.IndexOf(TorihikiNaviBottomTxt) = -1 Then
                MessageBox.Show(ErrorMessages.GetString(1992055620))
                HyoujiFlg = 0
                Me.LoadProgress.Visible = False
                Me.ListView1.Enabled = True
                Exit Sub
            End If

            ' Counters are cleared for every row, because the counting loops below rely on
            ' starting at 0.
            KakuninCnt = 0
            NaviExitFlg = 0
            KakuninSITxt = 0
            NaviMax = 0
            KakuninEDTxt = 0
            NaviExitFlg2 = 0
            KakuninFla = 0

            If Form1.itaNavi = ErrorMessages.GetString(1992043723) And Form1.Store <> 0 Then

                ' Counts message markers, moving the search start 10 characters past each hit (9
                ' in the other mode). Example: hits at 100 and 250 give KakuninCnt = 2, and the
                ' next search from 260 returns -1. A hit at index 0 is not counted.
                Do While NaviExitFlg <> -1
                    NaviExitFlg = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992050543), NaviMax)
                    NaviMax = NaviExitFlg + 10
                    If NaviExitFlg > 0 Then
                        KakuninCnt = KakuninCnt + 1
                    End If
                Loop

            Else

                Do While NaviExitFlg <> -1
                    NaviExitFlg = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992050558), NaviMax)
                    NaviMax = NaviExitFlg + 9
                    If NaviExitFlg > 0 Then
                        KakuninCnt = KakuninCnt + 1
                    End If
                Loop
            End If

            Try
                ' An empty Select result makes NaviRow(0) throw, and the catch turns that into -1.
                NaviRow = Me.TradeDataSet.GetReturnTable().Select(ErrorMessages.GetString(1992041660) & ItemID.ToString() & "")
                NaviDataTableIndex = Me.TradeDataSet.GetReturnTable().Rows.IndexOf(NaviRow(0))
            Catch ex As Exception
                NaviDataTableIndex = -1
            End Try

            If NaviDataTableIndex = -1 Then

                ' A first-seen item gets a row with its ID in each of the three tables, so later
                ' runs find it. Integer.Parse needs ItemID to be numeric text. With NaviRow_Count
                ' left at 0, every message on the page counts as new.
                NewDataRow = Me.TradeDataSet.GetReturnTable().NewRow()
                NewDataRow(ErrorMessages.GetString(1992206404)) = Integer.Parse(ItemID)
                Me.TradeDataSet.GetReturnTable().Rows.Add(NewDataRow)
                NewDataRow = Me.TradeDataSet.GetRefundTable().NewRow()
                NewDataRow(ErrorMessages.GetString(1992206404)) = Integer.Parse(ItemID)
                Me.TradeDataSet.GetRefundTable().Rows.Add(NewDataRow)
                NewDataRow = Me.TradeDataSet.GetInvoiceTable().NewRow()
                NewDataRow(ErrorMessages.GetString(1992206404)) = Integer.Parse(ItemID)
                Me.TradeDataSet.GetInvoiceTable().Rows.Add(NewDataRow)
                NaviDataRowRow = Me.TradeDataSet.GetReturnTable().Select(ErrorMessages.GetString(1992041660) & ItemID.ToString() & "")
                NaviDataTableIndex = Me.TradeDataSet.GetReturnTable().Rows.IndexOf(NaviDataRowRow(0))
            Else
                Try
                    nnnn = 1
                    Do

                        ' Columns named 1 to 30 hold stored messages, and counting stops at the
                        ' first empty one. Example: columns 1 to 3 filled and column 4 empty gives
                        ' NaviRow_Count = 3. A null cell or missing column throws, and the
                        ' exception is swallowed with the count reached so far.
                        YahooNaviEndFlg = Me.TradeDataSet.GetReturnTable().Rows(NaviDataTableIndex)(nnnn.ToString())

                        If YahooNaviEndFlg = String.Empty Then
                            Exit Do
                        Else
                            NaviRow_Count = NaviRow_Count + 1
                        End If
                        nnnn = nnnn + 1

                    Loop While nnnn <= 30
                Catch ex As Exception

                End Try
            End If

            ' Parse positions restart at 0 for each page, since every IndexOf below searches
            ' onward from the previous end.
            WebNaviEndNo = 0
            WebNaviStartNo = 0
            SQLNaviTxt = String.Empty
            GetNaviSTTxt = String.Empty
            GetNaviEDTxt = String.Empty
            YahooNaviDateTxt = String.Empty
            myJimuteTxt = String.Empty
            NaviYahooIDTxt = String.Empty
            KingakuTxt = String.Empty
            HyoujiCnt = 0

            If Form1.itaNavi = ErrorMessages.GetString(1992043723) And Form1.Store <> 0 Then

                ' In store mode only the first field is parsed from the page; the other two are
                ' the grid's own keys, so column 4 equals top plus bottom key.
                WebNaviStartNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992055665), WebNaviEndNo)
                WebNaviEndNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992055555), WebNaviStartNo + 7)
                GetNaviSTTxt = YahooNaviSyoriTxt.Substring(WebNaviStartNo + 7, WebNaviEndNo - WebNaviStartNo - 7)
                GetNaviEDTxt = TorihikiNaviTopTxt
                YahooNaviDateTxt = TorihikiNaviBottomTxt

            Else

                ' The three header fields are read in page order, each search starting from where
                ' the last one ended, so their order on the page matters.
                WebNaviStartNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992055580), WebNaviEndNo)
                WebNaviEndNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992042079), WebNaviStartNo + 8)
                GetNaviSTTxt = YahooNaviSyoriTxt.Substring(WebNaviStartNo + 8, WebNaviEndNo - WebNaviStartNo - 8)
                WebNaviStartNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992055589), WebNaviEndNo)
                WebNaviEndNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992042079), WebNaviStartNo + 7)
                GetNaviEDTxt = YahooNaviSyoriTxt.Substring(WebNaviStartNo + 7, WebNaviEndNo - WebNaviStartNo - 7)
                WebNaviStartNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992055752), WebNaviEndNo)
                WebNaviEndNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992042030), WebNaviStartNo + 8)
                YahooNaviDateTxt = YahooNaviSyoriTxt.Substring(WebNaviStartNo + 8, WebNaviEndNo - WebNaviStartNo - 8)
            End If

            If KakuninCnt = -1 Then
                Exit For
            End If

            ' Counts down from the page's message count to the stored count, parsing one message
            ' per pass from the last end position. Example: 5 on the page and 3 stored shows 2
            ' messages. If the stored count is as high or higher, no message is parsed.
            Do While KakuninCnt > NaviRow_Count

                If KakuninCnt = -1 Then
                    Exit Do
                End If

                If Form1.itaNavi = ErrorMessages.GetString(1992043723) And Form1.Store <> 0 Then

                    ' Each pass first finds the next message marker from the last end position and
                    ' then searches inside that message, so messages are read in page order. The
                    ' unwanted text is removed from the first and last fields.
                    WebNaviStartNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992050543), WebNaviEndNo)
                    WebNaviStartNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992050680), WebNaviStartNo + 10)
                    WebNaviEndNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992050679), WebNaviStartNo + 2)
                    myJimuteTxt = YahooNaviSyoriTxt.Substring(WebNaviStartNo + 2, WebNaviEndNo - WebNaviStartNo - 2)
                    myJimuteTxt = myJimuteTxt.Replace(ErrorMessages.GetString(1992050572), String.Empty)

                    WebNaviStartNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992050585), WebNaviEndNo)
                    WebNaviStartNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992042092), WebNaviStartNo + 5)
                    WebNaviEndNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992042079), WebNaviStartNo + 1)
                    NaviYahooIDTxt = YahooNaviSyoriTxt.Substring(WebNaviStartNo + 1, WebNaviEndNo - WebNaviStartNo - 1)

                    WebNaviStartNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992050581), WebNaviEndNo)
                    WebNaviEndNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992042079), WebNaviStartNo + 8)
                    KingakuTxt = YahooNaviSyoriTxt.Substring(WebNaviStartNo + 8, WebNaviEndNo - WebNaviStartNo - 8)
                    KingakuTxt = KingakuTxt.Replace(ErrorMessages.GetString(1992044262), String.Empty)

                Else

                    WebNaviStartNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992050558), WebNaviEndNo)
                    WebNaviEndNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992042079), WebNaviStartNo + 12)
                    ' The length subtracts 13 while the start skips 12, so the character just
                    ' before the end marker is dropped. Example: start 100 and end 130 take
                    ' characters 112 to 128.
                    myJimuteTxt = YahooNaviSyoriTxt.Substring(WebNaviStartNo + 12, WebNaviEndNo - WebNaviStartNo - 13)

                    WebNaviStartNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992050585), WebNaviEndNo)
                    WebNaviEndNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992042030), WebNaviStartNo + 5)
                    NaviYahooIDTxt = YahooNaviSyoriTxt.Substring(WebNaviStartNo + 5, WebNaviEndNo - WebNaviStartNo - 5)

                    WebNaviStartNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992055769), WebNaviEndNo)
                    WebNaviEndNo = YahooNaviSyoriTxt.IndexOf(ErrorMessages.GetString(1992042079), WebNaviStartNo + 5)
                    KingakuTxt = YahooNaviSyoriTxt.Substring(WebNaviStartNo + 5, WebNaviEndNo - WebNaviStartNo - 5)

                End If

                lvItem = New ListViewItem

                ' The user's own messages are not listed, but they still use up one pass of the
                ' countdown.
                If NaviYahooIDTxt = YahooID Then

                Else

                    HyoujiCnt = HyoujiCnt + 1

                    lvItem.ImageIndex = 2

                    ' The first two characters pick the label; text shorter than two characters
                    ' makes Substring throw, and an unmatched prefix is shown as it is.
                    ProductIndex = myJimuteTxt.Substring(0, 2)

                    If ProductIndex = ErrorMessages.GetString(1992055765) Then
                        ProductIndex = ErrorMessages.GetString(1992055778)
                    ElseIf ProductIndex = ErrorMessages.GetString(1992055793) Then
                        ProductIndex = ErrorMessages.GetString(1992055694)
                    ElseIf ProductIndex = ErrorMessages.GetString(1992055699) And NaviYahooIDTxt = YahooID Then
                        ProductIndex = ErrorMessages.GetString(1992055720)
                    ElseIf ProductIndex = ErrorMessages.GetString(1992055743) Then
                        ProductIndex = ErrorMessages.GetString(1992055732)
                    ElseIf ProductIndex = ErrorMessages.GetString(1992055899) Then
                        ProductIndex = ErrorMessages.GetString(1992055888)
                    ElseIf ProductIndex = ErrorMessages.GetString(1992055699) And NaviYahooIDTxt <> YahooID Then
                        ProductIndex = ErrorMessages.GetString(1992055911)
                    ElseIf ProductIndex = ErrorMessages.GetString(1992055926) Then
                        ProductIndex = ErrorMessages.GetString(1992095748)
                    End If

                    lvItem.SubItems.Add(KingakuTxt)
                    lvItem.SubItems.Add(ProductIndex)
                    lvItem.SubItems.Add(GetNaviSTTxt)
                    ' Column 4 is the key that Click and DoubleClick match against. In store mode
                    ' it equals top plus bottom key, the same text searched for in ItemsGrid below.
                    lvItem.SubItems.Add(GetNaviEDTxt + YahooNaviDateTxt)
                    ' Image 2 and the yellow back color mark the item as unread; DoubleClick
                    ' checks image 2.
                    Me.ListView1.Items.Add(lvItem).BackColor = Color.Yellow

                End If

                KakuninCnt = KakuninCnt - 1

            Loop

            ' For auto run, the first grid row whose column contains top plus bottom key is
            ' selected and scrolled into view. Form5 then opens modally, which holds the loop
            ' until it closes.
            If Me.AutoRunCheckBox.CheckState.ToString() = ErrorMessages.GetString(1992043723) Then
                For RowIndex = 0 To Form1.ItemsGrid.Rows.Count - 1
                    KakuninTxt = Form1.ItemsGrid(ErrorMessages.GetString(1992179260), CInt(RowIndex)).Value.ToString()
                    KakuninIndex = KakuninTxt.IndexOf(TorihikiNaviTopTxt + TorihikiNaviBottomTxt)
                    If KakuninIndex > -1 Then
                        KahukaiSyoriFlg = 1
                        Exit For
                    End If
                Next
                If KahukaiSyoriFlg = 1 Then
                    Form1.ItemsGrid.CurrentCell = Form1.ItemsGrid.Rows(RowIndex).Cells(0)
                    Form1.ItemsGrid.FirstDisplayedScrollingRowIndex = RowIndex
                End If

                HikitsugiFlg = 0
                ' NavimationSize is forced to 1 only while Form5 is open and is put back only if
                ' this code changed it.
                If Form1.NavimationSize = 0 Then
                    Form1.NavimationSize = 1
                    HikitsugiFlg = 1
                End If
                Form1.Button09.Enabled = False
                ob = New Form5
                ob.ShowDialog(Me)
                ob.Dispose()

                If HikitsugiFlg = 1 Then
                    Form1.NavimationSize = 0
                End If
            End If

            ' Resetting here keeps the stored count from carrying over into the next item.
            NaviRow_Count = 0

        Next

        If Me.AutoRunCheckBox.CheckState.ToString() <> ErrorMessages.GetString(1992043723) Then
            ' The completion sound plays only when auto run is off.
            My.Computer.Audio.Play(Form1.CurrantDIR & ErrorMessages.GetString(1992041203), AudioPlayMode.Background)
        End If
        Me.LoadProgress.Visible = False
        Me.CountLabel.Text = ErrorMessages.GetString(1992055811)
        HyoujiFlg = 0
        Me.ListView1.Enabled = True
        MessageBox.Show(ErrorMessages.GetString(1992056028))

    End Sub

    Private Sub PageBrowser_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles PageBrowser.DocumentCompleted
        ' Copies the whole document stream into a byte array and decodes it with the document's
        ' own encoding, so the parsing sees the raw source rather than the rendered body. An empty
        ' stream gives an empty array and an empty string.
        Dim bb(CInt(Me.PageBrowser.DocumentStream.Length - 1)) As Byte
        Me.PageBrowser.DocumentStream.Read(bb, 0, CInt(Me.PageBrowser.DocumentStream.Length))

        YahooNaviSyoriTxt = System.Text.Encoding.GetEncoding(Me.PageBrowser.Document.Encoding).GetString(bb)

    End Sub
#End Region

    'ListViewをクリックすると
    Private Sub Form6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.Click

        ' A click that leaves nothing selected does nothing.
        If Me.ListView1.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        Dim lvItem2 As New ListViewItem
        lvItem2 = Me.ListView1.SelectedItems(0)
        Dim NaviNOtext As String = lvItem2.SubItems(4).Text
        Dim NaviAllCount As Integer

        For NaviAllCount = 0 To Form1.ItemsGrid.Rows.Count - 1
            ' The first grid row whose column matches the prefix followed by the item's key
            ' becomes current. The key goes into the pattern as it is, so any regex metacharacters
            ' in it take part in matching.
            If System.Text.RegularExpressions.Regex.IsMatch(Form1.ItemsGrid.Rows(NaviAllCount).Cells(ErrorMessages.GetString(1992179260)).Value.ToString(), ErrorMessages.GetString(1992048105) & NaviNOtext.ToString()) Then
                Form1.ItemsGrid.CurrentCell = Form1.ItemsGrid.Rows(NaviAllCount).Cells(0)
                Exit For
            End If
        Next

    End Sub

    'ダブルクリック
    Private Sub Form6_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Dim Sender2 As ListView = CType(sender, ListView)
        Dim CurrentRwsSS As Integer = Sender2.FocusedItem.Index

        ' Form5's default instance is closed before the next view is opened.
        Form5.Close()
        Form1.Button09.Enabled = False

        ' One transaction can add several unread items with the same key, so all of them are
        ' marked read together with image 1 and a pale color.
        If Me.ListView1.SelectedItems(0).ImageIndex = 2 Then
            Dim lvItem1 As ListViewItem
            lvItem1 = Me.ListView1.SelectedItems(0)
            Dim Refreshuntinotext As String = lvItem1.SubItems(4).Text
            Dim Refreshuntino As Integer
            Dim JimukyoutibiTo As Integer
            Refreshuntino = Me.ListView1.Items.Count
            For JimukyoutibiTo = 0 To Refreshuntino - 1
                If Refreshuntinotext = Me.ListView1.Items.Item(JimukyoutibiTo).SubItems(4).Text Then
                    Me.ListView1.Items.Item(JimukyoutibiTo).ImageIndex = 1
                    Me.ListView1.Items.Item(JimukyoutibiTo).BackColor = Color.MintCream
                End If
            Next
        End If

        ' NavimationSize picks the target: RefreshButton on Form1 when 1, otherwise Form5.
        If Form1.NavimationSize = 1 Then
            Form1.RefreshButton.PerformClick()
        Else
            Form5.Show()
        End If

    End Sub

End Class
