' Reads item records from paged web results into the schedule table of GarvetecDatas, then passes
' that table to FifthModel.Update. ScrapeListings first takes a base URL out of a local text file
' and loads it in ResultViewer to read the total item count. It then loads each page by appending
' the page number to that URL. Each page's HTML comes from the shared _pageSource field, is cut
' down to one region, and is scanned field by field with a moving cursor, adding one new row per
' item. The run stops early with a message when the user ID is absent from PageViewer's body text,
' or after saving when a logged-off marker is found.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Text.RegularExpressions
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    Private Sub ScrapeListings(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Dim TotalRecCnt, PageRecCnt, itemST_count As Integer
        Dim Item_html As String
        Dim ItemNo As String
        Dim Item_Name As String
        Dim k, tempi, i, cnt As Integer
        Dim Item_Price, Item_BidEx, Item_End, Item_Bid, Item_User, Item_TS As String
        Dim IEPath, BidNonePath, tempstr, pagecnt, TotalPageCnt, BodyText, PriceStr As String
        Dim tempLen, tempEnd, cutPos, PriceVal As Integer
        Dim TotalCnt As Double
        Dim pt, LogoutPt, PageUrl, pageLen As Object
        Dim RowItem As GarvetecDatasDataSet.出品中Row
        Dim SR As IO.StreamReader

        ' Clears the grid by always removing index 0, once per row counted at the start, because
        ' the remaining rows shift down after each removal.
        If ResultGrid.Rows.Count > 0 Then

            For tempi = 0 To ResultGrid.Rows.Count - 1
                ResultGrid.Rows.RemoveAt(0)
            Next
        End If


        ' Reads the whole file at once, using an encoding looked up by name, and closes the reader
        ' before any parsing starts.
        SR = New StreamReader(StringTable.GetString(1992044911), System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)))

        tempstr = SR.ReadToEnd()
        SR.Close()

        tempLen = tempstr.IndexOf(StringTable.GetString(1992035510))

        ' The end marker is searched from the start marker's position. If the start marker is
        ' missing, tempLen is -1, and IndexOf with a negative start index throws
        ' ArgumentOutOfRangeException.
        tempEnd = tempstr.IndexOf(StringTable.GetString(1992044064), tempLen)

        ' Takes the text between the two markers, skipping the first 4 characters after the start
        ' match. For example, with the start at 10 and the end at 30, this is Substring(14, 16),
        ' which is characters 14 through 29.
        Item_html = tempstr.Substring(tempLen + 4, tempEnd - tempLen - 4)

        LoadProgress.Visible = True

        pagecnt = String.Empty

        IEPath = Item_html
        ' Pumps window messages with no time limit until the browser reports Complete and is no
        ' longer busy.
        ResultViewer.Navigate(IEPath)
        Do
            Application.DoEvents()
        Loop Until ResultViewer.ReadyState = WebBrowserReadyState.Complete And Not ResultViewer.IsBusy

        ' This spins until the marker appears after position 0, for at most 30 seconds; the user
        ' ID check below then stops a page without it. Exceptions are swallowed while
        ' _pageSource is not yet readable.
        Dim waitLimit As Date = Now.AddSeconds(30)
        Do While Now < waitLimit
            Application.DoEvents()
            Try
                pagecnt = _pageSource.IndexOf(StringTable.GetString(1992035655))
                If pagecnt > 0 Then Exit Do
            Catch ex As Exception

            End Try
        Loop

        ' The user ID check uses PageViewer's rendered body text, while the marker checks that
        ' follow use the raw _pageSource string.
        BodyText = PageViewer.Document.Body.InnerText
        pt = BodyText.IndexOf(YahooUserId)

        If pt = -1 Then
            MessageBox.Show(StringTable.GetString(1992044847))

            LoadProgress.Visible = False

        Else

            LogoutPt = _pageSource.IndexOf(StringTable.GetString(1992035694))

            ' A match here is treated as logged off. Pending edits are committed and the schedule
            ' table is saved before the early exit, so rows added earlier in the session are still
            ' written.
            If LogoutPt > -1 Then

                'ログオフ状態
                System.Media.SystemSounds.Asterisk.Play()
                MessageBox.Show(StringTable.GetString(1992035591))

                LoadProgress.Visible = False
                Label22.Visible = False
                Me.Validate()
                LookupBinding.EndEdit()
                FifthModel.Update(GarvetecDatas.GetScheduleTable())
                Exit Sub

            End If

            TotalRecCnt = 0
            PageRecCnt = 0
            Item_BidEx = String.Empty
            itemST_count = 0
            ItemNo = String.Empty
            Item_Name = String.Empty
            Item_Price = String.Empty
            Item_End = String.Empty
            Item_Bid = String.Empty
            Item_User = String.Empty
            Item_TS = String.Empty
            BidNonePath = String.Empty

            ' TotalRecCnt acts as a search cursor. It moves to 14 characters past the first
            ' marker, and the count is read from there up to the closing marker.
            PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035646), TotalRecCnt)
            TotalRecCnt = TotalRecCnt + PageRecCnt + 14

            PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035778), TotalRecCnt)
            TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042079), PageRecCnt + 3)
            '件数を計算
            itemST_count = Int32.Parse(_pageSource.Substring(PageRecCnt + 3, TotalRecCnt - PageRecCnt - 3))

            TotalRecCnt = 0
            PageRecCnt = 0

            '頁数計算処理
            '50で割って小数点以下は切り上げ
            TotalCnt = itemST_count / 50
            ' The quotient's text form decides the page count. Text before the marker string is
            ' parsed and 1 is added. When the marker is absent, the text is used as is, so 100
            ' items give 2.0 and then "2", which LoadProgress.Maximum takes as 2 under Option
            ' Strict Off.
            TotalPageCnt = TotalCnt.ToString
            Dim PestionChar As Integer
            PestionChar = TotalPageCnt.IndexOf(StringTable.GetString(1992044792))
            If PestionChar = -1 Then

            Else
                TotalPageCnt = (Int32.Parse(TotalPageCnt.Substring(0, PestionChar)) + 1).ToString
            End If
            i = 0
            LoadProgress.Minimum = 0
            LoadProgress.Maximum = TotalPageCnt
            LoadProgress.Value = 0

            cnt = 0
            k = 0
            ' The outer loop loads one page per pass until the number of items read equals the
            ' parsed total. cnt counts items across all pages, and i is the page number.
            Do Until itemST_count = cnt
                i = i + 1
                LoadProgress.Value = i
                ' The page URL is the base URL with the page number appended, for example the base
                ' followed by "3" on the third pass.
                PageUrl = Item_html & i.ToString

                ResultViewer.Navigate(PageUrl)
                Do
                    Application.DoEvents()
                Loop Until ResultViewer.ReadyState = WebBrowserReadyState.Complete And Not ResultViewer.IsBusy

                waitLimit = Now.AddSeconds(30)
                Do While Now < waitLimit
                    Application.DoEvents()
                    Try
                        pagecnt = _pageSource.IndexOf(StringTable.GetString(1992035655))
                        If pagecnt > 0 Then Exit Do
                    Catch ex As Exception

                    End Try
                Loop

                ' Trims _pageSource to start at the first region marker. The end marker is then
                ' searched in the trimmed string, so cutPos is relative to that string. Either
                ' marker being absent gives -1, which makes Substring throw.
                pageLen = _pageSource.Length
                cutPos = _pageSource.IndexOf(StringTable.GetString(1992035819), 0)
                _pageSource = _pageSource.Substring(cutPos, pageLen - cutPos)
                cutPos = _pageSource.IndexOf(StringTable.GetString(1992035837), 0)
                _pageSource = _pageSource.Substring(0, cutPos)

                ' The inner loop reads one item per pass. Every field follows the same pattern:
                ' find an opening marker at or after the cursor, skip a fixed number of
                ' characters, read up to a closing marker, then move the cursor past that closing
                ' marker.
                Do
                    cnt = cnt + 1
                    k = k + 1

                    PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035726), TotalRecCnt)
                    TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042079), PageRecCnt + 8)
                    ItemNo = _pageSource.Substring(PageRecCnt + 8, TotalRecCnt - PageRecCnt - 8)
                    TotalRecCnt = TotalRecCnt + 1

                    PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035737), TotalRecCnt)
                    TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042030), PageRecCnt + 6)
                    Item_Name = _pageSource.Substring(PageRecCnt + 6, TotalRecCnt - PageRecCnt - 6)
                    TotalRecCnt = TotalRecCnt + 1
                    ' A field equal to one fixed table string is replaced with another fixed
                    ' string. The same substitution is repeated for most of the fields below.
                    If Item_Name = StringTable.GetString(1992035732) Then
                        Item_Name = StringTable.GetString(1992047164)
                    End If

                    PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042092), TotalRecCnt)
                    TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042079), PageRecCnt + 1)
                    Item_Price = _pageSource.Substring(PageRecCnt + 1, TotalRecCnt - PageRecCnt - 1)
                    TotalRecCnt = TotalRecCnt + 1
                    If Item_Price = StringTable.GetString(1992035732) Then
                        Item_Price = StringTable.GetString(1992047164)
                    End If

                    PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035747), TotalRecCnt)
                    TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035762), PageRecCnt + 10)
                    Item_End = _pageSource.Substring(PageRecCnt + 10, TotalRecCnt - PageRecCnt - 10)
                    TotalRecCnt = TotalRecCnt + 2
                    If Item_End = StringTable.GetString(1992035732) Then
                        Item_End = StringTable.GetString(1992047164)
                    End If

                    PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035919), TotalRecCnt)
                    TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042079), PageRecCnt + 7)
                    Item_BidEx = _pageSource.Substring(PageRecCnt + 7, TotalRecCnt - PageRecCnt - 7)
                    TotalRecCnt = TotalRecCnt + 1

                    ' This second read overwrites the Item_BidEx value from the previous block.
                    ' Only the cursor movement from that block carries forward, and Item_BidEx is
                    ' overwritten again further down.
                    PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035929), TotalRecCnt)
                    TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042079), PageRecCnt + 7)
                    Item_BidEx = _pageSource.Substring(PageRecCnt + 7, TotalRecCnt - PageRecCnt - 7)
                    TotalRecCnt = TotalRecCnt + 1
                    If Item_BidEx = StringTable.GetString(1992035732) Then
                        Item_BidEx = StringTable.GetString(1992047164)
                    End If

                    ' When Store is nonzero, this field is skipped, so the cursor does not move
                    ' past it and Item_Bid keeps the value it held before.
                    If Store = 0 Then
                        PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035919), TotalRecCnt)
                        TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042079), PageRecCnt + 7)
                        Item_Bid = _pageSource.Substring(PageRecCnt + 7, TotalRecCnt - PageRecCnt - 7)
                        TotalRecCnt = TotalRecCnt + 1
                        If Item_Bid = StringTable.GetString(1992035732) Then
                            Item_Bid = StringTable.GetString(1992047164)
                        End If
                    End If

                    PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035919), TotalRecCnt)
                    TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042079), PageRecCnt + 7)
                    Item_User = _pageSource.Substring(PageRecCnt + 7, TotalRecCnt - PageRecCnt - 7)
                    If Item_User = StringTable.GetString(1992035732) Then
                        Item_User = StringTable.GetString(1992047164)
                    End If
                    ' An empty result falls back to a different opening marker with a 2-character
                    ' offset, searched from the cursor left by the first attempt.
                    If Item_User = String.Empty Then
                        PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035924), TotalRecCnt)
                        TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042079), PageRecCnt + 2)
                        Item_User = _pageSource.Substring(PageRecCnt + 2, TotalRecCnt - PageRecCnt - 2)
                    End If
                    TotalRecCnt = TotalRecCnt + 1

                    PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035919), TotalRecCnt)
                    TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042079), PageRecCnt + 7)
                    Item_TS = _pageSource.Substring(PageRecCnt + 7, TotalRecCnt - PageRecCnt - 7)
                    If Item_TS = StringTable.GetString(1992035732) Then
                        Item_TS = StringTable.GetString(1992047164)
                    End If
                    If Item_TS = String.Empty Then
                        PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035924), TotalRecCnt)
                        TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042079), PageRecCnt + 2)
                        Item_TS = _pageSource.Substring(PageRecCnt + 2, TotalRecCnt - PageRecCnt - 2)
                    End If
                    TotalRecCnt = TotalRecCnt + 1

                    PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035919), TotalRecCnt)
                    TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042079), PageRecCnt + 7)
                    BidNonePath = _pageSource.Substring(PageRecCnt + 7, TotalRecCnt - PageRecCnt - 7)
                    If BidNonePath = StringTable.GetString(1992035732) Then
                        BidNonePath = StringTable.GetString(1992047164)
                    End If
                    If BidNonePath = String.Empty Then
                        PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035924), TotalRecCnt)
                        TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042079), PageRecCnt + 2)
                        BidNonePath = _pageSource.Substring(PageRecCnt + 2, TotalRecCnt - PageRecCnt - 2)
                        ' There is a second fallback for this field, using the 1-character-offset
                        ' marker that was also used for the price.
                        If BidNonePath = String.Empty Then
                            PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042092), TotalRecCnt)
                            TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992042079), PageRecCnt + 1)
                            BidNonePath = _pageSource.Substring(PageRecCnt + 1, TotalRecCnt - PageRecCnt - 1)
                        End If
                    End If

                    PriceStr = String.Empty
                    ' Which marker BidNonePath contains chooses the multiplier for the digits left
                    ' after the Regex.Replace. For digits "5", the result is 241 × 5 = 1205, or 5,
                    ' or 10 × 5 = 50. Int32.Parse throws if nothing numeric remains.
                    If BidNonePath.IndexOf(StringTable.GetString(1992035939)) > -1 Then
                        PriceVal = 241 * Int32.Parse(Regex.Replace(BidNonePath, StringTable.GetString(1992041976), String.Empty))
                        PriceStr = PriceVal.ToString
                    ElseIf BidNonePath.IndexOf(StringTable.GetString(1992035962)) > -1 Then
                        PriceVal = Int32.Parse(Regex.Replace(BidNonePath, StringTable.GetString(1992041976), String.Empty))
                        PriceStr = PriceVal.ToString
                    Else
                        PriceVal = Int32.Parse(CStr(10 * Int32.Parse(Regex.Replace(BidNonePath, StringTable.GetString(1992041976), String.Empty))))
                        PriceStr = PriceVal.ToString
                    End If
                    TotalRecCnt = TotalRecCnt + 1

                    ' The name marker is searched starting from the next item marker after the
                    ' cursor. The text read there becomes the final Item_BidEx, and the cursor
                    ' ends up past it.
                    PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035726), TotalRecCnt)
                    PageRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035737), PageRecCnt)
                    TotalRecCnt = _pageSource.IndexOf(StringTable.GetString(1992035953), PageRecCnt + 6)
                    Item_BidEx = _pageSource.Substring(PageRecCnt + 6, TotalRecCnt - PageRecCnt - 6)
                    TotalRecCnt = TotalRecCnt + 1

                    ' Setting PrimaryKey to Nothing removes the table's key constraint, so rows
                    ' whose former key values repeat can still be added.
                    GarvetecDatas.GetScheduleTable().PrimaryKey = Nothing
                    RowItem = CType(GarvetecDatas.GetScheduleTable().NewRow(), GarvetecDatasDataSet.出品中Row)
                    ' The running count cnt is stored, so rows are numbered consecutively across
                    ' pages rather than restarting on each page.
                    RowItem(StringTable.GetString(1992206404)) = cnt
                    RowItem(StringTable.GetString(1992226668)) = ItemNo
                    RowItem(StringTable.GetString(1992226685)) = Item_Price
                    RowItem(StringTable.GetString(1992226565)) = Item_End
                    If Item_Bid = StringTable.GetString(1992047156) Or Item_Bid = String.Empty Then
                        Item_Bid = StringTable.GetString(1992047164)
                    End If
                    ' Placeholder or empty values become the fixed substitute string, and every
                    ' "-" character is then replaced with "0" before storing.
                    RowItem(StringTable.GetString(1992226599)) = Item_Bid.Replace("-"c, "0"c)
                    If Item_User = StringTable.GetString(1992047156) Or Item_User = String.Empty Then
                        Item_User = StringTable.GetString(1992047164)
                    End If
                    RowItem(StringTable.GetString(1992226608)) = Item_User.Replace("-"c, "0"c)
                    RowItem(StringTable.GetString(1992226755)) = Item_TS
                    RowItem(StringTable.GetString(1992226770)) = BidNonePath
                    RowItem(StringTable.GetString(1992226691)) = Item_BidEx
                    RowItem(StringTable.GetString(1992226713)) = Item_Name
                    RowItem(StringTable.GetString(1992226709)) = PriceStr
                    GarvetecDatas.GetScheduleTable().Rows.Add(RowItem)

                    ' k counts the items on the current page. After 50 items, or when the total is
                    ' reached, the cursor is reset to 0, because the next page replaces
                    ' _pageSource.
                    If k = 50 Or itemST_count = cnt Then
                        k = 0
                        TotalRecCnt = 0
                        Exit Do
                    End If
                Loop
            Loop

            ' After the last page, pending edits are committed and the filled schedule table is
            ' passed to FifthModel.Update, the same path used on the logged-off exit.
            cnt = 0
            System.Media.SystemSounds.Asterisk.Play()
            LoadProgress.Visible = False
            Me.Validate()
            LookupBinding.EndEdit()
            FifthModel.Update(GarvetecDatas.GetScheduleTable())
        End If
    End Sub
End Class
