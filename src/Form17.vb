' Fills kanzen.txt from form pages that Form1.ResultViewer has loaded. Each Navigate handler loads
' one page and then waits for it. Each Process or Export handler decodes the page's raw bytes,
' then walks the HTML with IndexOf cursors. One cursor finds title cells; several others find
' "ppBIDPrice" markers, and each of those jumps past the 円 it reads, so every loop pass takes the
' next occurrence. The records follow a header string. The old file text, after an optional
' confirmed removal of its "maxBid" line, is placed in front, and everything is written back with
' all LFs stripped. A page must be loaded before any parse button is used, because the handlers
' read whatever document the browser holds.
Imports System.Text
Imports System.IO
''' <summary>
''' Reads titles and prices from the page currently loaded in Form1.ResultViewer and rewrites
''' kanzen.txt with its old content followed by the new records. The Navigate buttons load a form
''' page, and the Process/Export buttons parse whatever page is loaded at the time.
''' </summary>
Public Class Form17
    ''' <summary>
    ''' Nothing is set up on load; every handler works on Form1's controls and CurrantDIR.
    ''' </summary>
    Private Sub Form17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Brings up Form1's settings tab and loads one form page into the shared browser, then
    ''' confirms with a message once loading ends.
    ''' </summary>
    Private Sub NavigateItemsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigateItemsButton.Click
        Form1.MainTabs.SelectedTab = Form1.SettingsTab
        Form1.ResultViewer.Navigate("https://contents.em-net.ne.jp/Form/FormDetail.aspx?FormId=1214?KR=mc")
        ' DoEvents keeps the UI pumping until ReadyState is Complete and IsBusy is False, so the
        ' message box appears only after the page has loaded.
        Do
            Application.DoEvents()
        Loop While Not (Form1.ResultViewer.ReadyState = WebBrowserReadyState.Complete And Not Form1.ResultViewer.IsBusy)
        MessageBox.Show("ヤフオク用タイトルが表示されました" & vbCrLf & "Replyボタンを使用してください")
    End Sub
    ''' <summary>
    ''' Builds 12 records, each a title followed by seven labelled price lines, and puts them after
    ''' the existing content of kanzen.txt.
    ''' </summary>
    Private Sub ProcessItemsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProcessItemsButton.Click
        Dim messageFinished As String
        Dim result As DialogResult
        Dim show As Boolean = False
        Dim i As Integer
        Dim listText As String
        Dim adress As Integer
        Dim sw As IO.StreamWriter
        Dim e1 As Exception
        Dim html_stream(Form1.ResultViewer.DocumentStream.Length - 1) As Byte
        Form1.ResultViewer.DocumentStream.Read(html_stream, 0, Form1.ResultViewer.DocumentStream.Length)
        ' Decoding with the encoding the page declares makes the Japanese markers such as 円 match
        ' as characters.
        Dim html As String = System.Text.Encoding.GetEncoding(Form1.ResultViewer.Document.Encoding).GetString(html_stream)
        Dim cn As Integer = 0
        Dim ax As Integer = 0
        listText = String.Empty
        Dim s As String = "PRODUCT NAME,VALUE,TAG"
        ' In VB "\n" is the two characters backslash and n, not a newline. The seven cursors are
        ' chained, each searching 12 characters past the previous one: a hit at 100 makes the next
        ' search start at 112. A miss returns -1, so the next search starts at 11.
        adress = html.IndexOf("\n", 0)
        Dim adress2 As Integer = html.IndexOf("\n", adress + 12)
        Dim adress3 As Integer = html.IndexOf("\n", adress2 + 12)
        Dim adress4 As Integer = html.IndexOf("\n", adress3 + 12)
        Dim adress5 As Integer = html.IndexOf("\n", adress4 + 12)
        Dim adress6 As Integer = html.IndexOf("\n", adress5 + 12)
        Dim adress7 As Integer = html.IndexOf("\n", adress6 + 12)

        Dim cd As Integer = 0
        Dim cd2 As Integer = 0
        Dim cd3 As Integer = 0
        Dim cd4 As Integer = 0
        Dim cd5 As Integer = 0
        Dim cd6 As Integer = 0
        Dim cd7 As Integer = 0
        Dim i1 As Integer
        Try
            ' The loop runs 12 times (0 to 11), and each pass advances all eight cursors to their
            ' next occurrence.
            For i = 0 To 11
                ' The +9 here and the +7 below mean the title text starts 16 characters after the
                ' start of the marker, right after its ">", and runs to the next </td>.
                cn = html.IndexOf("<td width=""75%"">", cn) + 9
                ' The end search starts at the title start, so an empty cell gives an empty title.
                ' Setting cn = ax makes the next pass find the following cell.
                ax = html.IndexOf("</td>", cn + 7)
                ' No line break comes before a title, so the first title runs straight on from the
                ' header text. Later titles start a new line because the previous record ends with
                ' vbCrLf.
                s &= html.Substring(cn + 7, ax - cn - 7).Replace("<br>", String.Empty)
                cn = ax
                ' Each price is the text from 4 characters after the start of the quoted marker up
                ' to the next 円. A marker at 500 with 円 at 530 gives Substring(504, 26). Moving
                ' the cursor to the 円 makes the next pass read the following marker.
                adress = html.IndexOf("""ppBIDPrice""", adress)
                cd = html.IndexOf("円", adress + 4)
                s = s & vbCrLf & "低開始価格" & html.Substring(adress + 4, cd - adress - 4).Replace("円"c, "終"c)
                adress = cd
                adress2 = html.IndexOf("""ppBIDPrice""", adress2)
                cd2 = html.IndexOf("円", adress2 + 4)
                s = s & vbCrLf & "特額" & html.Substring(adress2 + 4, cd2 - adress2 - 4).Replace("円"c, "終"c)
                adress2 = cd2
                adress3 = html.IndexOf("""ppBIDPrice""", adress3)
                cd3 = html.IndexOf("円", adress3 + 4)
                s = s & vbCrLf & "早価格" & html.Substring(adress3 + 4, cd3 - adress3 - 4).Replace("円"c, "終"c)
                adress3 = cd3
                adress4 = html.IndexOf("""ppBIDPrice""", adress4)
                cd4 = html.IndexOf("円", adress4 + 4)
                s = s & vbCrLf & "落札者支払額" & html.Substring(adress4 + 4, cd4 - adress4 - 4).Replace("円"c, "終"c)
                adress4 = cd4
                adress5 = html.IndexOf("""ppBIDPrice""", adress5)
                cd5 = html.IndexOf("円", adress5 + 4)
                s = s & vbCrLf & "送料・アルファ" & html.Substring(adress5 + 4, cd5 - adress5 - 4).Replace("円"c, "終"c)
                adress5 = cd5
                adress6 = html.IndexOf("""ppBIDPrice""", adress6)
                cd6 = html.IndexOf("円", adress6 + 4)
                s = s & vbCrLf & "お店" & html.Substring(adress6 + 4, cd6 - adress6 - 4).Replace("円"c, "終"c)
                adress6 = cd6
                adress7 = html.IndexOf("""ppBIDPrice""", adress7)
                cd7 = html.IndexOf("円", adress7 + 4)
                ' The seventh price line ends the record with vbCrLf.
                s = s & vbCrLf & "DVC グットアドバイス時の割引額" & html.Substring(adress7 + 4, cd7 - adress7 - 4).Replace("円"c, "終"c) & vbCrLf
                adress7 = cd7

            Next
        Catch ex As Exception
            ' Any exception in the loop lands here, for example a negative Substring length after
            ' IndexOf returns -1. The handler then returns before kanzen.txt is read or written.
            MessageBox.Show("データが取り出せませんでした終")
            Return
        End Try
        s = s & vbCrLf
        Dim kanzen As String
        Dim _sp As String = String.Empty
        Dim _kp As String = String.Empty
        ' CurrantDIR is joined with no separator, so it has to end with one for this path to point
        ' inside the folder.
        kanzen = Form1.CurrantDIR & "kanzen.txt"
        ' The whole file is read as UTF-8 and closed before it is rewritten. This read sits
        ' outside both Try blocks.
        Dim reader2 As New System.IO.StreamReader(kanzen, System.Text.Encoding.GetEncoding("utf-8"))
        Dim str2 As String = reader2.ReadToEnd()
        reader2.Close()
        ' Only the first "maxBid" is checked for and removed. A second one stays in the text.
        i1 = str2.IndexOf("maxBid")
        If i1 > -1 Then
            messageFinished = "マックの罫線データが入っています自動修正しますか？"
            System.Media.SystemSounds.Asterisk.Play()
            ' Button2 (Cancel) is the default, so pressing Enter takes the Else branch and nothing
            ' is written.
            result = MessageBox.Show(messageFinished, "罫線データ", MessageBoxButtons.OKCancel,
            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If result = DialogResult.OK Then
                Dim length As Integer
                length = str2.Length
                cn = str2.IndexOf("maxBid", 0)
                ' Removes the first "maxBid" up to the next CR, which ends the line both in a CRLF
                ' file and in one this form wrote with bare CRs. _sp starts at ax + 1, so an LF is
                ' kept, but it is dropped on write: "ab maxBid 1" CRLF "cd" becomes "ab cd".
                ax = str2.IndexOf(vbCr, cn)
                _kp = str2.Substring(0, cn)
                _sp = str2.Substring(ax + 1, length - ax - 1)
                str2 = _kp & _sp
            Else
                MessageBox.Show("罫線データを削除してからお試しください")
                Return
            End If
        End If
        ' Old content comes first and new records follow, and together they replace the whole
        ' file.
        s = str2 & s
        Try
            ' show is False, so the writer overwrites instead of appending. This works because the
            ' old text is already inside s.
            sw = New IO.StreamWriter(kanzen, show, System.Text.Encoding.GetEncoding("utf-8"))
            ' Dropping every LF turns each CRLF into a bare CR, in the old text as well as the
            ' new. That is why the maxBid removal cuts at vbCr.
            sw.Write(s.Replace(vbLf, String.Empty))
            sw.Close()
            ' Background play lets the handler go on without waiting for the sound to finish.
            My.Computer.Audio.Play(Form1.CurrantDIR & "\START.wav",
           AudioPlayMode.Background)
            OutputTextBox.Text = "データ取り出し処理は終了しました"
        Catch e1
            ' Errors from the writer or from the sound call land here. The file may already be
            ' written, but the status text is not set.
            MessageBox.Show("テキストデータの書き出しが出来ませんでした")
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same load-and-wait pattern as NavigateItemsButton_Click, for a different form page.
    ''' </summary>
    Private Sub NavigatePageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatePageButton.Click
        Form1.MainTabs.SelectedTab = Form1.SettingsTab
        Form1.ResultViewer.Navigate("https://contents.em-net.ne.jp/Form/FormDetail.aspx?FormId=1184?KR=mc")
        Do
            Application.DoEvents()
        Loop While Not (Form1.ResultViewer.ReadyState = WebBrowserReadyState.Complete And Not Form1.ResultViewer.IsBusy)
        MessageBox.Show("ヤフオク用タイトルが表示されました" & vbCrLf & "Replyボタンを使用してください")
    End Sub
    ''' <summary>
    ''' Builds 13 records (0 to 12), each a cleaned title followed by six price lines. Doubled 終 are
    ''' collapsed before the records are put after kanzen.txt's content.
    ''' </summary>
    Private Sub ProcessDescriptionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProcessDescriptionButton.Click
        Dim messageFinished As String
        Dim result As DialogResult
        Dim show As Boolean = False
        Dim i As Integer, listText As String, sw As IO.StreamWriter, e1 As Exception

        Dim html_stream(Form1.ResultViewer.DocumentStream.Length - 1) As Byte
        Dim cn As Integer
        Dim ax As Integer

        Form1.ResultViewer.DocumentStream.Read(html_stream, 0, Form1.ResultViewer.DocumentStream.Length)
        Dim html As String = System.Text.Encoding.GetEncoding(Form1.ResultViewer.Document.Encoding).GetString(html_stream)
        cn = 0
        ax = 0
        listText = String.Empty
        Dim s As String = "PRODUCT NAME,VALUE,TAG,GENRE"
        ' The price cursors are anchored to section headings found in order, each search starting
        ' 5 characters past the previous hit. adress3 is itself a "ppBIDPrice" position. A -1 miss
        ' makes the next search start at 4.
        Dim adress As Integer = html.IndexOf("「サーフィス」", 0)
        Dim adress2 As Integer = html.IndexOf("「バンドロック」", adress + 5)
        Dim adress3 As Integer = html.IndexOf("""ppBIDPrice""", adress2 + 5)
        Dim adress4 As Integer = html.IndexOf("「ネーム」", adress3 + 5)
        Dim adress5 As Integer = html.IndexOf("「納期」", adress4 + 5)
        Dim adress6 As Integer = html.IndexOf("「在庫」", adress5 + 5)
        Dim cd As Integer = 0
        Dim cd2 As Integer = 0
        Dim cd3 As Integer = 0
        Dim cd4 As Integer = 0
        Dim cd5 As Integer = 0
        Dim cd6 As Integer = 0
        Dim cd7 As Integer = 0
        Dim i1 As Integer
        ' The first title cell is found once here. Because IndexOf includes the start index, the
        ' first pass re-finds the same cell, and cn = ax moves on from there.
        cn = html.IndexOf("<td width=""75%"">", cn)

        Try
            For i = 0 To 12
                cn = html.IndexOf("<td width=""75%"">", cn)
                ' The end search starts inside the marker, which holds no "</td>", so it finds the
                ' cell's own closing tag.
                ax = html.IndexOf("</td>", cn + 4)
                ' The title starts 16 characters after the start of the marker, right after its ">".
                ' The fixed phrases listed here are removed from it.
                s &= html.Substring(cn + 16, ax - cn - 16).Replace("「サーフィス」", String.Empty).Replace("「バンドロック」", String.Empty).Replace("「バンドロック」", String.Empty).Replace("HOUSING,液晶モニター画面交換ステレーションパーツサーフィスパーツバンドロックパーツ", String.Empty).Replace("HOUSE,液晶モニター画面交換アームステレーションパーツサーフィスバンドロックパーツ", String.Empty).Replace("ベビー・キッズ・マタニティ用品,新生児用新品１０点", String.Empty)
                cn = ax
                adress = html.IndexOf("""ppBIDPrice""", adress)
                cd = html.IndexOf("円", adress + 4)
                ' This label alone ends with a colon, and unlike the other lines its value follows
                ' the colon directly.
                s = s & vbCrLf & "低開始価格:" & html.Substring(adress + 4, cd - adress - 4).Replace("円"c, "終"c)
                adress = cd
                adress2 = html.IndexOf("""ppBIDPrice""", adress2)
                cd2 = html.IndexOf("円", adress2 + 4)
                s = s & vbCrLf & "高額" & html.Substring(adress2 + 4, cd2 - adress2 - 4).Replace("円"c, "終"c)
                adress2 = cd2
                adress3 = html.IndexOf("""ppBIDPrice""", adress3)
                cd3 = html.IndexOf("円", adress3 + 4)
                s = s & vbCrLf & "税" & html.Substring(adress3 + 4, cd3 - adress3 - 4).Replace("円"c, "終"c)
                adress3 = cd3
                adress4 = html.IndexOf("""ppBIDPrice""", adress4)
                cd4 = html.IndexOf("円", adress4 + 4)
                s = s & vbCrLf & "bidObNly" & html.Substring(adress4 + 4, cd4 - adress4 - 4).Replace("円"c, "終"c)
                adress4 = cd4
                adress5 = html.IndexOf("""ppBIDPrice""", adress5)
                cd5 = html.IndexOf("円", adress5 + 4)
                s = s & vbCrLf & "現金" & html.Substring(adress5 + 4, cd5 - adress5 - 4).Replace("円"c, "終"c)
                adress5 = cd5
                adress6 = html.IndexOf("""ppBIDPrice""", adress6)
                cd6 = html.IndexOf("円", adress6 + 4)
                ' The sixth price line ends the record with vbCrLf.
                s = s & vbCrLf & "売却価格（送料込み）" & html.Substring(adress6 + 4, cd6 - adress6 - 4).Replace("円"c, "終"c) & vbCrLf
                adress6 = cd6
            Next
        Catch ex As Exception
            ' Same abort as in ProcessItemsButton_Click: nothing is written if any extraction
            ' fails.
            MessageBox.Show("データが取り出せませんでした終")
            Return
        End Try
        ' String.Replace makes one left-to-right pass without re-scanning, so "終終終" becomes "終終",
        ' not "終".
        s = s.Replace("終終", "終") & vbCrLf
        Dim kanzen As String
        Dim _sp As String = String.Empty
        Dim _kp As String = String.Empty
        kanzen = Form1.CurrantDIR & "kanzen.txt"

        Dim reader2 As New System.IO.StreamReader(kanzen, System.Text.Encoding.GetEncoding("utf-8"))
        Dim str2 As String = reader2.ReadToEnd()
        reader2.Close()

        ' The maxBid check, the cut at the next CR, the overwrite and the LF removal work exactly
        ' as in ProcessItemsButton_Click.
        i1 = str2.IndexOf("maxBid")
        If i1 > -1 Then
            messageFinished = "マックの罫線データが入っています自動修正しますか？"
            System.Media.SystemSounds.Asterisk.Play()
            result = MessageBox.Show(messageFinished, "罫線データ", MessageBoxButtons.OKCancel,
            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If result = DialogResult.OK Then
                Dim length As Integer
                length = str2.Length

                cn = str2.IndexOf("maxBid", 0)
                ax = str2.IndexOf(vbCr, cn)
                _kp = str2.Substring(0, cn)  'kanzen.txtの先頭からデータの個所の手前までコピー
                _sp = str2.Substring(ax + 1, length - ax - 1) 'データの個所から後ろをコピー

                str2 = _kp & _sp
            Else
                MessageBox.Show("罫線データを削除してからお試しください")

                Return
            End If
        End If
        s = str2 & s
        Try
            sw = New IO.StreamWriter(kanzen, show, System.Text.Encoding.GetEncoding("utf-8"))
            sw.Write(s.Replace(vbLf, String.Empty))
            sw.Close()
            My.Computer.Audio.Play(Form1.CurrantDIR & "\START.wav",
           AudioPlayMode.Background)
            OutputTextBox.Text = "データ取り出し処理は終了しました"
        Catch e1
            MessageBox.Show("テキストデータの書き出しが出来ませんでした")
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same load-and-wait pattern for a third form page.
    ''' </summary>
    Private Sub NavigateTitlesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigateTitlesButton.Click
        Form1.MainTabs.SelectedTab = Form1.SettingsTab
        Form1.ResultViewer.Navigate("https://contents.em-net.ne.jp/Form/FormDetail.aspx?FormId=1224?KR=mc")
        Do
            Application.DoEvents()
        Loop While Not (Form1.ResultViewer.ReadyState = WebBrowserReadyState.Complete And Not Form1.ResultViewer.IsBusy)
        MessageBox.Show("ヤフオク用タイトルが表示されました" & vbCrLf & "Replyボタンを使用してください")

    End Sub
    ''' <summary>
    ''' Builds 12 records with comma-terminated fields and six prices. The values are written as
    ''' found, with no 円 to 終 replacement.
    ''' </summary>
    Private Sub ExportTitlesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportTitlesButton.Click
        Dim messageFinished As String
        Dim result As DialogResult
        Dim show As Boolean = False
        Dim i As Integer
        Dim listText As String
        Dim sw As IO.StreamWriter
        Dim e1 As Exception

        Dim html_stream(Form1.ResultViewer.DocumentStream.Length - 1) As Byte
        Form1.ResultViewer.DocumentStream.Read(html_stream, 0, Form1.ResultViewer.DocumentStream.Length)
        Dim html As String = System.Text.Encoding.GetEncoding(Form1.ResultViewer.Document.Encoding).GetString(html_stream)
        Dim cn As Integer = 0
        Dim ax As Integer = 0
        listText = String.Empty
        Dim s As String = "PRODUCT NAME,VALUE,TAG,GENRE"
        ' adress is the position of the font tag. adress2 to adress6 are chained, each the next
        ' "ppBIDPrice" at least 4 characters after the previous, so they start on successive
        ' markers.
        Dim adress As Integer = html.IndexOf("[Fone name=[全角]MS ゴシック][Fsize=11][Find=10]", 0)
        Dim adress2 As Integer = html.IndexOf("""ppBIDPrice""", adress + 8)
        Dim adress3 As Integer = html.IndexOf("""ppBIDPrice""", adress2 + 4)
        Dim adress4 As Integer = html.IndexOf("""ppBIDPrice""", adress3 + 4)
        Dim adress5 As Integer = html.IndexOf("""ppBIDPrice""", adress4 + 4)
        Dim adress6 As Integer = html.IndexOf("""ppBIDPrice""", adress5 + 4)
        Dim cd As Integer = 0
        Dim cd2 As Integer = 0
        Dim cd3 As Integer = 0
        Dim cd4 As Integer = 0
        Dim cd5 As Integer = 0
        Dim cd6 As Integer = 0
        Dim i1 As Integer
        Try
            For i = 0 To 11
                ' The +13 here and the +4 below mean the title starts 17 characters after the start
                ' of "[block][Fsize=12]", right after the marker.
                cn = html.IndexOf("[block][Fsize=12]", cn) + 13
                ax = html.IndexOf("</td>", cn + 4)
                ' The title ends with ",", and each price line after it ends with "," except the
                ' last, which ends with vbCrLf. A record reads title, then lines like
                ' "低開始価格1000,", up to "お店…" with no comma.
                s = s & html.Substring(cn + 4, ax - cn - 4).Replace("<br>", String.Empty) & ","
                cn = ax
                adress = html.IndexOf("""ppBIDPrice""", adress)
                cd = html.IndexOf("円", adress + 4)
                ' The value runs from 4 characters after the marker start up to, not including,
                ' the next 円.
                s = s & vbCrLf & "低開始価格" & html.Substring(adress + 4, cd - adress - 4) & ","
                adress = cd
                adress2 = html.IndexOf("""ppBIDPrice""", adress2)
                cd2 = html.IndexOf("円", adress2 + 4)
                s = s & vbCrLf & "特額" & html.Substring(adress2 + 4, cd2 - adress2 - 4) & ","
                adress2 = cd2
                adress3 = html.IndexOf("""ppBIDPrice""", adress3)
                cd3 = html.IndexOf("円", adress3 + 4)
                s = s & vbCrLf & "早価格" & html.Substring(adress3 + 4, cd3 - adress3 - 4) & ","
                adress3 = cd3
                adress4 = html.IndexOf("""ppBIDPrice""", adress4)
                cd4 = html.IndexOf("円", adress4 + 4)
                s = s & vbCrLf & "落札者支払額" & html.Substring(adress4 + 4, cd4 - adress4 - 4) & ","
                adress4 = cd4
                adress5 = html.IndexOf("""ppBIDPrice""", adress5)
                cd5 = html.IndexOf("円", adress5 + 4)
                s = s & vbCrLf & "送料・アルファ" & html.Substring(adress5 + 4, cd5 - adress5 - 4) & ","
                adress5 = cd5
                adress6 = html.IndexOf("""ppBIDPrice""", adress6)
                cd6 = html.IndexOf("円", adress6 + 4)
                s = s & vbCrLf & "お店" & html.Substring(adress6 + 4, cd6 - adress6 - 4) & vbCrLf
                adress6 = cd6
            Next
        Catch ex As Exception
            ' Any failed lookup aborts here, and kanzen.txt stays as it was.
            MessageBox.Show("データが取り出せませんでした終")
            Return
        End Try
        s = s & vbCrLf
        Dim kanzen As String
        Dim _sp As String = String.Empty
        Dim _kp As String = String.Empty
        kanzen = Form1.CurrantDIR & "kanzen.txt"
        Dim reader As New System.IO.StreamReader(kanzen, System.Text.Encoding.GetEncoding("utf-8"))
        Dim str As String = reader.ReadToEnd()
        reader.Close()

        ' The maxBid handling matches the other two parse handlers, on the variable str.
        i1 = str.IndexOf("maxBid")
        If i1 > -1 Then
            messageFinished = "マックの罫線データが入っています自動修正しますか？"
            System.Media.SystemSounds.Asterisk.Play()
            result = MessageBox.Show(messageFinished, "罫線データ", MessageBoxButtons.OKCancel,
            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If result = DialogResult.OK Then
                Dim length As Integer
                length = str.Length

                cn = str.IndexOf("maxBid", 0)
                ax = str.IndexOf(vbCr, cn)

                _kp = str.Substring(0, cn)
                _sp = str.Substring(ax + 1, length - ax - 1)

                str = _kp & _sp
            Else
                MessageBox.Show("罫線データを削除してからお試しください")

                Return
            End If
        End If
        s = str & s
        Try
            ' As in the other handlers, the file is overwritten with the old content plus the new
            ' records, with all LFs stripped.
            sw = New IO.StreamWriter(kanzen, show, System.Text.Encoding.GetEncoding("utf-8"))
            sw.Write(s.Replace(vbLf, String.Empty))
            sw.Close()
            My.Computer.Audio.Play(Form1.CurrantDIR & "\START.wav",
            AudioPlayMode.Background)
            ' This handler shows its own completion text, not the one used by the other two parse
            ' handlers.
            OutputTextBox.Text = "マックキンスティンク残骸データ追加終了終終"
        Catch e1
            MessageBox.Show("テキストデータの書き出しが出来ませんでした")
        End Try


    End Sub
    ''' <summary>
    ''' Closes only this form. Form1 and the page in its browser stay as they are.
    ''' </summary>
    Private Sub ExitButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub

End Class
