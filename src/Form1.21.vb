' Fills two parts of the main form from data it already holds. One routine reads the selected
' ItemsGrid row and builds three search keys from it and from ServerCombo. It then walks the
' _responseBody text and copies the figure that follows those keys into TextBox4 and its bound
' source. Another routine looks up the row named in TextBox06 in the return and refund tables and
' lists each of that row's delimited entries in ItemList with an icon, a color and a type label. A
' menu handler opens a new Form17, and neither data routine takes arguments, working instead from
' the shared tables, the dgvid row index and _responseBody.
Option Explicit On

Imports System.Threading.Thread
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks the downloaded page text for the selected row and writes the figure it finds into
    ''' TextBox4. Any missing piece along the way exits without changing anything.
    ''' </summary>
    Private Sub LoadValueFromGrid()
        ' An empty grid leaves TextBox4 unchanged; dgvid, used below as the row index into
        ' ItemsGrid, is only read once the grid has rows.
        If Not ItemsGrid.RowCount = 0 Then
            Dim myItemType As String = String.Empty
            ' The item type comes from row 0 of the question table: two named flag columns are
            ' checked first, and only when neither holds the flag text are the numbered columns 1
            ' to 6 tried.
            If GarvetecDatas.GetQuestionTable().Rows(0).Item(StringTable.GetString(1992272011)).ToString = StringTable.GetString(1992044318) Then
                myItemType = StringTable.GetString(1992219688)
            ElseIf GarvetecDatas.GetQuestionTable().Rows(0).Item(StringTable.GetString(1992178839)).ToString = StringTable.GetString(1992044318) Then
                myItemType = StringTable.GetString(1992219680)
            Else
                ' Later numbers overwrite earlier ones, so if columns 2 and 5 both hold the flag
                ' text, myItemType ends as "5"; if none match it stays empty and the numbered
                ' branch below is taken.
                For iii As Integer = 1 To 6
                    If GarvetecDatas.GetQuestionTable().Rows(0).Item(StringTable.GetString(1992035024) & iii.ToString).ToString = StringTable.GetString(1992044318) Then
                        myItemType = iii.ToString
                    End If
                Next
            End If
            ' The ServerCombo text is the first anchor searched for in _responseBody; the profit
            ' key and the bids text are only looked for after it.
            Dim myMinBid As String = ServerCombo.Text
            Dim myBids As String = String.Empty
            Dim myProfitDef As String = String.Empty
            If myItemType = StringTable.GetString(1992219688) Then
                ' ItemsGrid(columnName, dgvid) reads that column's cell on row dgvid; wide
                ' characters are narrowed using the given locale ID so the text can match the
                ' page, then the table pattern strips characters, and if nothing remains there is
                ' nothing to search for.
                myBids = Me.ItemsGrid(StringTable.GetString(1992065392), dgvid).Value.ToString
                myBids = StrConv(myBids, VbStrConv.Narrow, 1041)
                myBids = Regex.Replace(myBids, StringTable.GetString(1992041976), String.Empty)
                If myBids = String.Empty Then Exit Sub
            ElseIf myItemType = StringTable.GetString(1992219680) Then
                myBids = Me.ItemsGrid(StringTable.GetString(1992065205), dgvid).Value.ToString
                myBids = StrConv(myBids, VbStrConv.Narrow, 1041)
                myBids = Regex.Replace(myBids, StringTable.GetString(1992041976), String.Empty)
                If myBids = String.Empty Then Exit Sub
            Else
                ' Numbered types read the column whose name is built as prefix, type number,
                ' suffix, so type 3 reads the column with 3 in the middle of its name; this branch
                ' strips with a different pattern from the two named types.
                Dim myDeciderText As Object = Me.ItemsGrid(StringTable.GetString(1992066516), dgvid).Value
                Dim myTypeCellText As String = Me.ItemsGrid(StringTable.GetString(1992041800) & myItemType & StringTable.GetString(1992041819), dgvid).Value.ToString
                myBids = Me.ItemsGrid(StringTable.GetString(1992041800) & myItemType & StringTable.GetString(1992041819), dgvid).Value.ToString
                myBids = StrConv(myBids, VbStrConv.Narrow, 1041)
                myBids = Regex.Replace(myBids, StringTable.GetString(1992032879), String.Empty)
                If myBids = String.Empty Then Exit Sub
            End If
            ' The first listed text that myProfitCellText contains wins. Keep longer keys above any shorter key
            ' they contain, or the shorter one will match first.
            Dim myProfitCellText As String = Me.ItemsGrid(StringTable.GetString(1992065652), dgvid).Value.ToString
            If myProfitCellText.IndexOf(StringTable.GetString(1992032895)) > -1 Then
                myProfitDef = StringTable.GetString(1992032895)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032778)) > -1 Then
                myProfitDef = StringTable.GetString(1992032778)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032773)) > -1 Then
                myProfitDef = StringTable.GetString(1992032773)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032784)) > -1 Then
                myProfitDef = StringTable.GetString(1992032784)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032803)) > -1 Then
                myProfitDef = StringTable.GetString(1992032803)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032830)) > -1 Then
                myProfitDef = StringTable.GetString(1992032830)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032969)) > -1 Then
                myProfitDef = StringTable.GetString(1992032969)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032964)) > -1 Then
                myProfitDef = StringTable.GetString(1992032964)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032983)) > -1 Then
                myProfitDef = StringTable.GetString(1992032983)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032994)) > -1 Then
                myProfitDef = StringTable.GetString(1992032994)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033021)) > -1 Then
                myProfitDef = StringTable.GetString(1992033021)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032904)) > -1 Then
                myProfitDef = StringTable.GetString(1992032904)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032923)) > -1 Then
                myProfitDef = StringTable.GetString(1992032923)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032918)) > -1 Then
                myProfitDef = StringTable.GetString(1992032918)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032935)) > -1 Then
                myProfitDef = StringTable.GetString(1992032935)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992032946)) > -1 Then
                myProfitDef = StringTable.GetString(1992032946)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033101)) > -1 Then
                myProfitDef = StringTable.GetString(1992033101)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033112)) > -1 Then
                myProfitDef = StringTable.GetString(1992033112)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033131)) > -1 Then
                myProfitDef = StringTable.GetString(1992033131)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033126)) > -1 Then
                myProfitDef = StringTable.GetString(1992033126)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033137)) > -1 Then
                myProfitDef = StringTable.GetString(1992033137)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033036)) > -1 Then
                myProfitDef = StringTable.GetString(1992033036)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033055)) > -1 Then
                myProfitDef = StringTable.GetString(1992033055)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033066)) > -1 Then
                myProfitDef = StringTable.GetString(1992033066)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033061)) > -1 Then
                myProfitDef = StringTable.GetString(1992033061)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033072)) > -1 Then
                myProfitDef = StringTable.GetString(1992033072)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033219)) > -1 Then
                myProfitDef = StringTable.GetString(1992033219)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033246)) > -1 Then
                myProfitDef = StringTable.GetString(1992033246)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033257)) > -1 Then
                myProfitDef = StringTable.GetString(1992033257)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033252)) > -1 Then
                myProfitDef = StringTable.GetString(1992033252)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033269)) > -1 Then
                myProfitDef = StringTable.GetString(1992033269)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033152)) > -1 Then
                myProfitDef = StringTable.GetString(1992033152)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033171)) > -1 Then
                myProfitDef = StringTable.GetString(1992033171)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033198)) > -1 Then
                myProfitDef = StringTable.GetString(1992033198)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033209)) > -1 Then
                myProfitDef = StringTable.GetString(1992033209)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033204)) > -1 Then
                myProfitDef = StringTable.GetString(1992033204)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033351)) > -1 Then
                myProfitDef = StringTable.GetString(1992033351)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033362)) > -1 Then
                myProfitDef = StringTable.GetString(1992033362)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033389)) > -1 Then
                myProfitDef = StringTable.GetString(1992033389)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033400)) > -1 Then
                myProfitDef = StringTable.GetString(1992033400)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033291)) > -1 Then
                myProfitDef = StringTable.GetString(1992033291)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033286)) > -1 Then
                myProfitDef = StringTable.GetString(1992033286)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033297)) > -1 Then
                myProfitDef = StringTable.GetString(1992033297)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033324)) > -1 Then
                myProfitDef = StringTable.GetString(1992033324)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033343)) > -1 Then
                myProfitDef = StringTable.GetString(1992033343)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033482)) > -1 Then
                myProfitDef = StringTable.GetString(1992033482)
            ElseIf myProfitCellText.IndexOf(StringTable.GetString(1992033499)) > -1 Then
                myProfitDef = StringTable.GetString(1992033499)
            Else
                ' With no key found in the profit cell there is no section to look for in the
                ' page, so TextBox4 keeps its value.
                Exit Sub
            End If
            Dim temp_int_match_pos As Integer = 0
            Dim temp_int_end_pos As Integer = 0
            Dim temp_str_num As String
            Try
                ' Each search starts where the previous one matched, so the keys must appear in
                ' the page in this order: the ServerCombo text, then the profit key, then the bids
                ' text followed by the separator.
                temp_int_match_pos = _responseBody.IndexOf(myMinBid, 0)
                If temp_int_match_pos = -1 Then Exit Sub
                temp_int_match_pos = _responseBody.IndexOf(myProfitDef, temp_int_match_pos)
                If temp_int_match_pos = -1 Then Exit Sub
                Dim temp_int_bids_len As Integer = myBids.Length
                temp_int_match_pos = _responseBody.IndexOf(myBids & StringTable.GetString(1992033494), temp_int_match_pos)
                If temp_int_match_pos = -1 Then Exit Sub
                ' The end marker is searched from one character past the bids text, and the figure
                ' is taken from that same point up to the marker.
                temp_int_end_pos = _responseBody.IndexOf(StringTable.GetString(1992033518), (temp_int_match_pos + temp_int_bids_len) + 1)
                If temp_int_end_pos = -1 Then Exit Sub
                ' Example: bids "123" matched at 100 with the end marker at 110 gives start 100 +
                ' 3 + 1 = 104 and length 110 - 100 - 3 - 1 = 6, so characters 104 to 109; any
                ' exception from IndexOf or Substring leaves TextBox4 unchanged.
                temp_str_num = _responseBody.Substring(temp_int_match_pos + temp_int_bids_len + 1, temp_int_end_pos - temp_int_match_pos - temp_int_bids_len - 1)
            Catch ex As Exception
                Exit Sub
            End Try
            Try
                ' A figure that does not parse as an Integer leaves TextBox4 and its bound source
                ' untouched, and no error is shown.
                Dim temp_int_num As Integer = Integer.Parse(temp_str_num)
                TextBox4.Text = temp_int_num.ToString
                ' WriteValue pushes the new Text into the bound data source at once, so the source
                ' holds the value even if focus never leaves TextBox4.
                TextBox4.DataBindings(StringTable.GetString(1992072426)).WriteValue()
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub ShowForm17(sender As Object, e As EventArgs) Handles 送料自動入力表作成ToolStripMenuItem.Click
        ' Each click creates and shows a new non-modal Form17, so several can be open at the same
        ' time.
        Dim temp_clss_fm As New Form17
        temp_clss_fm.Show()
    End Sub

    Private Sub PopulateListView()
        ' If TextBox06 is empty the old ItemList contents stay; once the list is cleared below, a
        ' failed lookup leaves it empty.
        If Not ItemsGrid.RowCount = 0 Then
            If Me.TextBox06.Text = String.Empty Then Exit Sub
            Me.ItemList.Items.Clear()
            Dim temp_str_SERVNAME As String = TextBox06.Text
            Dim temp_int_Yahooitem As Integer = 0
            Try
                Dim temp_row() As DataRow
                ' The filter is the table prefix plus the TextBox06 text, and the row position of
                ' the first match is kept; no match makes temp_row(0) throw, which exits with
                ' ItemList already cleared.
                temp_row = GarvetecDatas.GetReturnTable().Select(StringTable.GetString(1992041660) & temp_str_SERVNAME.ToString & String.Empty)
                temp_int_Yahooitem = GarvetecDatas.GetReturnTable().Rows.IndexOf(temp_row(0))
            Catch ex As Exception
                Exit Sub
            End Try
            Dim temp_int_Profititem As Integer = 0
            Try
                Dim temp_row_2() As DataRow
                ' The refund row is found by the same key, not by position, so the two tables may
                ' order their rows differently.
                temp_row_2 = GarvetecDatas.GetRefundTable().Select(StringTable.GetString(1992041660) & temp_str_SERVNAME.ToString & String.Empty)
                temp_int_Profititem = GarvetecDatas.GetRefundTable().Rows.IndexOf(temp_row_2(0))
            Catch ex As Exception
                Exit Sub
            End Try
            Dim temp_str_ProfitTitleMemo As String = String.Empty
            Dim temp_int_sep_pos As Integer = 0
            Dim temp_int_mid_sep_pos As Integer = 0
            Dim temp_int_entry_count As Integer = 0
            Try
                ' Counts filled entries in the return row's columns "1" to "30", stopping at the
                ' first empty cell: cells 1 to 4 filled and 5 empty gives 4. An exception ends the
                ' count at whatever was counted so far.
                For ii As Integer = 1 To 30
                    Dim chk_if_empty As String = GarvetecDatas.GetReturnTable().Rows(temp_int_Yahooitem).Item(ii.ToString)
                    If chk_if_empty = String.Empty Then Exit For
                    temp_int_entry_count += 1
                Next
            Catch ex As Exception
            End Try
            ' Each counted entry reads the same-numbered column of the refund row, so the refund
            ' row is read only as far as the return row has entries.
            For iiii As Integer = 1 To temp_int_entry_count
                temp_str_ProfitTitleMemo = GarvetecDatas.GetRefundTable().Rows(temp_int_Profititem).Item(iiii.ToString)
                ' Each entry is split on three separators: the title comes before the first, the
                ' id lies between the first and second, and the min lies between the second and
                ' third, while text after the third is ignored. Each entry is expected to hold at
                ' least three separators.
                temp_int_sep_pos = temp_str_ProfitTitleMemo.IndexOf(StringTable.GetString(1992033494), 0)
                Dim temp_strTitle As String = temp_str_ProfitTitleMemo.Substring(0, temp_int_sep_pos)
                temp_int_mid_sep_pos = temp_str_ProfitTitleMemo.IndexOf(StringTable.GetString(1992033494), temp_int_sep_pos + 1)
                Dim temp_strYahooID As String = temp_str_ProfitTitleMemo.Substring(temp_int_sep_pos + 1, temp_int_mid_sep_pos - temp_int_sep_pos - 1)
                temp_int_sep_pos = temp_str_ProfitTitleMemo.IndexOf(StringTable.GetString(1992033494), temp_int_mid_sep_pos + 1)
                Dim temp_strMin As String = temp_str_ProfitTitleMemo.Substring(temp_int_mid_sep_pos + 1, temp_int_sep_pos - temp_int_mid_sep_pos - 1)
                ' Only the first character of the title is used, as a type code that is mapped to
                ' a label below.
                Dim temp_strType As String = temp_strTitle.Substring(0, 1)
                Dim lvitem As New ListViewItem()
                Dim strAboutYahooItem As String = StringTable.GetString(1992047164)
                ' Icon 0 marks entries whose id equals the compared id field. Other entries get
                ' icon 1, raised to 2 when the return-table cell for the same entry number equals
                ' the table string tested here.
                If temp_strYahooID = YahooUserId Then
                    lvitem.ImageIndex = 0
                Else
                    lvitem.ImageIndex = 1
                    strAboutYahooItem = StringTable.GetString(1992219768)
                    Dim chk_If_Buyer As Object = GarvetecDatas.GetReturnTable().Rows(temp_int_Yahooitem).Item(iiii.ToString)
                    If chk_If_Buyer = StringTable.GetString(1992219768) Then lvitem.ImageIndex = 2
                End If
                If temp_strType = StringTable.GetString(1992033509) Then
                    temp_strType = StringTable.GetString(1992033532)
                ElseIf temp_strType = StringTable.GetString(1992033419) Then
                    temp_strType = StringTable.GetString(1992033410)
                ElseIf temp_strType = StringTable.GetString(1992033433) And temp_strYahooID <> YahooUserId Then
                    temp_strType = StringTable.GetString(1992033424)
                ElseIf temp_strType = StringTable.GetString(1992033433) And temp_strYahooID = YahooUserId Then
                    temp_strType = StringTable.GetString(1992033455)
                ElseIf temp_strType = StringTable.GetString(1992033446) Then
                    temp_strType = StringTable.GetString(1992033469)
                End If
                ' The item's own text is not set, so the first column stays blank and the min and
                ' the type fill the following columns in that order.
                lvitem.SubItems.Add(temp_strMin)
                lvitem.SubItems.Add(temp_strType)
                If lvitem.ImageIndex = 2 Then
                    ' Items.Add returns the added item, so the yellow background lands on it; only
                    ' icon-2 entries are highlighted.
                    Me.ItemList.Items.Add(lvitem).BackColor = Color.Yellow
                Else
                    Me.ItemList.Items.Add(lvitem)
                End If
            Next
        End If
    End Sub

End Class
