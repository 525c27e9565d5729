' Handles three actions on the main form, all working on tables of the shared GarvetecDatas
' dataset. Activating a list item reads the current shop's invoice, refund and return rows, marks
' items with icon 2 as changed and saves them, writes a script tag into the embedded browser and
' shows Button15 when a return column holds a lookup string. RefreshButton saves the grid's
' message table, opens Form5 modally and rebuilds the list. The menu handler copies the clicked
' entry into one of four combo boxes and stores its value in _selectedValue. It then splits that
' value into a first part and a remainder, and either opens a URL carrying both or copies the
' remainder to the clipboard.
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "ItemListのItemクリックイベント"
    ''' <summary>
    ''' Despite their names, e is the sender and as1 holds the event arguments.
    ''' </summary>
    Private Sub OnListItemActivated(ByVal e As System.Object, ByVal as1 As System.EventArgs) Handles ItemList.ItemActivate

        ' With an empty grid no record is loaded, so there is nothing to look up or show.
        If Me.ItemsGrid.RowCount = 0 Then
            Exit Sub
        End If

        Dim uhbLV As ListView
        uhbLV = CType(e, ListView)

        'フォーカスのある行数を取得.
        Dim GetUhb As Integer = uhbLV.FocusedItem.Index
        ' GetUhb comes from the focused item but the icon from the first selected item, so both
        ' are expected to be the same row.
        Dim GetFocusedItemIcon As Integer = Me.ItemList.SelectedItems(0).ImageIndex

        Dim G_scode As String
        G_scode = Me.TextBox06.Text

        Dim HairSubjectRow As DataRow()
        Dim SubjectRowIndex As Integer

        Try
            ' Apostrophes in the shop code are doubled so they stay inside the quoted filter
            ' value. With no matching row, HairSubjectRow(0) throws and the handler exits
            ' silently.
            HairSubjectRow = Me.GarvetecDatas.GetInvoiceTable.Select("agency_code" & "=" & "'" & G_scode.ToString.Replace("'", "''") & "'")
            SubjectRowIndex = Me.GarvetecDatas.GetInvoiceTable.Rows.IndexOf(HairSubjectRow(0))
        Catch ex As Exception
            Exit Sub
        End Try

        Dim HairMatterRow As DataRow()
        Dim MatterRowIndex As Integer

        Try
            HairMatterRow = Me.GarvetecDatas.GetRefundTable.Select("agency_code" & "=" & "'" & G_scode.ToString.Replace("'", "''") & "'")
            MatterRowIndex = Me.GarvetecDatas.GetRefundTable.Rows.IndexOf(HairMatterRow(0))
        Catch ex As Exception
            Exit Sub
        End Try

        ' Columns are named by 1-based numbers, so the list's order must match them: the item at
        ' index 0 reads column "1", and index 4 reads column "5".
        Dim c_KSyubetu As Object = Me.GarvetecDatas.GetInvoiceTable.Rows(SubjectRowIndex).Item((GetUhb + 1).ToString)

        Dim c_KSyo As Object = Me.GarvetecDatas.GetRefundTable.Rows(MatterRowIndex).Item((GetUhb + 1).ToString)

        Dim c_KSyoIndex As Object
        c_KSyoIndex = CallByName(c_KSyo, ErrorMessages.GetString(1992040629), CallType.Method, ErrorMessages.GetString(1992033494), 0)
        c_KSyo = CallByName(c_KSyo, ErrorMessages.GetString(1992044784), CallType.Method, 0, c_KSyoIndex)

        ' c_KSyubetu is an Object, so Replace is bound at run time and the cell must hold a
        ' string.
        c_KSyubetu = c_KSyubetu.Replace(ErrorMessages.GetString(1992044173), ErrorMessages.GetString(1992085681))

        ' The shop's row of GetReturnTable, which the scan below reads. With no such row it is -1,
        ' so the scan stops at once and Button15 stays hidden.
        Dim IcnRowNo As Integer = Me.GarvetecDatas.GetReturnTable.Rows.IndexOf(Me.GarvetecDatas.GetReturnTable.Select("agency_code" & "=" & "'" & G_scode.ToString.Replace("'", "''") & "'").FirstOrDefault())


        ' Only icon 2 items are flipped to icon 1 and written back. Items with other icons go
        ' straight to the display.
        If Me.ItemList.SelectedItems(0).ImageIndex = 2 Then

            ' For an icon 2 item with no return row, the handler stops before the browser and
            ' Button15 are touched.
            If IcnRowNo = -1 Then
                Exit Sub
            End If

            Dim NewMitumori As New ListViewItem
            Me.ItemList.Items(GetUhb).ImageIndex = 1 '黄色に
            Me.ItemList.Items(GetUhb).BackColor = System.Drawing.Color.Cornsilk

            Me.GarvetecDatas.GetReturnTable.Rows(IcnRowNo).Item((GetUhb + 1).ToString) = "修正"

            ' Validate and EndEdit commit pending bound edits first. Update would not send edits
            ' that are still uncommitted.
            Me.Validate()
            Me.GetDataSource06.EndEdit()
            Me.GetRecordSet06.Update(Me.GarvetecDatas.GetReturnTable)
            Me.GetDataSource07.EndEdit()

        End If

        '確認画面の表示開始=====ここから=====
        'フォームを表示する
        If Me.Browser.Document Is Nothing Then
            ' A document must exist before OpenNew and write can be called on it. Navigate
            ' returns at once, so messages are pumped until the blank document is there.
            Me.Browser.Navigate("about:blank")
            Do
                Application.DoEvents()
            Loop While Me.Browser.Document Is Nothing
        End If

        ' OpenNew(True) discards the previous content, so each activation shows only the latest
        ' tag.
        Me.Browser.Document.OpenNew(True)

        '書き込み開始
        Dim jsStr As String
        ' The invoice cell text, after a second replace, sits between the opening quote and the
        ' language attribute of the tag.
        jsStr = "<script type=\ " & """"

        jsStr = jsStr & c_KSyubetu.Replace(ErrorMessages.GetString(1992085681), ErrorMessages.GetString(1992033597)) & """language = ""javascript""></script>"

        Me.Browser.Document.DomDocument.write(jsStr)

        '確認画面の表示終了=====ここまで=====

        '▼①追加開始-------------------------------------
        Dim addRikenF As Integer

        addRikenF = 0
        Try
            ' Columns "1" to "30" are scanned, and any match sets the flag for good. An exception
            ' ends the scan but keeps matches already found.
            For RikenRowIndex As Integer = 1 To 30
                If Me.GarvetecDatas.GetReturnTable.Rows(IcnRowNo).Item(RikenRowIndex.ToString) = ErrorMessages.GetString(1992219768) Then
                    addRikenF = 1
                End If
            Next
        Catch ex As Exception

        End Try

        If addRikenF = 1 Then
            Me.Button15.Visible = True
        Else
            Me.Button15.Visible = False
        End If
        '▲①追加終了-------------------------------------

    End Sub
#End Region

#Region "一覧画面に戻る"

    ''' <summary>
    ''' The tabs and menu are disabled so the form takes no input until the dialog closes and the
    ''' list is rebuilt.
    ''' </summary>
    Private Sub OnSaveClicked(ByVal e As System.Object, ByVal as1 As System.EventArgs) Handles RefreshButton.Click
        If Me.ItemsGrid.RowCount = 0 Then
            Exit Sub
        End If

        Me.MainTabs.Enabled = False
        Me.MainMenu.Enabled = False

        Dim ListSWScode As Form5 = Nothing
        Try
            ' If saving fails, only a message is shown and the dialog still opens.
            Me.Validate()
            Me.GridBindingSource.EndEdit()
            Me.Lookup.UpdateTable(Me.GarvetecDatas.GetMessageTable)

        Catch ex As Exception
            MsgBox("内容が保存されませんでした")
        End Try

        Me.Button09.Enabled = False

        ListSWScode = New Form5()
        ListSWScode.ShowDialog(Me)

        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        ListSWScode.Dispose()

        ' The list is rebuilt after the dialog, because the dialog may have changed the data it is
        ' built from.
        PopulateListView()

        Me.MainTabs.Enabled = True
        Me.MainMenu.Enabled = True

    End Sub

#End Region

#Region "送信ボタンのクリックイベント"
    ''' <summary>
    ''' The sender must be a ToolStripMenuItem whose dropdown holds the clicked entry.
    ''' </summary>
    Private Sub OnMenuItemClicked(ByVal e As System.Object, ByVal as1 As System.Windows.Forms.ToolStripItemClickedEventArgs)

        If Me.ItemsGrid.RowCount = 0 Then
            Exit Sub
        End If

        ' The total is recomputed before sending, with TextBox19 passed as the sender.
        UpdateTotalFromRows(TextBox19, EventArgs.Empty)

        ' Both prompts default to Cancel. Cancelling the first one aborts the send, while
        ' cancelling the second only sets ResultCount to 1 and the send goes on.
        If Me.ComboBox1.Text <> ErrorMessages.GetString(1992219768) Then
            Dim strMessage As String
            strMessage = ErrorMessages.GetString(1992048616)
            strMessage = strMessage & ""
            Dim result1 As DialogResult = _
            MessageBox.Show(strMessage, _
                            "Question", _
                            MessageBoxButtons.OKCancel, _
                            MessageBoxIcon.Warning, _
                            MessageBoxDefaultButton.Button2)

            If result1 = DialogResult.OK Then

                Dim strMessage2 As String
                strMessage2 = "「会議開催案内もらう」を送信しますか？" & vbCrLf
                strMessage2 = strMessage2 & ""
                Dim result2 As DialogResult = _
                MessageBox.Show(strMessage2, _
                                "会議開催案内", _
                                MessageBoxButtons.OKCancel, _
                                MessageBoxIcon.Warning, _
                                MessageBoxDefaultButton.Button2)

                If result2 = DialogResult.OK Then
                Else
                    ResultCount = 1
                End If

            Else
                Exit Sub
            End If
        End If

        ' The entry's position becomes the combo index: clicking the third entry gives 2.
        Dim ComboBoxSelectedIndex As Integer = CType(e, System.Windows.Forms.ToolStripMenuItem).DropDownItems.IndexOf(as1.ClickedItem)

        Dim senderRadio As Object
        senderRadio = e.Name
        Dim radio As Integer = 0

        ' Each of the four menus lists the entries of its own combo box (PopulateMenus). A name
        ' matching none of these leaves radio at 0, which selects ComboBox01.
        If senderRadio = ActionItem.Name Then
            radio = 0
        ElseIf senderRadio = DeleteItem.Name Then
            radio = 1
        ElseIf senderRadio = RenameItem.Name Then
            radio = 2
        ElseIf senderRadio = CopyItem.Name Then
            radio = 3
        End If


        If radio = 0 Then

            ' SelectedValue is read after the index is set, so each combo's order must match its
            ' menu's order.
            Me.ComboBox01.SelectedIndex = ComboBoxSelectedIndex
            _selectedValue = Me.ComboBox01.SelectedValue
        ElseIf radio = 1 Then


            Me.ComboBox05.SelectedIndex = ComboBoxSelectedIndex
            _selectedValue = Me.ComboBox05.SelectedValue
        ElseIf radio = 2 Then


            Me.ComboBox04.SelectedIndex = ComboBoxSelectedIndex
            _selectedValue = Me.ComboBox04.SelectedValue
        ElseIf radio = 3 Then


            Me.ComboBox03.SelectedIndex = ComboBoxSelectedIndex
            _selectedValue = Me.ComboBox03.SelectedValue
        End If

        txtMAREAChanged()

        Dim l2 As Integer = 0

        ' The category is read from row 0, so an empty vote table throws here.
        If Me.GarvetecDatas.GetVoteTable.Rows(0).Item("nm_cactagory") <> "その他" Then

            Dim c_scode As String
            c_scode = _selectedValue

            Dim sjisEncoding As Encoding = Encoding.GetEncoding("Shift_JIS")
            ' The byte count covers the whole value. Most full-width Japanese characters take two
            ' bytes in Shift_JIS, so 600 of them give 1200, which is at least 1150 and leads to
            ' the warning and the clipboard path.
            l2 = sjisEncoding.GetByteCount(c_scode)


            If l2 >= 1150 Then
                MessageBox.Show("メールの内容が多すぎるためコピーできません")
                System.Media.SystemSounds.Question.Play()
            End If
        End If


        Dim c_zenbun As Integer = 0

        c_zenbun = CInt(CallByName(_selectedValue, ErrorMessages.GetString(1992040629), CallType.Method, ControlChars.Cr, 0))

        Dim c_mail_text As Object
        c_mail_text = CallByName(_selectedValue, ErrorMessages.GetString(1992044784), CallType.Method, 0, c_zenbun)

        ' An empty first part shows a message and sends nothing.
        If c_mail_text = "" Then
            MessageBox.Show(ErrorMessages.GetString(1992033720))
        Else
            Dim textLength As Object
            textLength = _selectedValue.Length
            ' The late-bound call gets c_zenbun and the length minus c_zenbun: for a 50-character
            ' value and a position of 10, it gets 10 and 40.
            _selectedValue = CallByName(_selectedValue, ErrorMessages.GetString(1992044784), CallType.Method, c_zenbun, textLength - c_zenbun)

            Dim Url As String
            Url = ""

            ' On this path the URL carries no body. The remainder goes to the clipboard for the
            ' user to paste.
            If Me.GarvetecDatas.GetVoteTable.Rows(0).Item("nm_cactagory") = "その他" Or l2 >= 1150 Then
                Url = ErrorMessages.GetString(1992033909) & Me.s_NmTenpo.Text & ErrorMessages.GetString(1992033799) & c_mail_text & ErrorMessages.GetString(1992033815)

                Clipboard.SetText(_selectedValue)
            Else
                Dim strBody As String
                ' The replacements run in order, each on the output of the one before, so
                ' reordering them can change the result.
                strBody = _selectedValue.Replace(ErrorMessages.GetString(1992033825), ErrorMessages.GetString(1992033849)) _
                    .Replace(ErrorMessages.GetString(1992044277), ErrorMessages.GetString(1992033847)) _
                    .Replace(ErrorMessages.GetString(1992033986), ErrorMessages.GetString(1992034010)) _
                    .Replace(ErrorMessages.GetString(1992042096), ErrorMessages.GetString(1992034000)) _
                    .Replace(ErrorMessages.GetString(1992086016), ErrorMessages.GetString(1992034030)) _
                    .Replace(ErrorMessages.GetString(1992034020), ErrorMessages.GetString(1992034044)) _
                    .Replace(ErrorMessages.GetString(1992042030), ErrorMessages.GetString(1992033930))

                Url = ErrorMessages.GetString(1992033909) & Me.s_NmTenpo.Text & ErrorMessages.GetString(1992033799) & c_mail_text & ErrorMessages.GetString(1992033920) & strBody
            End If

            ' Process.Start hands the URL to the shell, which opens it with its registered
            ' handler.
            Process.Start(Url)
            ' Background mode returns at once, so the sound does not hold up the form.
            My.Computer.Audio.Play(CurrantDIR & ErrorMessages.GetString(1992041203), AudioPlayMode.Background)
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Called once the chosen text is in _selectedValue and before it is sent. The callers pass
    ''' nothing and read nothing back, and no code shows any other work for it, so the chosen
    ''' text is sent as it is.
    ''' </summary>
    Private Sub txtMAREAChanged()
    End Sub

End Class
