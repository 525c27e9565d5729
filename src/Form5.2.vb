' RunScan fills this form with entries scraped from a web page when the form is first shown. It
' builds a URL, either from the selected grid row of Form1 or from a template file, loads it in
' WebBrowser1 and waits for the page to finish. It stops if the own ID from Form1 is not in the
' page text. When _selectedIndex is 0, it counts entry markers in _pageContent and finds or
' creates rows keyed by _lastSelectedItem in three dataset tables. It then parses the entries not
' yet stored into those rows and rebuilds ListView1 from them. _lastIndex is 1 while the scan
' runs; each handled early exit and the normal end set it back to 0.
Option Explicit On
Option Strict Off
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the form's Shown event, so the whole scan runs on the UI thread inside this handler;
    ''' the Application.DoEvents calls in the wait loops keep the form responsive while pages load.
    ''' </summary>
    Private Sub RunScan(ByVal e As System.Object, ByVal Saisei As System.EventArgs) Handles Me.Shown

        ' _lastIndex = 1 marks a scan in progress; every Exit Sub below sets it back to 0 first,
        ' as does the end of the handler.
        _lastIndex = 1

        '小画面なら
        If My.Forms.Form1.NavimationSize = 1 Then
            ' In the small layout the form shrinks to 272 by 94 and Panel4 moves to the corner;
            ' the same NavimationSize check closes the form when the scan ends.
            Me.MinimumSize = New Size(272, 94)
            Me.Size = New Size(272, 94)
            Panel4.Location = New Point(3, 3)
        End If


        Dim itemTitle As String
        Dim MakerID As String
        Dim ownId As Object
        Dim startMarkerPos As Integer
        Dim listingUrl As String = String.Empty
        Dim ownIdPos As Object
        Dim markerPos As Object
        Dim pageHtml As Object
        Dim pageText As String
        Dim itemCellText As String
        Dim endMarkerPos As Integer


        ' Inputs come from Form1: TextBox7 is the title put into the URL, YahooUserId is the own
        ' ID looked for in page text and entry names, and TextBox2 fills the maker placeholder of
        ' the template.
        itemTitle = My.Forms.Form1.TextBox7.Text
        ownId = My.Forms.Form1.YahooUserId
        MakerID = My.Forms.Form1.TextBox2.Text
        ' Two modes: when itaNavi equals a fixed string and Store is nonzero, the URL comes from
        ' the selected grid row; otherwise it comes from a template file. The same test picks the
        ' counting, parsing and column-writing branches further down.
        If My.Forms.Form1.itaNavi = StringTable.GetString(1992043723) And My.Forms.Form1.Store <> 0 Then
            itemCellText = String.Empty
            Try
                ' Reads one named column of the grid row at Dgv1RowSelecetIndex; any failure, such
                ' as an index out of range, shows a message and ends the scan.
                itemCellText = My.Forms.Form1.ItemsGrid.Item(StringTable.GetString(1992066969), My.Forms.Form1.Dgv1RowSelecetIndex).Value
            Catch r0 As Exception
                MessageBox.Show(StringTable.GetString(1992050344))
                _lastIndex = 0
                Exit Sub
            End Try

            startMarkerPos = 0
            endMarkerPos = 0
            startMarkerPos = itemCellText.IndexOf(StringTable.GetString(1992044771), 0)
            endMarkerPos = itemCellText.IndexOf(StringTable.GetString(1992044792), 0)
            ' The ID lies between a start marker and an end marker, and the cut begins 4
            ' characters past startMarkerPos. A missing start, or an end fewer than 4 characters
            ' after it, would give a negative Substring length, so the scan stops first.
            If startMarkerPos = -1 OrElse endMarkerPos < startMarkerPos + 4 Then
                MessageBox.Show(StringTable.GetString(1992050344))
                _lastIndex = 0
                Exit Sub
            End If
            ' Example: start at 10 and end at 20 give Substring(14, 6), the six characters between
            ' them.
            itemCellText = itemCellText.Substring(startMarkerPos + 4, (endMarkerPos - startMarkerPos - 4))
            ' The URL is a fixed prefix, the extracted ID, a second fixed part, the title from
            ' TextBox7 and a fixed suffix.
            listingUrl = _
                StringTable.GetString(1992044672) & itemCellText & StringTable.GetString(1992044714) & _
                My.Forms.Form1.TextBox7.Text & StringTable.GetString(1992044894)
        Else
            ' The template file is read with a named encoding; the URL is the text between two
            ' markers in it.
            Dim templateReader As New System.IO.StreamReader(StringTable.GetString(1992044911), _
                System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)))

            Dim templateText As String = templateReader.ReadToEnd()
            _thirdValue = templateText.IndexOf(StringTable.GetString(1992044919))
            _secondValue = templateText.IndexOf(StringTable.GetString(1992044064), _thirdValue)
            ' The URL starts 3 characters after the first marker and ends at the second. Example:
            ' markers at 5 and 40 give Substring(8, 32). _thirdValue and _secondValue are class
            ' fields and keep these positions after the call.
            listingUrl = templateText.Substring(_thirdValue + 3, _secondValue - _thirdValue - 3)
            templateReader.Close()

            ' Three placeholders in the template are replaced by the title, the own ID and the
            ' maker ID, in that order.
            listingUrl = listingUrl.Replace(StringTable.GetString(1992044802), itemTitle).Replace(StringTable.GetString(1992044825), ownId).Replace(StringTable.GetString(1992044816), MakerID)
        End If
        ' _lastSelectedItem becomes the key for the three tables below and must parse as an
        ' Integer if new rows are created.
        _lastSelectedItem = My.Forms.Form1.TextBox8.Text
        _searchText = listingUrl
        ' Navigate only starts loading; the loop below does the waiting.
        WebBrowser1.Navigate(_searchText)

        ' This pumps messages until the page is complete and its HTML holds the marker past index
        ' 0. A complete page still without the marker after 30 seconds ends the wait too, and
        ' the own-ID check below then stops the scan.
        Dim waitLimit As Date = Now.AddSeconds(30)
        Do
            Application.DoEvents()
            If WebBrowser1.ReadyState = WebBrowserReadyState.Complete And Not WebBrowser1.IsBusy Then
                Application.DoEvents()
                ' pageHtml and markerPos are Object, so IndexOf and the comparison are bound at
                ' run time, which Option Strict Off permits.
                pageHtml = WebBrowser1.Document.Body.InnerHtml
                markerPos = pageHtml.IndexOf(StringTable.GetString(1992050026))
                If markerPos > 0 Or Now > waitLimit Then Exit Do
            End If
        Loop

        ' The own ID is searched in the visible text rather than the HTML; if it is absent a
        ' system sound plays, a message is shown and the scan ends.
        pageText = WebBrowser1.Document.Body.InnerText
        ownIdPos = pageText.IndexOf(ownId)
        If ownIdPos = -1 Then
            System.Media.SystemSounds.Hand.Play()
            MessageBox.Show(StringTable.GetString(1992044847))
            _lastIndex = 0
            Exit Sub
        End If

        ' Counting, table updates and the list rebuild run only while _selectedIndex is 0;
        ' otherwise the handler goes straight to the reset at the end.
        If _selectedIndex = 0 Then

            ' pageSnapshot holds what _pageContent contains at this point; the counting loops run
            ' over it, and the second mode also cuts entry links from it.
            Dim pageSnapshot As String = _pageContent

            '************************************************************
            '* [3178]ID検索して、一致するもの数を取得する。            *
            '************************************************************

            Dim entryCount As Integer = 0
            Dim originalCount As Integer = 0
            Dim firstSighting As Integer = 0
            Dim hitPos As Integer = 0
            Dim searchPos As Integer = 0
            Dim b As Integer = 0

            If My.Forms.Form1.itaNavi = StringTable.GetString(1992043723) And My.Forms.Form1.Store <> 0 Then
                ' Counts entry markers. Each search resumes 10 characters past the last hit (9 in
                ' the other branch), and a hit at index 0 is not counted. Example: hits at 100 and
                ' 250 give entryCount = 2.
                Do While hitPos <> -1
                    hitPos = pageSnapshot.IndexOf(StringTable.GetString(1992050543), searchPos)
                    searchPos = hitPos + 10
                    If hitPos > 0 Then entryCount += 1
                Loop
            Else
                ' Same counting as above with a different marker and a 9-character step; the final
                ' -1 from IndexOf ends the loop.
                Do While hitPos <> -1
                    hitPos = pageSnapshot.IndexOf(StringTable.GetString(1992050558), searchPos)
                    searchPos = hitPos + 9
                    If hitPos > 0 Then entryCount += 1
                Loop
            End If

            ' originalCount keeps the original count because entryCount is decremented in the loop below.
            originalCount = entryCount

            '************************************************************
            '* [3296]ID検索して、一致するもの行を指し示す氏名　クラス  *
            '* 名を取得。及び　時間と、名前　を取得                    *
            '************************************************************

            Try

                Dim r1() As System.Data.DataRow
                ' Each of the three tables must hold a row keyed by _lastSelectedItem. If any
                ' lookup finds nothing, r1(0) throws, the item is treated as new and firstSighting flags a
                ' first sighting for the alert below.
                r1 = GarvetecDatasDataSet.GetReturnTable().Select(StringTable.GetString(1992041660) & _lastSelectedItem.ToString & "")
                ' _fourthValue, _detailRowIndex and _itemRowIndex hold the row positions in the
                ' return, refund and invoice tables, and every read and write below goes through
                ' them.
                _fourthValue = GarvetecDatasDataSet.GetReturnTable().Rows.IndexOf(r1(0))

                r1 = GarvetecDatasDataSet.GetRefundTable().Select(StringTable.GetString(1992041660) & _lastSelectedItem.ToString & "")
                _detailRowIndex = GarvetecDatasDataSet.GetRefundTable().Rows.IndexOf(r1(0))

                r1 = GarvetecDatasDataSet.GetInvoiceTable().Select(StringTable.GetString(1992041660) & _lastSelectedItem.ToString & "")
                _itemRowIndex = GarvetecDatasDataSet.GetInvoiceTable().Rows.IndexOf(r1(0))

            Catch r3 As Exception
                ' -1 sends control to the block below that creates the rows.
                _fourthValue = -1
                firstSighting = 1
            End Try


            If _fourthValue = -1 Then

                Try

                    Dim a As System.Data.DataRow
                    a = GarvetecDatasDataSet.GetReturnTable().NewRow
                    ' Each new row gets _lastSelectedItem, parsed as an Integer, in the key
                    ' column; a non-numeric value throws, and the Catch shows a message and ends
                    ' the scan.
                    a.Item(StringTable.GetString(1992206404)) = Integer.Parse(_lastSelectedItem)
                    GarvetecDatasDataSet.GetReturnTable().Rows.Add(a)

                    a = GarvetecDatasDataSet.GetRefundTable().NewRow
                    a.Item(StringTable.GetString(1992206404)) = Integer.Parse(_lastSelectedItem)
                    GarvetecDatasDataSet.GetRefundTable().Rows.Add(a)

                    a = GarvetecDatasDataSet.GetInvoiceTable().NewRow
                    a.Item(StringTable.GetString(1992206404)) = Integer.Parse(_lastSelectedItem)
                    GarvetecDatasDataSet.GetInvoiceTable().Rows.Add(a)

                    Dim r1() As System.Data.DataRow
                    ' The rows just added are selected again to get their positions, the same way
                    ' as the first lookup.
                    r1 = GarvetecDatasDataSet.GetReturnTable().Select(StringTable.GetString(1992041660) & _lastSelectedItem.ToString & "")
                    _fourthValue = GarvetecDatasDataSet.GetReturnTable().Rows.IndexOf(r1(0))

                    r1 = GarvetecDatasDataSet.GetRefundTable().Select(StringTable.GetString(1992041660) & _lastSelectedItem.ToString & "")
                    _detailRowIndex = GarvetecDatasDataSet.GetRefundTable().Rows.IndexOf(r1(0))

                    r1 = GarvetecDatasDataSet.GetInvoiceTable().Select(StringTable.GetString(1992041660) & _lastSelectedItem.ToString & "")
                    _itemRowIndex = GarvetecDatasDataSet.GetInvoiceTable().Rows.IndexOf(r1(0))

                Catch r4 As Exception
                    MessageBox.Show(StringTable.GetString(1992050446))
                    _lastIndex = 0
                    Exit Sub
                End Try

            Else
                Try
                    Dim inc As Integer = 1
                    Dim statusValue As String
                    Do
                        ' Counts the filled status columns 1 to 30 of the return row into
                        ' _rowCount, stopping at the first empty one. Example: columns 1 to 3
                        ' filled and column 4 empty add 3. _rowCount is a field, and this handler
                        ' only adds to it. A cell that cannot convert to String throws, and the
                        ' empty Catch keeps the count reached so far.
                        statusValue = GarvetecDatasDataSet.GetReturnTable().Rows(_fourthValue).Item(inc.ToString)
                        If statusValue = String.Empty Then
                            Exit Do
                        End If
                        _rowCount += 1
                        inc += 1
                    Loop While inc <= 30
                Catch r5 As Exception
                End Try
            End If

            Dim entryDetail As String = String.Empty
            Dim entryName As String = String.Empty
            Dim nextSearchFrom As Integer = 0
            Dim columnNumber As Integer = 0
            Dim fieldStart As Object
            Dim fieldEnd As Object
            Dim entryMark As Object
            Dim markOffset As Object

            ' More stored entries than counted on the page is treated as an error: a message is
            ' shown and the scan stops.
            If _rowCount > entryCount Then
                MessageBox.Show(StringTable.GetString(1992050491))
                _lastIndex = 0
                Exit Sub
            End If
            b = 0
            ' Each pass parses one entry that is on the page but not yet stored; with 5 on the
            ' page and 3 stored there are two passes.
            Do Until entryCount = _rowCount

                Try


                    If My.Forms.Form1.itaNavi = StringTable.GetString(1992043723) And My.Forms.Form1.Store <> 0 Then

                        ' columnNumber numbers the columns 1, 2, ... in page order. nextSearchFrom moves the
                        ' search start past each parsed entry.
                        columnNumber += 1
                        ' The mark is the text from 2 characters past a field opener, found 10
                        ' characters after the entry marker, up to the next closer, with one fixed
                        ' substring removed.
                        fieldStart = _pageContent.IndexOf(StringTable.GetString(1992050543), nextSearchFrom)
                        fieldStart = _pageContent.IndexOf(StringTable.GetString(1992050680), fieldStart + 10) + 2
                        fieldEnd = _pageContent.IndexOf(StringTable.GetString(1992050679), fieldStart)
                        entryMark = _pageContent.Substring(fieldStart, fieldEnd - fieldStart)
                        entryMark = entryMark.Replace(StringTable.GetString(1992050572), String.Empty)

                        ' The name is found by skipping two more markers, 5 and then 5 plus 1
                        ' characters on, and runs up to the next closer.
                        fieldStart = _pageContent.IndexOf(StringTable.GetString(1992050585), fieldEnd + 4) + 5
                        fieldStart = _pageContent.IndexOf(StringTable.GetString(1992042092), fieldStart + 5) + 1
                        fieldEnd = _pageContent.IndexOf(StringTable.GetString(1992042079), fieldStart)
                        entryName = _pageContent.Substring(fieldStart, fieldEnd - fieldStart)

                        ' The detail starts 8 characters past its marker, which is searched from
                        ' just after the name.
                        fieldStart = _pageContent.IndexOf(StringTable.GetString(1992050581), fieldEnd + 1) + 8
                        fieldEnd = _pageContent.IndexOf(StringTable.GetString(1992042079), fieldStart)
                        entryDetail = _pageContent.Substring(fieldStart, fieldEnd - fieldStart)

                        entryDetail = entryDetail.Replace(StringTable.GetString(1992044262), String.Empty)
                        ' The mark, name and detail are packed into one string, each followed by
                        ' the same separator; the rebuild loop below splits the stored value on
                        ' that separator.
                        entryDetail = entryMark + StringTable.GetString(1992033494) + entryName + StringTable.GetString(1992033494) + entryDetail + StringTable.GetString(1992033494)

                        ' The offset into the value field depends on the mark: 12 when the mark
                        ' contains a given string, 10 when it does not.
                        markOffset = entryMark.IndexOf(StringTable.GetString(1992050598))
                        If markOffset = -1 Then
                            markOffset = 10
                        Else
                            markOffset = 12
                        End If
                        fieldStart = _pageContent.IndexOf(StringTable.GetString(1992050621), fieldEnd + 1) + markOffset
                        fieldEnd = _pageContent.IndexOf(StringTable.GetString(1992054862), fieldStart)
                        _firstValue = _pageContent.Substring(fieldStart, fieldEnd - fieldStart)
                        ' Three fixed replacements are applied to the extracted value, in order,
                        ' before it is stored.
                        _firstValue = _firstValue.Replace(StringTable.GetString(1992033597), StringTable.GetString(1992085681)).Replace(StringTable.GetString(1992042011), StringTable.GetString(1992054877)).Replace(StringTable.GetString(1992086016), StringTable.GetString(1992054868))
                        ' The next pass searches from 10 characters past this entry's value, so
                        ' each pass takes the following entry.
                        nextSearchFrom = fieldEnd + 10

                    Else

                        ' b carries the end of the previous link, so each pass takes the next link
                        ' from pageSnapshot; the link runs from the second marker up to 3
                        ' characters past its end marker.
                        searchPos = b
                        searchPos = pageSnapshot.IndexOf(StringTable.GetString(1992054883), searchPos)
                        searchPos = pageSnapshot.IndexOf(StringTable.GetString(1992054901), searchPos + 15)
                        b = pageSnapshot.IndexOf(StringTable.GetString(1992054791), searchPos) + 3
                        Dim entryLink As String = pageSnapshot.Substring(searchPos, b - searchPos)
                        ' Each entry has its own page; it is loaded and waited on for up to 30
                        ' seconds for its marker, in the same way as the first page.
                        _searchText = StringTable.GetString(1992054812) + entryLink
                        WebBrowser1.Navigate(_searchText)

                        waitLimit = Now.AddSeconds(30)
                        Do
                            Application.DoEvents()
                            If WebBrowser1.ReadyState = WebBrowserReadyState.Complete And Not WebBrowser1.IsBusy Then
                                Application.DoEvents()
                                pageHtml = WebBrowser1.Document.Body.InnerHtml
                                markerPos = pageHtml.IndexOf(StringTable.GetString(1992054985))
                                If markerPos > 0 Or Now > waitLimit Then Exit Do
                            End If
                        Loop

                        ' Because each pass loads a single entry page, every field is searched
                        ' from index 0 of _pageContent.
                        fieldStart = _pageContent.IndexOf(StringTable.GetString(1992054992), 0) + 3
                        fieldEnd = _pageContent.IndexOf(StringTable.GetString(1992042079), fieldStart)
                        entryMark = _pageContent.Substring(fieldStart, fieldEnd - fieldStart)

                        fieldStart = _pageContent.IndexOf(StringTable.GetString(1992055022), 0) + 4
                        fieldEnd = _pageContent.IndexOf(StringTable.GetString(1992057455), fieldStart)
                        entryName = _pageContent.Substring(fieldStart, fieldEnd - fieldStart)

                        fieldStart = _pageContent.IndexOf(StringTable.GetString(1992055039), 0) + 8
                        fieldEnd = _pageContent.IndexOf(StringTable.GetString(1992042079), fieldStart)
                        entryDetail = _pageContent.Substring(fieldStart, fieldEnd - fieldStart)
                        entryDetail = entryMark + StringTable.GetString(1992033494) + entryName + StringTable.GetString(1992033494) + entryDetail + StringTable.GetString(1992033494)

                        ' The value is found by a marker plus 14 characters, then a second marker
                        ' plus 4, up to the closer.
                        fieldStart = _pageContent.IndexOf(StringTable.GetString(1992054922), 0) + 14
                        fieldStart = _pageContent.IndexOf(StringTable.GetString(1992054941), fieldStart) + 4
                        fieldEnd = _pageContent.IndexOf(StringTable.GetString(1992042079), fieldStart)
                        _firstValue = _pageContent.Substring(fieldStart, fieldEnd - fieldStart)
                        _firstValue = _firstValue.Replace(StringTable.GetString(1992086016), String.Empty).Replace(StringTable.GetString(1992042011), StringTable.GetString(1992054877)).Replace(StringTable.GetString(1992086016), StringTable.GetString(1992054868))

                    End If

                Catch r6 As Exception
                    ' On any parse failure the message plus the current _pageContent is kept in
                    ' _inputValue before SubmitLoginForm is called, and the scan then stops.
                    Dim failureMessage As String = StringTable.GetString(1992054955)
                    MessageBox.Show(failureMessage)
                    _inputValue = failureMessage + _pageContent
                    SubmitLoginForm()
                    _lastIndex = 0
                    Exit Sub
                End Try

                Try
                    If My.Forms.Form1.itaNavi = StringTable.GetString(1992043723) And My.Forms.Form1.Store <> 0 Then

                        ' The status column gets the first fixed string when the entry's name
                        ' equals the own ID and the second otherwise; the rebuild loop reads the
                        ' second one back to highlight rows.
                        If entryName = ownId Then
                            GarvetecDatasDataSet.GetReturnTable().Rows(_fourthValue).Item(columnNumber.ToString) = StringTable.GetString(1992047164)

                        Else
                            GarvetecDatasDataSet.GetReturnTable().Rows(_fourthValue).Item(columnNumber.ToString) = StringTable.GetString(1992219768)
                        End If

                        ' The refund and invoice rows get the packed detail and the extracted
                        ' value in the same column as the status.
                        GarvetecDatasDataSet.GetRefundTable().Rows(_detailRowIndex).Item(columnNumber.ToString) = entryDetail
                        GarvetecDatasDataSet.GetInvoiceTable().Rows(_itemRowIndex).Item(columnNumber.ToString) = _firstValue
                    Else

                        If entryName = ownId Then
                            ' In this branch the column is entryCount before its decrement. Example: 5 on
                            ' the page and 3 stored writes columns 5 and then 4.
                            GarvetecDatasDataSet.GetReturnTable().Rows(_fourthValue).Item(entryCount.ToString) = StringTable.GetString(1992047164)
                        Else
                            GarvetecDatasDataSet.GetReturnTable().Rows(_fourthValue).Item(entryCount.ToString) = StringTable.GetString(1992219768)
                        End If

                        GarvetecDatasDataSet.GetRefundTable().Rows(_detailRowIndex).Item(entryCount.ToString) = entryDetail
                        GarvetecDatasDataSet.GetInvoiceTable().Rows(_itemRowIndex).Item(entryCount.ToString) = _firstValue
                    End If


                Catch r7 As Exception
                    MessageBox.Show(StringTable.GetString(1992055106))
                    _lastIndex = 0
                    Exit Sub
                End Try

                ' This must come after the writes above, which use entryCount as the column number. It
                ' also ends the loop when entryCount reaches _rowCount.
                entryCount -= 1

                ' ApplyListingChanges runs once after each entry whose name is not the own ID.
                If entryName <> ownId Then
                    ApplyListingChanges()
                End If

            Loop

            ' An extra sound plays when the stored count was nonzero and differs from the page
            ' count; the sound after it plays on every scan that gets this far, with a 500 ms
            ' pause after each.
            If originalCount <> _rowCount And _rowCount <> 0 Then
                My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR & StringTable.GetString(1992041203), AudioPlayMode.Background)
                System.Threading.Thread.Sleep(500)
            End If

            My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR & StringTable.GetString(1992041203), AudioPlayMode.Background)
            System.Threading.Thread.Sleep(500)

            ' The list is rebuilt from detail columns 1 to originalCount. A value without three separators
            ' makes Substring throw, which shows a message and stops the scan.
            If Not originalCount = 0 Then
                Try
                    For i As Integer = 1 To originalCount
                        ' _pageContent is reused here to hold each stored packed string in turn.
                        _pageContent = GarvetecDatasDataSet.GetRefundTable().Rows(_detailRowIndex).Item(i.ToString)
                        searchPos = _pageContent.IndexOf(StringTable.GetString(1992033494), 0)
                        ' Example: separators at 1, 5 and 12 give the mark as Substring(0, 1), the
                        ' name as Substring(2, 3) and the detail as Substring(6, 6).
                        entryMark = _pageContent.Substring(0, searchPos)
                        b = _pageContent.IndexOf(StringTable.GetString(1992033494), (searchPos + 1))
                        entryName = _pageContent.Substring(searchPos + 1, b - searchPos - 1)
                        searchPos = _pageContent.IndexOf(StringTable.GetString(1992033494), (b + 1))
                        entryDetail = _pageContent.Substring(b + 1, searchPos - b - 1)

                        ' Only the first character of the mark is mapped for display.
                        Dim markChar As Object = entryMark.Substring(0, 1)
                        Dim listItem As New ListViewItem
                        Dim entryStatus As String = StringTable.GetString(1992047164)
                        If entryName = ownId Then
                            ' Image 0 marks the own ID's entries, 1 other entries, and 2 other
                            ' entries whose stored status is the second string; those rows are
                            ' also shown with a yellow background.
                            listItem.ImageIndex = 0
                        Else
                            listItem.ImageIndex = 1
                            entryStatus = StringTable.GetString(1992219768)
                            Dim storedStatus As Object = GarvetecDatasDataSet.GetReturnTable().Rows(_fourthValue).Item(i.ToString)
                            If storedStatus = StringTable.GetString(1992219768) Then
                                listItem.ImageIndex = 2
                            End If
                            ' firstSighting is set only when the rows were just created, so this sound
                            ' plays at most once per scan.
                            If firstSighting <> 0 Then
                                My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR & StringTable.GetString(1992041203), AudioPlayMode.Background)
                                firstSighting = 0
                            End If
                        End If
                        ' Maps the first mark character to a display string; the third character
                        ' case differs for own and other entries, and a character matching no case
                        ' is shown as it is.
                        If markChar = StringTable.GetString(1992033509) Then
                            markChar = StringTable.GetString(1992033532)
                        ElseIf markChar = StringTable.GetString(1992033419) Then
                            markChar = StringTable.GetString(1992033410)
                        ElseIf markChar = StringTable.GetString(1992033433) And entryName <> ownId Then
                            markChar = StringTable.GetString(1992033424)
                        ElseIf markChar = StringTable.GetString(1992033433) And entryName = ownId Then
                            markChar = StringTable.GetString(1992033455)
                        ElseIf markChar = StringTable.GetString(1992033446) Then
                            markChar = StringTable.GetString(1992033469)
                        End If

                        ' The detail and the mapped mark go into sub-items; the item's own text
                        ' stays empty.
                        listItem.SubItems.Add(entryDetail)
                        listItem.SubItems.Add(markChar)

                        If listItem.ImageIndex = 2 Then
                            ListView1.Items.Add(listItem).BackColor = Color.Yellow
                        Else
                            ListView1.Items.Add(listItem)
                        End If
                    Next
                Catch r8 As Exception
                    MessageBox.Show(StringTable.GetString(1992055155))
                    _lastIndex = 0
                    Exit Sub
                End Try
            End If

            ' Panel4 is hidden once the list is built.
            Panel4.Visible = False

        End If
        _lastIndex = 0

        ' In the small layout the form closes itself when the scan ends.
        If My.Forms.Form1.NavimationSize = 1 Then Me.Close()


    End Sub



End Class
