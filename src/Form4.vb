' Takes text dropped on MainPanel or delivered through the FormBinder refresh event, and either
' imports new rows into the message table or fills fields of a row already there, depending on
' whether the text holds a marker string. The import path, DoTrading, cuts a URL from the text and
' loads it in ScriptBrowser. It waits until DocumentCompleted has stored the decoded page source
' in iminlist, walks that source with a token layout read from disk, prices each item with
' ToHalfAdjust and adds rows that TradingAdapter then saves. The update path, DoTrading3, finds a
' row through Form1.ItemsGrid and copies values found between configured start and end markers
' into it. Form4_Load must run first, since it fills eight dataset tables and sets the Shori and
' seihin gates that the two entry handlers test, while task marks a running import and holds off
' new input and closing.
Option Strict Off
Imports System.Text
Imports System.IO

Public Class Form4
    ''' <summary>
    ''' Set in Form4_Load from row 0 of the payment table, after one stored value is mapped onto
    ''' another. MainPanel_DragDrop accepts a drop only while Shori equals the string with id
    ''' 1992041539, so any other setting turns drag-and-drop input off.
    ''' </summary>
    Private Shori As String = String.Empty
    ''' <summary>
    ''' Plays the same role as Shori, but for FormBinder_Refresh: text arriving from the binder is
    ''' processed only while seihin equals the string with id 1992041539.
    ''' </summary>
    Private seihin As String = String.Empty
    ''' <summary>
    ''' Holds the latest dropped or received text. It is declared Object, so IndexOf, Substring and
    ''' Replace on it are bound late under Option Strict Off. DoTrading reads it to cut out the URL,
    ''' and DoTrading3 rewrites it before searching it for field markers.
    ''' </summary>
    Dim imin As Object = String.Empty
    ''' <summary>
    ''' Index of the marker that the entry handlers find in imin, or -1 when it is absent. DoTrading
    ''' uses it as the point where the URL begins, taking the text from strCol - 1.
    ''' </summary>
    Dim strCol As Object = 0
    ''' <summary>
    ''' Decoded source of the last document ScriptBrowser finished loading, replaced by
    ''' ScriptBrowser_DocumentCompleted on each completion. DoTrading parses it only after its wait
    ''' loop, so code must not read it right after Navigate.
    ''' </summary>
    Private iminlist As String
    Dim targetUrl As Object = String.Empty
    ''' <summary>
    ''' Set to 1 while DoTrading works and back to 0 when it finishes or finds no items. While it is
    ''' 1, drops and refresh events are ignored and closing is cancelled; DoTrading3 does not change
    ''' it.
    ''' </summary>
    Dim task As Object = 0
    ''' <summary>
    ''' Created with this form during field initialisation, which runs before the constructor body,
    ''' so the constructor can register the refresh handler on it.
    ''' </summary>
    Private binder As New FormBinder(Me)

    ''' <summary>
    ''' Hooks FormBinder_Refresh to the binder before the designer code builds the controls, so text
    ''' sent through the binder reaches the same processing as a drop.
    ''' </summary>
    Public Sub New()
        binder.SetRefreshHandler(New GarvetecEventHandler(AddressOf FormBinder_Refresh))
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Loads eight dataset tables through their adapters before anything reads them. The rest of
    ''' the form indexes row 0 of several of these tables, and rows 1 and 2 of the seller table in
    ''' DoTrading3, so each table must hold at least that many rows or the indexing throws.
    ''' </summary>
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OptionAdapter.Fill21(DataSetInstance.GetVoteTable())
        UserInfoAdapter.Fill(DataSetInstance.GetBuyerTable())
        TradingAdapter.Fill(DataSetInstance.GetMessageTable())
        UserItemSetAdapter.Fill(DataSetInstance.GetSellerTable())
        ToolRAdapter.Fill19(DataSetInstance.GetReviewTable())
        ToolFAdapter.Fill16(DataSetInstance.GetShippingTable())
        WebOrgSetAdapter.Fill20(DataSetInstance.GetItemTable())
        ToolCAdapter.Fill18(DataSetInstance.GetPaymentTable())

        ' Inverts whatever TopMost value the designer set, so the form ends up above other windows
        ' only if it started with TopMost False.
        TopMost = Not TopMost '常に一番手前に表示

        TitleLabel.Visible = False
        ' Form1.Panel3 stays disabled while this form is open, and Form4_FormClosing enables it
        ' again.
        Form1.Panel3.Enabled = False

        ' Reads the two gate settings from row 0 of the payment table. A stored value equal to the
        ' string with id 1992043723 is replaced by the one with id 1992041539, which is the value
        ' MainPanel_DragDrop and FormBinder_Refresh compare against; any other value is kept and
        ' disables that input path.
        Shori = DataSetInstance.GetPaymentTable().Rows(0)(ErrorMessages.GetString(1992190113))
        If Shori = ErrorMessages.GetString(1992043723) Then Shori = ErrorMessages.GetString(1992041539)
        seihin = DataSetInstance.GetPaymentTable().Rows(0)(ErrorMessages.GetString(1992190142))
        If seihin = ErrorMessages.GetString(1992043723) Then seihin = ErrorMessages.GetString(1992041539)
    End Sub

    Private Sub Form4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing is blocked while DoTrading runs, since task is set to 1 there.
        If task = 1 Then
            System.Media.SystemSounds.Hand.Play()
            e.Cancel = True
        End If
        ' Runs whether or not the close was cancelled, so Panel3 on Form1 is enabled again even
        ' while this form stays open.
        Form1.Panel3.Enabled = True
    End Sub

#Region "アイテムのドラッグ・アンド・ドロップ"
    '----------------------------------------
    'アイテムのドラッグ・アンド・ドロップ
    Private Sub MainPanel_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MainPanel.DragEnter
        'ドラッグ中のデータに文字列が含まれているか調べる
        If e.Data.GetDataPresent(GetType(String)) Then
            '文字列が含まれている時は、ドラッグされたデータを受け入れる
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Ignores the drop without a message when Shori is not the accepted value or an import is
    ''' running. VB's Or evaluates both conditions every time.
    ''' </summary>
    Private Sub MainPanel_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MainPanel.DragDrop

        If Shori <> ErrorMessages.GetString(1992041539) Or task = 1 Then
            Exit Sub
        End If

        imin = e.Data.GetData(GetType(String))
        ' A marker at any position, index 0 included, sends the text to DoTrading as an import.
        ' Text without the marker goes to DoTrading3, which updates an existing row.
        strCol = imin.IndexOf(ErrorMessages.GetString(1992049999), 0)
        If strCol > -1 Then
            Call DoTrading()
        Else
            Call DoTrading3()
        End If

    End Sub

    ''' <summary>
    ''' Uses the same routing as MainPanel_DragDrop, but it is fed by the StatusEventArgs message
    ''' and gated by seihin instead of Shori. Both handlers write imin and strCol, so the most
    ''' recent input replaces the earlier one.
    ''' </summary>
    Private Sub FormBinder_Refresh(ByVal sender As Object, ByVal e As StatusEventArgs)

        If seihin <> ErrorMessages.GetString(1992041539) Or task = 1 Then
            Exit Sub
        End If

        imin = e.GetMessage()
        strCol = imin.IndexOf(ErrorMessages.GetString(1992049999), 0)
        If strCol > -1 Then
            Call DoTrading()
        Else
            Call DoTrading3()
        End If

    End Sub

    ''' <summary>
    ''' Copies the whole document stream into a byte array and decodes it with the encoding the page
    ''' reports, so DoTrading gets the raw source rather than the rendered body. The array bound is
    ''' Length - 1, so a 1000-byte stream gets 1000 elements.
    ''' </summary>
    Private Sub ScriptBrowser_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles ScriptBrowser.DocumentCompleted
        Dim iminByte(CInt(ScriptBrowser.DocumentStream.Length - 1)) As Byte

        ' One Read call is made from the stream's current position. The decoded text then replaces
        ' iminlist outright, so only the most recently completed document is kept.
        ScriptBrowser.DocumentStream.Read(iminByte, 0, CInt(ScriptBrowser.DocumentStream.Length))
        iminlist = Encoding.GetEncoding(ScriptBrowser.Document.Encoding).GetString(iminByte)
    End Sub

    ' 取引中の追加
    Private Sub DoTrading()
        ' Runs the import. It cuts the URL out of imin, loads it, checks that the page shows
        ' Form1.YahooUserId, trims the source and optionally saves it. Then, for each item marker
        ' counted, it walks the layout file to pull field values and adds one message-table row
        ' after duplicate checks and price calculation. All rows are saved together at the end
        ' with TradingAdapter.UpdateTable.
        Dim savedPos As Integer
        ' Set before any work, so a drop, refresh event or close request that arrives during the
        ' DoEvents wait below is turned away.
        task = 1
        Dim rowIndex As Integer
        Dim errorFlag As Integer = 0
        ' While the import runs, TitleLabel is shown and the two result labels are hidden; the
        ' finishing branches swap them back.
        ResultLabel.Visible = False
        WaitLabel.Visible = False
        TitleLabel.Visible = True
        Dim fileName As String = String.Empty
        Dim workLen As Integer = 0
        Dim endPos As Object
        Dim workText As String
        Dim url As String = String.Empty
        Dim found As Object
        Dim bodyText As String
        Dim htmlPos As Integer
        Dim bodyHtml, weightText, garvetecId, itemTitle, optionA, dateText, priceText, timeText, categoryText As String
        Dim notFound As Integer
        Dim saveFlag As Object
        Dim picDir, infoText1, infoText2, infoText3, quantityText As String
        Dim pageLen As Integer
        Dim noteText, infoText4 As String
        Dim downloadFlag As Object
        Dim itemCount As Integer
        Dim sellerId As String
        Dim cutPos, imageFlag As Integer
        Dim optionB, postageText, stateText As String
        Dim sr As StreamReader
        Dim layoutText, taxFlag, fieldName, token As String
        Dim layoutPos, layoutEnd, remaining As Integer
        Dim tailPart As Object
        Dim infoText5 As String
        Dim headPart As Object
        Dim fieldValue, extraValue1, extraStart1, extraEnd1 As String
        Dim extraColumn1 As Object
        Dim extraValue2, extraStart2, extraEnd2 As String
        Dim extraColumn2 As Object
        Dim extraValue3, extraStart3, extraEnd3 As String
        Dim extraColumn3 As Object
        Dim pagePos, foundPos As Integer
        Dim pageHtml, infoText6 As String
        Dim sw As StreamWriter
        Dim itemUrl As String
        Dim cancelFlag, dupCount As Integer
        Dim itemKey As String
        Dim markPos As Integer
        Dim myWC As System.Net.WebClient
        Dim imagePath As String
        Dim datePart, part1, part2 As String
        Dim linkStart, linkEnd As Integer
        Dim linkText, dupMessage As String
        Dim dupAnswer As DialogResult
        Dim dupMessage2 As String
        Dim dupAnswer2 As DialogResult
        Dim totalText As String
        Dim yahooTax As Object
        Dim newNo As Integer
        Dim newRow As DataRow
        Dim countryTax As Decimal
        Dim maxNo1, maxNo2 As Object
        Dim roundedTax As Decimal
        Dim halfTax As Double
        Dim numValue As Integer

        ' Unless strCol is 0 or 1, the dropped text must contain the delimiter after strCol. With
        ' strCol 5 and endPos 40, the URL is Substring(4, 36), the characters from index 4 through
        ' 39.
        endPos = imin.IndexOf(ErrorMessages.GetString(1992085681), strCol)
        If strCol <= 1 And endPos = -1 Then
            url = imin
        Else
            url = imin.Substring(strCol - 1, endPos - strCol + 1)
        End If

        ' fileName becomes the text that starts five characters after the marker's position. With
        ' the marker at 30 in a 50-character URL, Substring(35, 15) takes the last 15 characters.
        ' If the marker is missing, endPos is -1 and the name starts at index 4.
        endPos = url.IndexOf(ErrorMessages.GetString(1992050014), 0)
        workLen = url.Length
        fileName = url.Substring(endPos + 5, workLen - endPos - 5)
        rowIndex = 0
        workText = String.Empty
        ' Navigate returns at once. The page source reaches iminlist later through
        ' ScriptBrowser_DocumentCompleted, which is why the loop below polls before any parsing.
        targetUrl = url
        ScriptBrowser.Navigate(targetUrl)

        ' The loop ends once the page is complete, not busy, and its body holds the marker past
        ' index 0, or holds none 30 seconds on; the user-ID check below then stops. DoEvents lets
        ' the form handle other messages during the wait; a drop then is ignored, as task is 1.
        Dim waitLimit As Date = Now.AddSeconds(30)
        Do
            Application.DoEvents()
            If ScriptBrowser.ReadyState = WebBrowserReadyState.Complete And Not ScriptBrowser.IsBusy Then
                Application.DoEvents()
                bodyHtml = ScriptBrowser.Document.Body.InnerHtml
                htmlPos = bodyHtml.IndexOf(ErrorMessages.GetString(1992050026))
                If htmlPos > 0 Or Now > waitLimit Then
                    Exit Do
                End If
            End If
        Loop

        ' The import continues only if the rendered page text contains Form1.YahooUserId.
        ' Otherwise a message is shown, nothing is added, and task is reset at the end of the
        ' method.
        bodyText = ScriptBrowser.Document.Body.InnerText
        found = bodyText.IndexOf(Form1.YahooUserId)

        If found = -1 Then
            MessageBox.Show(ErrorMessages.GetString(1992044847))
        Else
            ' Removes one string from the whole source before any search, so every later position
            ' refers to this reduced text.
            iminlist = iminlist.Replace(ErrorMessages.GetString(1992056950), String.Empty)
            strCol = 11
            If strCol > 0 Then
                ' downloadFlag and saveFlag come from payment row 0 and decide whether images are
                ' fetched and whether the trimmed page is written to disk. picDir falls back to
                ' Form1.HtmlPicDIR when the vote table leaves it empty.
                downloadFlag = DataSetInstance.GetPaymentTable().Rows(0)(ErrorMessages.GetString(1992190291))
                saveFlag = DataSetInstance.GetPaymentTable().Rows(0)(ErrorMessages.GetString(1992190317))
                picDir = DataSetInstance.GetVoteTable().Rows(0)(ErrorMessages.GetString(1992222341)).ToString()
                If picDir = String.Empty Then
                    picDir = CStr(Form1.HtmlPicDIR)
                End If

                ' Each of the three optional extra columns is either the sentinel string with id
                ' 1992056905, which switches it off, or becomes a column name built from a fixed
                ' prefix and the seventh character of the stored value. The stored value therefore
                ' needs at least seven characters, since Substring(6, 1) throws on shorter text.
                extraColumn1 = DataSetInstance.GetItemTable().Rows(0)(ErrorMessages.GetString(1992221394))
                If extraColumn1 <> ErrorMessages.GetString(1992056905) Then
                    extraColumn1 = ErrorMessages.GetString(1992041800) + extraColumn1.Substring(6, 1)
                End If
                extraColumn2 = DataSetInstance.GetItemTable().Rows(0)(ErrorMessages.GetString(1992221326))
                If extraColumn2 <> ErrorMessages.GetString(1992056905) Then
                    extraColumn2 = ErrorMessages.GetString(1992041800) + extraColumn2.Substring(6, 1)
                End If
                extraColumn3 = DataSetInstance.GetItemTable().Rows(0)(ErrorMessages.GetString(1992221370))
                If extraColumn3 <> ErrorMessages.GetString(1992056905) Then
                    extraColumn3 = ErrorMessages.GetString(1992041800) + extraColumn3.Substring(6, 1)
                End If
                ' These are the start and end markers that bound the value for each extra column;
                ' an empty start marker skips that column's search.
                extraStart1 = DataSetInstance.GetItemTable().Rows(0)(ErrorMessages.GetString(1992221420)).ToString()
                extraEnd1 = DataSetInstance.GetItemTable().Rows(0)(ErrorMessages.GetString(1992221437)).ToString()
                extraStart2 = DataSetInstance.GetItemTable().Rows(0)(ErrorMessages.GetString(1992221336)).ToString()
                extraEnd2 = DataSetInstance.GetItemTable().Rows(0)(ErrorMessages.GetString(1992221353)).ToString()
                extraStart3 = DataSetInstance.GetItemTable().Rows(0)(ErrorMessages.GetString(1992221364)).ToString()
                extraEnd3 = DataSetInstance.GetItemTable().Rows(0)(ErrorMessages.GetString(1992221509)).ToString()

                ' taxFlag takes the value with id 1992044423 when Form1.Store is 0 or the buyer
                ' setting matches id 1992043723, and the value with id 1992043723 otherwise. It is
                ' stored unchanged on each new row.
                If Form1.Store = 0 Then
                    taxFlag = ErrorMessages.GetString(1992044423)
                ElseIf DataSetInstance.GetBuyerTable().Rows(0)(ErrorMessages.GetString(1992196362)) = ErrorMessages.GetString(1992043723) Then
                    taxFlag = ErrorMessages.GetString(1992044423)
                Else
                    taxFlag = ErrorMessages.GetString(1992043723)
                End If

                iminlist = iminlist.Replace(ErrorMessages.GetString(1992056950), ErrorMessages.GetString(1992056858))
                ' The kept page is everything up to seven characters past the first end marker, or
                ' past a second marker when the first is missing. With the marker at 1200,
                ' pageHtml is the first 1207 characters; with neither marker present, cutPos is -1
                ' and only six characters remain.
                cutPos = iminlist.IndexOf(ErrorMessages.GetString(1992056879), 0)
                If cutPos = -1 Then
                    cutPos = iminlist.IndexOf(ErrorMessages.GetString(1992056889), 0)
                End If
                pageHtml = iminlist.Substring(0, cutPos + 7)
                pageLen = pageHtml.Length
                ' Cuts a span out of pageHtml, from the start marker up to five characters past
                ' the next end marker. With the start at 100 and the end marker at 300, head is
                ' characters 0 to 99 and tail begins at 305, so characters 100 to 304 are removed.
                ' Both markers must be present or Substring throws; the same cut is repeated for
                ' two more start markers.
                cutPos = pageHtml.IndexOf(ErrorMessages.GetString(1992057035), 0)
                headPart = pageHtml.Substring(0, cutPos)
                cutPos = pageHtml.IndexOf(ErrorMessages.GetString(1992057042), cutPos)
                tailPart = pageHtml.Substring(cutPos + 5, pageLen - cutPos - 5)
                pageHtml = headPart + tailPart
                pageLen = pageHtml.Length
                cutPos = pageHtml.IndexOf(ErrorMessages.GetString(1992057070), 0)
                headPart = pageHtml.Substring(0, cutPos)
                cutPos = pageHtml.IndexOf(ErrorMessages.GetString(1992057042), cutPos)
                tailPart = pageHtml.Substring(cutPos + 5, pageLen - cutPos - 5)
                pageHtml = headPart + tailPart
                pageLen = pageHtml.Length
                cutPos = pageHtml.IndexOf(ErrorMessages.GetString(1992057077), 0)
                headPart = pageHtml.Substring(0, cutPos)
                cutPos = pageHtml.IndexOf(ErrorMessages.GetString(1992057042), cutPos)
                tailPart = pageHtml.Substring(cutPos + 5, pageLen - cutPos - 5)
                pageHtml = headPart + tailPart
                pageLen = pageHtml.Length
                ' These last two cuts keep the end marker itself: the tail starts at the end
                ' marker's index, so only the text between the start marker and the end marker is
                ' removed.
                cutPos = pageHtml.IndexOf(ErrorMessages.GetString(1992056989), 0)
                headPart = pageHtml.Substring(0, cutPos)
                cutPos = pageHtml.IndexOf(ErrorMessages.GetString(1992056994), cutPos)
                tailPart = pageHtml.Substring(cutPos, pageLen - cutPos)
                pageHtml = headPart + tailPart
                pageLen = pageHtml.Length
                cutPos = pageHtml.IndexOf(ErrorMessages.GetString(1992057014), 0)
                headPart = pageHtml.Substring(0, cutPos)
                cutPos = pageHtml.IndexOf(ErrorMessages.GetString(1992057180), cutPos)
                tailPart = pageHtml.Substring(cutPos, pageLen - cutPos)
                pageHtml = headPart + tailPart

                ' fileName is derived from the URL, so IsUnderFolder checks that the full path
                ' resolves inside picDir before writing. If it does not, the page is not saved and
                ' no message is shown.
                If saveFlag = ErrorMessages.GetString(1992043723) Then
                    fileName = picDir & ErrorMessages.GetString(1992041436) & fileName & ErrorMessages.GetString(1992047810)
                    If IsUnderFolder(picDir & ErrorMessages.GetString(1992041436), fileName) Then
                        ' Writes with an encoding named by a setting string, and replaces any
                        ' existing file of that name because append is False.
                        sw = New StreamWriter(fileName, False, Encoding.GetEncoding(ErrorMessages.GetString(1992057198)))
                        sw.Write(pageHtml)
                        sw.Close()
                    End If
                End If

                ' The layout file depends on Form1.Store: one file for 0 and another for any other
                ' value. The reader is closed before parsing, and two strings are removed from the
                ' text before it is split on the delimiter in the parsing loop.
                If Form1.Store = 0 Then
                    fileName = ErrorMessages.GetString(1992057088)
                Else
                    fileName = ErrorMessages.GetString(1992057129)
                End If
                sr = New StreamReader(ErrorMessages.GetString(1992060451) & fileName, Encoding.GetEncoding(ErrorMessages.GetString(1992085648)))
                layoutText = sr.ReadToEnd()
                sr.Close()
                layoutText = layoutText.Replace(ErrorMessages.GetString(1992044277), String.Empty).Replace(ErrorMessages.GetString(1992044173), String.Empty)

                pagePos = 0
                foundPos = 0
                itemCount = 0
                ' Counts the item markers in iminlist. pagePos becomes foundPos + 8 after each
                ' hit, so markers found at 50 and 900 give pagePos 58, then 908, and itemCount 2.
                ' The next search returns -1 and ends the loop.
                Do Until foundPos = -1
                    foundPos = iminlist.IndexOf(ErrorMessages.GetString(1992057140), pagePos)
                    If foundPos <> -1 Then
                        pagePos = pagePos + (foundPos - pagePos) + 8
                        itemCount = itemCount + 1
                    End If
                Loop

                ' Rejects a page with no item marker, using a sound and a message. task is reset
                ' here because this path leaves before the end of the method.
                If itemCount = 0 Then
                    My.Computer.Audio.Play(Form1.CurrantDIR & ErrorMessages.GetString(1992042490), AudioPlayMode.Background)
                    ResultLabel.Visible = True
                    WaitLabel.Visible = True
                    TitleLabel.Visible = False
                    MessageBox.Show(ErrorMessages.GetString(1992050043))
                    task = 0
                    Exit Sub
                End If

                ' Resets the parse positions and field values before the first item. remaining
                ' then counts down once per item.
                pagePos = 0
                layoutPos = 0
                layoutEnd = 0
                token = String.Empty
                fieldValue = String.Empty
                workLen = 0
                stateText = String.Empty
                fieldName = String.Empty
                itemTitle = String.Empty
                sellerId = String.Empty
                quantityText = String.Empty
                priceText = String.Empty
                infoText1 = String.Empty
                categoryText = String.Empty
                postageText = String.Empty
                dateText = String.Empty
                timeText = String.Empty
                garvetecId = String.Empty
                noteText = String.Empty
                infoText4 = String.Empty
                infoText6 = String.Empty
                imageFlag = 0
                notFound = 0
                infoText2 = String.Empty
                infoText3 = String.Empty
                optionB = String.Empty
                optionA = String.Empty
                weightText = String.Empty
                infoText5 = String.Empty
                extraValue1 = String.Empty
                extraValue2 = String.Empty
                extraValue3 = String.Empty
                remaining = itemCount

                ' Makes one pass per counted item. Each pass reads the layout from its start and
                ' leaves the parsed values in the variables used to build one row.
                Do While remaining <> 0
                    ' Layout entries are delimiter-separated triples: field name, start token, end
                    ' token. A field's value is the page text between the start token, searched
                    ' from pagePos, and the next end token. With pagePos 0, a four-character start
                    ' token found at 120 and the end token at 150, pagePos moves to 124 and the
                    ' value is Substring(124, 26). The loop ends when no delimiter remains after
                    ' layoutPos.
                    Do While layoutEnd <> -1
                        layoutEnd = layoutText.IndexOf(ErrorMessages.GetString(1992086016), layoutPos)
                        If layoutEnd <> -1 Then
                            ' Moves layoutPos to layoutEnd + 1, one past the delimiter's index;
                            ' the same step follows each token read from the layout.
                            token = layoutText.Substring(layoutPos, layoutEnd - layoutPos)
                            layoutPos = layoutPos + (layoutEnd - layoutPos) + 1
                            fieldName = token
                            ' The field name with id 1992219768 is a skip entry. Its next token is
                            ' searched in the page and pagePos moves past it, then the real field
                            ' name is read. If that token is missing, foundPos is -1 and pagePos
                            ' becomes token.Length - 1.
                            If fieldName = ErrorMessages.GetString(1992219768) Then
                                layoutEnd = layoutText.IndexOf(ErrorMessages.GetString(1992086016), layoutPos)
                                token = layoutText.Substring(layoutPos, layoutEnd - layoutPos)
                                layoutPos = layoutPos + (layoutEnd - layoutPos) + 1
                                foundPos = iminlist.IndexOf(token, pagePos)
                                pagePos = pagePos + (foundPos - pagePos) + token.Length
                                layoutEnd = layoutText.IndexOf(ErrorMessages.GetString(1992086016), layoutPos)
                                token = layoutText.Substring(layoutPos, layoutEnd - layoutPos)
                                layoutPos = layoutPos + (layoutEnd - layoutPos) + 1
                                fieldName = token
                            End If
                            layoutEnd = layoutText.IndexOf(ErrorMessages.GetString(1992086016), layoutPos)
                            token = layoutText.Substring(layoutPos, layoutEnd - layoutPos)
                            layoutPos = layoutPos + (layoutEnd - layoutPos) + 1
                            If itemCount > 1 Then
                                If fieldName = ErrorMessages.GetString(1992084844) And sellerId <> String.Empty Then
                                    pagePos = savedPos
                                End If
                            End If
                            ' For the field with id 1992178867, a missing start token is recorded
                            ' in notFound, and further down its value is replaced by a fixed
                            ' string.
                            foundPos = iminlist.IndexOf(token, pagePos)
                            If fieldName = ErrorMessages.GetString(1992178867) Then
                                If foundPos = -1 Then
                                    notFound = 1
                                End If
                            End If
                            ' For the field with id 1992057296, a second start token is tried when
                            ' the first is absent.
                            If fieldName = ErrorMessages.GetString(1992057296) Then
                                If foundPos = -1 Then
                                    foundPos = iminlist.IndexOf(ErrorMessages.GetString(1992057280), pagePos)
                                End If
                            End If
                            ' pagePos moves to just after the start token. When the token was not
                            ' found, foundPos is -1 and pagePos becomes token.Length - 1, so the
                            ' value search starts near the top of the page.
                            pagePos = pagePos + (foundPos - pagePos) + token.Length
                            layoutEnd = layoutText.IndexOf(ErrorMessages.GetString(1992086016), layoutPos)
                            token = layoutText.Substring(layoutPos, layoutEnd - layoutPos)
                            layoutPos = layoutPos + (layoutEnd - layoutPos) + 1
                            ' The end token is searched from just after the start token, and for
                            ' the fields with ids 1992057315 and 1992057340 one more character is
                            ' skipped first. The end token must follow, or the negative length
                            ' makes Substring throw.
                            foundPos = iminlist.IndexOf(token, pagePos)
                            If fieldName = ErrorMessages.GetString(1992057315) Or fieldName = ErrorMessages.GetString(1992057340) Then
                                pagePos = pagePos + 1
                            End If
                            fieldValue = iminlist.Substring(pagePos, foundPos - pagePos)
                            If fieldName = ErrorMessages.GetString(1992057296) Then
                                If fieldValue.IndexOf(ErrorMessages.GetString(1992057229)) <> -1 Then
                                    fieldValue = String.Empty
                                End If
                            End If
                            If fieldName = ErrorMessages.GetString(1992178867) Then
                                If notFound = 1 Then
                                    fieldValue = ErrorMessages.GetString(1992047156)
                                End If
                            End If
                            ' The image file name uses garvetecId, so the auction id entry must come
                            ' before any image entry in the layout. Otherwise the name uses the
                            ' previous or empty id.
                            markPos = fieldName.IndexOf(ErrorMessages.GetString(1992178600), 0)
                            ' A field whose name contains the marker with id 1992178600 is an
                            ' image entry. A download happens only when the field name itself
                            ' appears in the page and downloadFlag is set. The target path must
                            ' also resolve inside picDir and the value must be an absolute http or
                            ' https URL. Any refused path, refused address or failed download sets
                            ' errorFlag, which is reported once after all items.
                            If markPos > -1 Then
                                If -1 < iminlist.IndexOf(fieldName, 0) Then
                                    If downloadFlag = ErrorMessages.GetString(1992043723) Then
                                        myWC = New System.Net.WebClient()
                                        Try
                                            imagePath = picDir & ErrorMessages.GetString(1992041436) & garvetecId & ErrorMessages.GetString(1992047156) & fieldName & ErrorMessages.GetString(1992057272)
                                            If IsUnderFolder(picDir & ErrorMessages.GetString(1992041436), imagePath) AndAlso IsWebAddress(fieldValue) Then
                                                myWC.DownloadFile(fieldValue, imagePath)
                                            Else
                                                errorFlag = 1
                                            End If
                                        Catch ex As Exception
                                            errorFlag = 1
                                        Finally
                                            ' Disposes the WebClient whichever way the Try ends,
                                            ' including after a failed download.
                                            myWC.Dispose()
                                        End Try
                                    End If
                                End If
                                imageFlag = 1
                            End If
                            If fieldName = ErrorMessages.GetString(1992226685) Then
                                ' Apostrophes and ampersands in the title become their full-width
                                ' forms, and the delimiter is replaced by another string, before
                                ' the title is stored and shown in the duplicate prompts.
                                itemTitle = fieldValue.Replace("'"c, "’"c).Replace(ErrorMessages.GetString(1992086016), ErrorMessages.GetString(1992049978)).Replace("&"c, "＆"c)
                            ElseIf fieldName = ErrorMessages.GetString(1992084844) Then
                                ' The lowercased form is what goes into itemKey and into the key
                                ' column of the new row.
                                sellerId = fieldValue.ToLower()
                            ElseIf fieldName = ErrorMessages.GetString(1992057296) Then
                                stateText = fieldValue
                            ElseIf fieldName = ErrorMessages.GetString(1992226568) Then
                                quantityText = fieldValue
                            ElseIf fieldName = ErrorMessages.GetString(1992057269) Then
                                ' Price and postage lose the delimiter, and postage loses one more
                                ' string, because both are later read with Integer.Parse. A value
                                ' that still does not parse makes the row-building Try fail for
                                ' this item.
                                priceText = fieldValue.Replace(ErrorMessages.GetString(1992086016), String.Empty)
                            ElseIf fieldName = ErrorMessages.GetString(1992048427) Then
                                infoText1 = fieldValue
                            ElseIf fieldName = ErrorMessages.GetString(1992179269) Then
                                categoryText = fieldValue
                            ElseIf fieldName = ErrorMessages.GetString(1992178737) Then
                                postageText = fieldValue.Replace(ErrorMessages.GetString(1992086016), String.Empty).Replace(ErrorMessages.GetString(1992044262), String.Empty)
                            ElseIf fieldName = ErrorMessages.GetString(1992226787) Then
                                ' After three strings are removed, the value must hold at least
                                ' twelve characters. Characters 0-3, 4-5 and 6-7 form dateText,
                                ' joined by one separator, and characters 8-9 and 10-11 form
                                ' timeText, joined by another. From 123456789012 this gives 1234,
                                ' 56, 78 and 90, 12 around those separators; shorter text makes
                                ' Substring throw.
                                fieldValue = fieldValue.Replace(ErrorMessages.GetString(1992047156), String.Empty).Replace(ErrorMessages.GetString(1992033494), String.Empty).Replace(ErrorMessages.GetString(1992044262), String.Empty).ToString()
                                datePart = fieldValue.Substring(0, 4) & ErrorMessages.GetString(1992043989)
                                part1 = fieldValue.Substring(4, 2)
                                part2 = fieldValue.Substring(6, 2)
                                dateText = datePart & part1 & ErrorMessages.GetString(1992043989) & part2
                                part1 = fieldValue.Substring(8, 2)
                                part2 = fieldValue.Substring(10, 2)
                                timeText = part1 & ErrorMessages.GetString(1992033494) & part2
                            ElseIf fieldName = ErrorMessages.GetString(1992226668) Then
                                garvetecId = fieldValue
                            ElseIf fieldName = ErrorMessages.GetString(1992178867) Then
                                ' For the field with id 1992178867, a further marker is searched
                                ' after the value's end. The text that starts 16 characters after
                                ' it and runs to the next closing string is appended after a
                                ' separator; with the marker at 500, that text starts at 516.
                                linkStart = iminlist.IndexOf(ErrorMessages.GetString(1992057414), foundPos)
                                If linkStart > -1 Then
                                    linkEnd = iminlist.IndexOf(ErrorMessages.GetString(1992042079), linkStart + 16)
                                    linkText = iminlist.Substring(linkStart + 16, linkEnd - linkStart - 16)
                                    fieldValue = fieldValue & ErrorMessages.GetString(1992085681) & linkText
                                End If
                                fieldValue = fieldValue.Replace(ErrorMessages.GetString(1992057455), String.Empty)
                                noteText = fieldValue
                            ElseIf fieldName = ErrorMessages.GetString(1992057446) Then
                                infoText4 = fieldValue
                            ElseIf fieldName = ErrorMessages.GetString(1992178839) Then
                                infoText6 = fieldValue
                            ElseIf fieldName = ErrorMessages.GetString(1992178720) Then
                                infoText2 = fieldValue
                            ElseIf fieldName = ErrorMessages.GetString(1992179404) Then
                                infoText3 = fieldValue
                            ElseIf fieldName = ErrorMessages.GetString(1992057340) Then
                                optionB = fieldValue
                            ElseIf fieldName = ErrorMessages.GetString(1992057315) Then
                                optionA = fieldValue
                            ElseIf fieldName = ErrorMessages.GetString(1992178929) Then
                                ' CDbl then CStr rewrites the weight in the current culture's
                                ' number form. Non-numeric text throws here, outside any Try.
                                weightText = CStr(CDbl(fieldValue))
                            ElseIf fieldName = ErrorMessages.GetString(1992178816) Then
                                infoText5 = fieldValue
                            End If
                        End If
                    Loop

                    ' itemUrl is the URL cut from imin, so it is the same for every item of this
                    ' page.
                    itemUrl = url
                    ' Each extra value is searched from index 0 of the whole source, not from the
                    ' item's position, so every item of the page gets the same value. With a
                    ' six-character start marker at 200 and the end marker at 230, the value is
                    ' Substring(206, 24). A value over 30 characters is discarded, and one that is
                    ' not found keeps the previous item's value.
                    If extraColumn1 <> ErrorMessages.GetString(1992056905) And extraStart1 <> String.Empty Then
                        pagePos = iminlist.IndexOf(extraStart1, 0)
                        If pagePos <> -1 Then
                            workLen = extraStart1.Length
                            foundPos = iminlist.IndexOf(extraEnd1, pagePos)
                            extraValue1 = iminlist.Substring(pagePos + workLen, foundPos - pagePos - workLen)
                            workLen = extraValue1.Length
                            If workLen > 30 Then
                                extraValue1 = String.Empty
                            End If
                        End If
                    End If
                    If extraColumn2 <> ErrorMessages.GetString(1992056905) And extraStart2 <> String.Empty Then
                        pagePos = iminlist.IndexOf(extraStart2, 0)
                        If pagePos <> -1 Then
                            workLen = extraStart2.Length
                            foundPos = iminlist.IndexOf(extraEnd2, pagePos)
                            extraValue2 = iminlist.Substring(pagePos + workLen, foundPos - pagePos - workLen)
                            workLen = extraValue2.Length
                            If workLen > 30 Then
                                extraValue2 = String.Empty
                            End If
                        End If
                    End If
                    If extraColumn3 <> ErrorMessages.GetString(1992056905) And extraStart3 <> String.Empty Then
                        pagePos = iminlist.IndexOf(extraStart3, 0)
                        If pagePos <> -1 Then
                            workLen = extraStart3.Length
                            foundPos = iminlist.IndexOf(extraEnd3, pagePos)
                            extraValue3 = iminlist.Substring(pagePos + workLen, foundPos - pagePos - workLen)
                            workLen = extraValue3.Length
                            If workLen > 30 Then
                                extraValue3 = String.Empty
                            End If
                        End If
                    End If

                    itemKey = garvetecId & sellerId
                    dupCount = 0
                    cancelFlag = 0
                    ' itemKey is garvetecId followed by the lowercased sellerId. It matches the key
                    ' column written at 875, so a record added here is found by the next duplicate
                    ' check.
                    dupCount = DataSetInstance.GetAddressTable().Select(ErrorMessages.GetString(1992060927) & itemKey & ErrorMessages.GetString(1992042011)).Length
                    ' Button2, Cancel, is the default button, so pressing Enter on the prompt
                    ' skips the item.
                    If dupCount > 0 Then
                        dupMessage = itemTitle & ErrorMessages.GetString(1992057393) & sellerId & ErrorMessages.GetString(1992057562)
                        dupMessage += ErrorMessages.GetString(1992057487)
                        dupAnswer = MessageBox.Show(dupMessage, ErrorMessages.GetString(1992040737), MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                        If dupAnswer = DialogResult.OK Then
                            cancelFlag = 0
                        Else
                            cancelFlag = 1
                        End If
                    End If
                    ' The message table is checked as well. The answer here overwrites cancelFlag,
                    ' so OK imports the item even after Cancel on the address-table prompt; when
                    ' no duplicate is found here, the first answer stands.
                    dupCount = DataSetInstance.GetMessageTable().Select(ErrorMessages.GetString(1992060927) & itemKey & ErrorMessages.GetString(1992042011)).Length
                    If dupCount > 0 Then
                        dupMessage2 = itemTitle & ErrorMessages.GetString(1992057393) & sellerId & ErrorMessages.GetString(1992057534)
                        dupMessage2 += ErrorMessages.GetString(1992057487)
                        dupAnswer2 = MessageBox.Show(dupMessage2, ErrorMessages.GetString(1992040737), MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                        If dupAnswer2 = DialogResult.OK Then
                            cancelFlag = 0
                        Else
                            cancelFlag = 1
                        End If
                    End If

                    ' Building and adding the row all sits in one Try. A parse failure on price,
                    ' quantity, postage or a computed amount shows the exception and skips only
                    ' this item.
                    If cancelFlag = 0 Then
                        Try
                            ' The new number is one more than the larger of the two tables'
                            ' computed values. With 41 in the message table and 57 in the address
                            ' table, newNo is 58. A result that cannot be parsed, such as DBNull
                            ' from an empty table, counts as 0, so two empty tables give 1.
                            Try
                                maxNo1 = Integer.Parse(CStr(DataSetInstance.GetMessageTable().Compute(ErrorMessages.GetString(1992057726), String.Empty)))
                            Catch ex As Exception
                                maxNo1 = 0
                            End Try
                            Try
                                maxNo2 = Integer.Parse(CStr(DataSetInstance.GetAddressTable().Compute(ErrorMessages.GetString(1992057726), String.Empty)))
                            Catch ex As Exception
                                maxNo2 = 0
                            End Try
                            If maxNo1 > maxNo2 Then
                                newNo = maxNo1 + 1
                            Else
                                newNo = maxNo2 + 1
                            End If

                            ' dateText is compared with Form1.YahooTAXDate to choose the old or
                            ' the new rate. Price times quantity times that rate is rounded half
                            ' away from zero to whole units; with price 2000, quantity 2 and a
                            ' rate of 0.1 the result is 400.
                            If dateText < Form1.YahooTAXDate Then
                                yahooTax = ToHalfAdjust(CDbl(Integer.Parse(priceText) * Integer.Parse(quantityText) * Form1.YahooTAX), 0)
                            Else
                                yahooTax = ToHalfAdjust(CDbl(Integer.Parse(priceText) * Integer.Parse(quantityText) * Form1.YahooTAXNew), 0)
                            End If
                            ' This check comes after the rate calculation, so for any price below
                            ' 1000 the flat 50 wins whatever the quantity; price 800 with quantity
                            ' 3 still gives 50.
                            If Integer.Parse(priceText) < 1000 Then
                                yahooTax = 50
                            End If

                            ' countryTax starts as the rate chosen by date and then becomes an
                            ' amount. Form1.Store 1 floors price × quantity × rate, 2 rounds it
                            ' up, 3 rounds half away from zero to two decimals, and 0 uses a fixed
                            ' string. With 999 × 1 × 0.08 = 79.92, Store 1 gives 79, Store 2 gives
                            ' 80 and Store 3 keeps 79.92; any other Store value leaves the rate
                            ' itself in countryTax.
                            If dateText < Form1.CountryTAXDate Then
                                countryTax = Form1.CountryTAX
                            Else
                                countryTax = Form1.CountryTAXNew
                            End If
                            If Form1.Store = 1 Then
                                roundedTax = Math.Floor(Integer.Parse(priceText) * Integer.Parse(quantityText) * countryTax)
                                ' The rounded amount goes through ToString with a format string
                                ' and back through CDec, so countryTax holds the formatted value.
                                countryTax = CDec(roundedTax.ToString(ErrorMessages.GetString(1992042032)))
                            ElseIf Form1.Store = 2 Then
                                roundedTax = Math.Ceiling(Integer.Parse(priceText) * Integer.Parse(quantityText) * countryTax)
                                countryTax = CDec(roundedTax.ToString(ErrorMessages.GetString(1992042032)))
                            ElseIf Form1.Store = 3 Then
                                halfTax = ToHalfAdjust(CDbl(Integer.Parse(priceText) * Integer.Parse(quantityText) * countryTax), 2)
                                countryTax = CDec(halfTax.ToString(ErrorMessages.GetString(1992042032)))
                            ElseIf Form1.Store = 0 Then
                                countryTax = CDec(ErrorMessages.GetString(1992047164))
                            End If

                            ' When the buyer setting equals the value with id 1992044423, the
                            ' total adds countryTax rounded to a whole number, so Store 3 in the
                            ' example gives 999 + 80 = 1079. Otherwise the total is price ×
                            ' quantity alone.
                            If DataSetInstance.GetBuyerTable().Rows(0)(ErrorMessages.GetString(1992196362)) = ErrorMessages.GetString(1992044423) Then
                                totalText = CStr(Integer.Parse(priceText) * Integer.Parse(quantityText) + CInt(ToHalfAdjust(CDbl(countryTax), 0)))
                            Else
                                totalText = CStr(Integer.Parse(priceText) * Integer.Parse(quantityText))
                            End If

                            newRow = DataSetInstance.GetMessageTable().NewRow()
                            newRow(ErrorMessages.GetString(1992206404)) = newNo
                            newRow(ErrorMessages.GetString(1992226668)) = garvetecId
                            newRow(ErrorMessages.GetString(1992226685)) = itemTitle
                            newRow(ErrorMessages.GetString(1992178597)) = sellerId
                            newRow(ErrorMessages.GetString(1992226568)) = quantityText
                            newRow(ErrorMessages.GetString(1992179269)) = categoryText
                            numValue = Integer.Parse(priceText)
                            ' Price and postage are parsed to Integer and written through the same
                            ' format string as the computed amounts. Text with decimals throws
                            ' here, and the Catch skips the item.
                            newRow(ErrorMessages.GetString(1992178882)) = numValue.ToString(ErrorMessages.GetString(1992042032))
                            numValue = Integer.Parse(postageText)
                            newRow(ErrorMessages.GetString(1992178737)) = numValue.ToString(ErrorMessages.GetString(1992042032))
                            newRow(ErrorMessages.GetString(1992178566)) = dateText
                            newRow(ErrorMessages.GetString(1992178579)) = timeText
                            newRow(ErrorMessages.GetString(1992178867)) = noteText
                            newRow(ErrorMessages.GetString(1992178860)) = infoText4
                            newRow(ErrorMessages.GetString(1992178839)) = infoText6
                            newRow(ErrorMessages.GetString(1992196306)) = stateText
                            newRow(ErrorMessages.GetString(1992179306)) = infoText1
                            newRow(ErrorMessages.GetString(1992179260)) = garvetecId & sellerId
                            newRow(ErrorMessages.GetString(1992178899)) = optionB
                            newRow(ErrorMessages.GetString(1992178914)) = optionA
                            newRow(ErrorMessages.GetString(1992178929)) = weightText
                            newRow(ErrorMessages.GetString(1992178816)) = infoText5
                            newRow(ErrorMessages.GetString(1992178720)) = infoText2
                            newRow(ErrorMessages.GetString(1992179222)) = itemUrl
                            newRow(ErrorMessages.GetString(1992179404)) = infoText3
                            If extraColumn1 <> ErrorMessages.GetString(1992056905) Then
                                newRow(extraColumn1) = extraValue1
                            End If
                            If extraColumn2 <> ErrorMessages.GetString(1992056905) Then
                                newRow(extraColumn2) = extraValue2
                            End If
                            If extraColumn3 <> ErrorMessages.GetString(1992056905) Then
                                newRow(extraColumn3) = extraValue3
                            End If
                            newRow(ErrorMessages.GetString(1992179233)) = taxFlag
                            newRow(ErrorMessages.GetString(1992179321)) = ErrorMessages.GetString(1992044423)
                            Try
                                ' A missing or unreadable value in the vote table falls back to
                                ' the fixed string with id 1992047164.
                                newRow(ErrorMessages.GetString(1992178974)) = DataSetInstance.GetVoteTable().Rows(0)(ErrorMessages.GetString(1992226958))
                            Catch ex As Exception
                                newRow(ErrorMessages.GetString(1992178974)) = ErrorMessages.GetString(1992047164)
                            End Try
                            newRow(ErrorMessages.GetString(1992179168)) = ErrorMessages.GetString(1992047164)
                            ' yahooTax is an Object that holds either the Double from ToHalfAdjust
                            ' or the Integer 50; CStr followed by Integer.Parse turns either one
                            ' into a whole number before formatting.
                            numValue = Integer.Parse(CStr(yahooTax))
                            newRow(ErrorMessages.GetString(1992179227)) = numValue.ToString(ErrorMessages.GetString(1992042032))
                            numValue = Integer.Parse(totalText)
                            newRow(ErrorMessages.GetString(1992179058)) = numValue.ToString(ErrorMessages.GetString(1992042032))
                            ' Stores countryTax rounded half away from zero to a whole number, the
                            ' same figure the total adds when that branch applies; Store 3's 79.92
                            ' is stored as 80.
                            numValue = CInt(ToHalfAdjust(CDbl(countryTax), 0))
                            newRow(ErrorMessages.GetString(1992178947)) = numValue.ToString(ErrorMessages.GetString(1992042032))
                            ' Joins dateText and timeText with their separators removed; with the
                            ' earlier example this gives 123456789012.
                            newRow(ErrorMessages.GetString(1992179411)) = dateText.Replace(ErrorMessages.GetString(1992043989), String.Empty) & timeText.Replace(ErrorMessages.GetString(1992033494), String.Empty)
                            ' The row is added only to the in-memory table; nothing is written to
                            ' the database until UpdateTable runs after all items.
                            DataSetInstance.GetMessageTable().Rows.Add(newRow)
                        Catch ex As Exception
                            My.Computer.Audio.Play(Form1.CurrantDIR & ErrorMessages.GetString(1992042490), AudioPlayMode.Background)
                            ' Shows the full exception text. The loop then goes on to the next
                            ' item, and rows already added stay in the table.
                            MessageBox.Show(ex.ToString(), ErrorMessages.GetString(1992032862))
                        End Try
                    End If

                    ' Each item's pass starts again at index 0 of both the layout and the page
                    ' source.
                    layoutPos = 0
                    layoutEnd = 0
                    pagePos = 0
                    foundPos = 0
                    remaining = remaining - 1
                Loop

                ' After the last item comes the success sound and the Close call. Then a single
                ' message reports any image problem, the labels are restored and the message table
                ' is saved before the form is disposed.
                My.Computer.Audio.Play(Form1.CurrantDIR & ErrorMessages.GetString(1992041203), AudioPlayMode.Background)
                Close()
                If errorFlag = 1 Then
                    MessageBox.Show(ErrorMessages.GetString(1992057795))
                    errorFlag = 0
                End If
                ResultLabel.Visible = True
                WaitLabel.Visible = True
                TitleLabel.Visible = False
                ' Validate and EndEdit push any pending edit from bound controls into the table
                ' before UpdateTable saves it, so an edit still open in TradingBindingSource is
                ' included.
                Me.Validate()
                TradingBindingSource.EndEdit()
                TradingAdapter.UpdateTable(DataSetInstance.GetMessageTable())
                Dispose()
            Else
                My.Computer.Audio.Play(Form1.CurrantDIR & ErrorMessages.GetString(1992042490), AudioPlayMode.Background)
                ResultLabel.Visible = True
                WaitLabel.Visible = True
                TitleLabel.Visible = False
            End If
        End If
        ' Releases the busy flag, so drops, refresh events and closing are handled again.
        task = 0

    End Sub
#End Region

    ''' <summary>
    ''' Updates an existing message-table row from text that carries no URL marker. A key value cut
    ''' from the text is matched against column 5 of Form1.ItemsGrid to find the row. Then, for each
    ''' configured field, the text between that field's start marker and end marker is copied into
    ''' the row, and the table is saved. Nothing is saved when the key marker is missing, has no end
    ''' marker after it, or matches no grid row, and each case gets its own message.
    ''' </summary>
    Private Sub DoTrading3()
        Dim rowIndex As Integer
        Dim mode As String = String.Empty
        ' Default end marker, used for every field unless mode selects per-field end markers from
        ' the settings.
        Dim endMark As String = ErrorMessages.GetString(1992085681)
        Dim markLen, endLen As Integer
        Dim value As String
        Dim valueLen As Integer
        Dim startPos As Integer = 0
        valueLen = 0
        markLen = 0
        endLen = 0
        mode = CStr(DataSetInstance.GetPaymentTable().Rows(0)(ErrorMessages.GetString(1992190272)))
        Dim mark As Object
        Dim found As Boolean
        Dim rowNo As Integer
        Dim cellText As String
        Dim targetRow As Integer
        Dim rows() As DataRow

        ' mode decides where end markers come from. With the value with id 1992041539, each
        ' field's end marker is read from row 0 of the review table, or from row 2 of the seller
        ' table for the last six fields; otherwise the default is used throughout.
        If mode = ErrorMessages.GetString(1992043723) Then
            mode = ErrorMessages.GetString(1992041539)
        Else
            mode = ErrorMessages.GetString(1992041685)
        End If
        ' The key's start marker comes from row 0 of the shipping table. A markLen of 0 means no
        ' key marker is configured, and the update is refused.
        mark = DataSetInstance.GetShippingTable().Rows(0)(ErrorMessages.GetString(1992178597))
        markLen = mark.Length
        If mode = ErrorMessages.GetString(1992041539) Then
            endMark = CStr(DataSetInstance.GetReviewTable().Rows(0)(ErrorMessages.GetString(1992178597)))
            endLen = endMark.Length
            ' An empty end-marker setting falls back to the default end marker.
            If endLen = 0 Then
                endMark = ErrorMessages.GetString(1992085681)
            End If
        End If

        ' After these three replacements, the strings with ids 1992044277 and 1992044173 all read
        ' as the one with id 1992085681, the default end marker. With default markers, a value
        ' therefore ends at any of the three.
        imin = imin.Replace(ErrorMessages.GetString(1992085681), ErrorMessages.GetString(1992044173))
        imin = imin.Replace(ErrorMessages.GetString(1992044277), ErrorMessages.GetString(1992044173))
        imin = imin.Replace(ErrorMessages.GetString(1992044173), ErrorMessages.GetString(1992085681))
        rowIndex = 0

        If markLen <> 0 Then
            startPos = imin.IndexOf(mark, 0)
            If startPos > -1 Then
                ' The value runs from the end of the mark to the next end marker found from
                ' startPos + 1. With a five-character mark at 10 and the end marker at 40,
                ' valueLen is 30 and the value is Substring(15, 25). With no end marker, valueLen
                ' is negative and the update is refused.
                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                If valueLen > 0 Then
                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                    ' Four strings are removed from the key before comparison, so the grid cell
                    ' must hold the cleaned form.
                    value = value.Replace(ErrorMessages.GetString(1992044262), String.Empty).Replace(ErrorMessages.GetString(1992044286), String.Empty).Replace(ErrorMessages.GetString(1992044277), String.Empty).Replace(ErrorMessages.GetString(1992044173), String.Empty)
                    found = False
                    ' The scan does not stop at a match, so when several rows hold the key in
                    ' column 5, the last of them is used.
                    For rowNo = 0 To Form1.ItemsGrid.RowCount - 1
                        cellText = CStr(Form1.ItemsGrid.Rows(rowNo).Cells(5).Value)
                        If value = cellText Then
                            found = True
                            rowIndex = rowNo
                        End If
                    Next
                    If found Then
                        Try
                            ' The grid row's column 0 value is put into a Select filter on the
                            ' message table. If no row matches, rows(0) throws, and the Catch
                            ' reports it and leaves without changing anything.
                            rows = DataSetInstance.GetMessageTable().Select(ErrorMessages.GetString(1992041660) & Form1.ItemsGrid.Rows(rowIndex).Cells(0).Value & String.Empty)
                            ' targetRow is the matched row's position in the message table's Rows,
                            ' and every field write below uses it.
                            targetRow = DataSetInstance.GetMessageTable().Rows.IndexOf(rows(0))
                        Catch ex As Exception
                            My.Computer.Audio.Play(Form1.CurrantDIR & ErrorMessages.GetString(1992042490), AudioPlayMode.Background)
                            MessageBox.Show(ex.ToString(), ErrorMessages.GetString(1992032862))
                            Exit Sub
                        End Try

                        ' The same block repeats for each field: start marker from row 0 of the
                        ' shipping table, end marker chosen by mode, and the value written to the
                        ' same-named column of targetRow. Unlike the key, startPos must be above 0
                        ' here, so a marker at the very start of the text is ignored. A field
                        ' whose marker is empty or not found keeps its current value.
                        mark = DataSetInstance.GetShippingTable().Rows(0)(ErrorMessages.GetString(1992196142))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetReviewTable().Rows(0)(ErrorMessages.GetString(1992196142)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen).Replace(ErrorMessages.GetString(1992044173), String.Empty).Replace(ErrorMessages.GetString(1992044277), String.Empty)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992196142)) = value
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetShippingTable().Rows(0)(ErrorMessages.GetString(1992196155))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetReviewTable().Rows(0)(ErrorMessages.GetString(1992196155)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen).Replace(ErrorMessages.GetString(1992044173), String.Empty).Replace(ErrorMessages.GetString(1992044277), String.Empty)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992196155)) = value
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetShippingTable().Rows(0)(ErrorMessages.GetString(1992196096))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetReviewTable().Rows(0)(ErrorMessages.GetString(1992196096)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    ' StrConv with VbStrConv.Narrow turns full-width characters
                                    ' into their half-width forms before three strings are
                                    ' stripped.
                                    value = StrConv(value, VbStrConv.Narrow, 0).Replace(ErrorMessages.GetString(1992044262), String.Empty).Replace(ErrorMessages.GetString(1992044173), String.Empty).Replace(ErrorMessages.GetString(1992044277), String.Empty)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992196096)) = value
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetShippingTable().Rows(0)(ErrorMessages.GetString(1992196113))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetReviewTable().Rows(0)(ErrorMessages.GetString(1992196113)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992196113)) = value
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetShippingTable().Rows(0)(ErrorMessages.GetString(1992179020))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetReviewTable().Rows(0)(ErrorMessages.GetString(1992179020)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    value = StrConv(value, VbStrConv.Narrow, 0).Replace(ErrorMessages.GetString(1992044262), String.Empty).Replace(ErrorMessages.GetString(1992044173), String.Empty).Replace(ErrorMessages.GetString(1992044277), String.Empty)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992179020)) = value
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetShippingTable().Rows(0)(ErrorMessages.GetString(1992179048))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetReviewTable().Rows(0)(ErrorMessages.GetString(1992179048)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992179048)) = value
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetShippingTable().Rows(0)(ErrorMessages.GetString(1992179037))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetReviewTable().Rows(0)(ErrorMessages.GetString(1992179037)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    value = StrConv(value, VbStrConv.Narrow, 0).Replace(ErrorMessages.GetString(1992044262), String.Empty).Replace(ErrorMessages.GetString(1992044173), String.Empty).Replace(ErrorMessages.GetString(1992044277), String.Empty)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992179037)) = value
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetShippingTable().Rows(0)(ErrorMessages.GetString(1992178997))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetReviewTable().Rows(0)(ErrorMessages.GetString(1992178997)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    ' Carriage returns and line feeds become spaces, so the stored
                                    ' value stays on one line.
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992178997)) = value.Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetShippingTable().Rows(0)(ErrorMessages.GetString(1992179142))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetReviewTable().Rows(0)(ErrorMessages.GetString(1992179142)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992179142)) = value.Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetShippingTable().Rows(0)(ErrorMessages.GetString(1992179159))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetReviewTable().Rows(0)(ErrorMessages.GetString(1992179159)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992179159)) = value.Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetShippingTable().Rows(0)(ErrorMessages.GetString(1992178987))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetReviewTable().Rows(0)(ErrorMessages.GetString(1992178987)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992178987)) = value.Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                                End If
                            End If
                        End If

                        ' The last six fields take their markers from the seller table instead:
                        ' the start marker from row 1 and the end marker from row 2. They write to
                        ' columns whose names differ from the marker columns, so the seller table
                        ' needs at least three rows.
                        mark = DataSetInstance.GetSellerTable().Rows(1)(ErrorMessages.GetString(1992206419))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetSellerTable().Rows(2)(ErrorMessages.GetString(1992206419)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992179185)) = value.Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetSellerTable().Rows(1)(ErrorMessages.GetString(1992206432))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetSellerTable().Rows(2)(ErrorMessages.GetString(1992206432)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992179075)) = value.Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetSellerTable().Rows(1)(ErrorMessages.GetString(1992206453))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetSellerTable().Rows(2)(ErrorMessages.GetString(1992206453)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992179101)) = value.Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetSellerTable().Rows(1)(ErrorMessages.GetString(1992206362))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetSellerTable().Rows(2)(ErrorMessages.GetString(1992206362)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992179119)) = value.Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetSellerTable().Rows(1)(ErrorMessages.GetString(1992206383))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetSellerTable().Rows(2)(ErrorMessages.GetString(1992206383)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992179129)) = value.Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                                End If
                            End If
                        End If

                        mark = DataSetInstance.GetSellerTable().Rows(1)(ErrorMessages.GetString(1992206396))
                        markLen = mark.Length
                        If mode = ErrorMessages.GetString(1992041539) Then
                            endMark = CStr(DataSetInstance.GetSellerTable().Rows(2)(ErrorMessages.GetString(1992206396)))
                            endLen = endMark.Length
                            If endLen = 0 Then
                                endMark = ErrorMessages.GetString(1992085681)
                            End If
                        End If
                        If markLen <> 0 Then
                            startPos = imin.IndexOf(mark, 0)
                            If startPos > 0 Then
                                valueLen = imin.IndexOf(endMark, startPos + 1) - startPos
                                If valueLen > 0 Then
                                    value = imin.Substring(startPos + markLen, valueLen - markLen)
                                    DataSetInstance.GetMessageTable().Rows(targetRow)(ErrorMessages.GetString(1992179275)) = value.Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                                End If
                            End If
                        End If

                        ' The field writes went straight into the DataTable row. Validate and
                        ' EndEdit commit any pending bound edit, and UpdateTable saves the message
                        ' table once for all of them.
                        Me.Validate()
                        TradingBindingSource.EndEdit()
                        TradingAdapter.UpdateTable(DataSetInstance.GetMessageTable())
                        My.Computer.Audio.Play(Form1.CurrantDIR & ErrorMessages.GetString(1992041203), AudioPlayMode.Background)
                    Else
                        ' Reached when no grid row holds the cleaned key.
                        My.Computer.Audio.Play(Form1.CurrantDIR & ErrorMessages.GetString(1992042490), AudioPlayMode.Background)
                        MsgBox(ErrorMessages.GetString(1992050115))
                    End If
                Else
                    ' Reached when the key marker was found but no end marker follows it.
                    My.Computer.Audio.Play(Form1.CurrantDIR & ErrorMessages.GetString(1992042490), AudioPlayMode.Background)
                    MsgBox(ErrorMessages.GetString(1992050146))
                End If
            Else
                ' Reached when the text does not contain the key marker.
                My.Computer.Audio.Play(Form1.CurrantDIR & ErrorMessages.GetString(1992042490), AudioPlayMode.Background)
                MsgBox(ErrorMessages.GetString(1992050077))
            End If
        Else
            ' Reached when no key marker is configured in the shipping table.
            My.Computer.Audio.Play(Form1.CurrantDIR & ErrorMessages.GetString(1992042490), AudioPlayMode.Background)
            MsgBox(ErrorMessages.GetString(1992050276))
        End If
    End Sub

    ''' <summary>
    ''' Resolves both paths to full form, folding any .. segments, and tests whether the file path
    ''' starts with the folder, ignoring case. A name like ..\x under the folder therefore resolves
    ''' outside it and returns False.
    ''' </summary>
    Private Shared Function IsUnderFolder(ByVal folder As String, ByVal filePath As String) As Boolean
        Dim basePath As String = Path.GetFullPath(folder)
        ' Appending the separator when it is missing makes the prefix test stop at a folder
        ' boundary; without it, a folder named data would also match a file under data2.
        If Not basePath.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
            basePath &= Path.DirectorySeparatorChar
        End If
        Return Path.GetFullPath(filePath).StartsWith(basePath, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Accepts only absolute URIs with the http or https scheme; relative text, other schemes and
    ''' input that cannot be parsed return False.
    ''' </summary>
    Private Shared Function IsWebAddress(ByVal address As String) As Boolean
        Dim u As Uri = Nothing
        If Not Uri.TryCreate(address, UriKind.Absolute, u) Then
            Return False
        End If
        Return u.Scheme = Uri.UriSchemeHttp OrElse u.Scheme = Uri.UriSchemeHttps
    End Function

    ''' <summary>
    ''' Rounds half away from zero at iDigits decimals by scaling with 10 to the power iDigits. With
    ''' 1.25 and 1 digit, Floor(12.5 + 0.5) / 10 gives 1.3; with -1.25, Ceiling(-12.5 - 0.5) / 10
    ''' gives -1.3. Zero takes the second branch and stays 0.
    ''' </summary>
    Public Shared Function ToHalfAdjust(ByVal dValue As Double, ByVal iDigits As Integer) As Double
        Dim dCoef As Double = System.Math.Pow(10, iDigits)
        If dValue > 0 Then
            ToHalfAdjust = System.Math.Floor(dValue * dCoef + 0.5) / dCoef
        Else
            ToHalfAdjust = System.Math.Ceiling(dValue * dCoef - 0.5) / dCoef
        End If
    End Function

End Class
