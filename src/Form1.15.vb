' Event handlers for Form1 that open modal dialogs, search and edit grid rows, and drive an
' embedded web page to submit forms for each selected grid row. Each dialog is shown with
' ShowDialog and disposed right after it closes. Two fields carry state between handlers.
' Dgv2RowSelecetIndex is written on a cell click in DataGridView1 and read on a later double-click
' there. DelaySeconds is set from a menu Tag, or defaults to 1, and picks which alert-table
' columns the submission uses before it is reset to 0.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Holds the row index from the last cell click in DataGridView1, or Nothing until the first
    ''' click; EditRowOrBeep reads it.
    ''' </summary>
    Public Dgv2RowSelecetIndex As Object

    Private Sub OpenForm10(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton2.Click
        Dim o10 As New Form10
        o10.ShowDialog(Me)
        o10.Dispose()
    End Sub

    Private Sub EditSelectedRow(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemsGrid.DoubleClick
        If ItemsGrid.RowCount = 0 Then Exit Sub

        ' Captures the dgvid value before the dialog opens, so the same row can be made current
        ' again after the table is refilled.
        Dim iii As Integer = dgvid
        Dim frm As New Form7
        frm.ShowDialog(Me)
        frm.Dispose()
        ' Reloads the message table after the dialog, because the dialog may have changed the
        ' data; HighlightRows then re-applies row styling to the reloaded rows.
        Lookup.Fill(GarvetecDatas.GetMessageTable)
        HighlightRows()

        ItemsGrid.CurrentCell = ItemsGrid.Item(4, iii)
    End Sub

    Private Sub OpenForm8(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim o8 As New Form8
        o8.ShowDialog(Me)
        o8.Dispose()
    End Sub

    Private Sub RememberClickedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dgv2RowSelecetIndex = e.RowIndex
    End Sub

    Private Sub EditRowOrBeep(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        If DataGridView1.RowCount = 0 Then Exit Sub
        Dim strval As Object
        ' If no cell has been clicked yet, CInt(Nothing) yields 0, so the first row is tested.
        strval = Dgv2RowSelecetIndex

        ' A row whose first cell equals this table string is refused with a beep instead of
        ' opening the editor.
        If DataGridView1(0, CInt(strval)).Value = StringTable.GetString(1992047164) Then
            Media.SystemSounds.Beep.Play()
            Exit Sub
        End If

        Dim frm As Form11
        frm = New Form11
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub

    Private Sub OpenForm12(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button05.Click
        Dim o12 As New Form12
        o12.ShowDialog(Me)
        o12.Dispose()
    End Sub

    Private Sub PushTextBoxValue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatePicker01.ValueChanged
        ContactNameTextBox.Text = DatePicker01.Text
        ' WriteValue pushes the new text into the bound data source at once, rather than waiting
        ' for the text box to be validated.
        ContactNameTextBox.DataBindings("Text").WriteValue()
    End Sub

    Private Sub PushOtherTextBoxValue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox06.SelectedIndexChanged
        BirthTimeTextBox.Text = ComboBox06.Text
        BirthTimeTextBox.DataBindings("Text").WriteValue()
    End Sub

    ''' <summary>
    ''' The handlers for ScheduleCheck/ShowCheck and for ConfirmCheck/AutoCheck clear each pair's
    ''' partner on click. Setting Checked in code raises no Click event, so the handlers do not
    ''' trigger each other.
    ''' </summary>
    Private Sub UncheckFirstOption(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScheduleCheck.Click
        ShowCheck.Checked = False
    End Sub

    Private Sub UncheckSecondOption(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowCheck.Click
        Me.ScheduleCheck.Checked = False
    End Sub

    Private Sub UncheckThirdOption(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfirmCheck.Click
        AutoCheck.Checked = False
    End Sub

    Private Sub UncheckFourthOption(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoCheck.Click
        ConfirmCheck.Checked = False
    End Sub

    Private Sub SearchGridForText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button04.Click

        Dim ss As String = TextBox05.Text.ToString
        Dim columnindex As Integer = 0
        Dim ii As Integer = 0
        Timeout = 0
        ' Scans rows in order and skips column 3. The first cell containing the text
        ' (case-sensitive IndexOf) jumps to label 1. For example, if the text is found in row 2,
        ' row 2 becomes current and scrolls into view; OK resumes the scan at row 3, and Cancel
        ' ends the search.
        For i As Integer = 0 To ItemsGrid.Rows.Count - 1 Step 1
            For j As Integer = 0 To ItemsGrid.Columns.Count - 1 Step 1
                If j <> 3 Then
                    Dim strings As String = ItemsGrid.Item(j, i).Value.ToString
                    Dim intHit As Integer = strings.IndexOf(ss)
                    If intHit > -1 Then
                        ii = 1
                        GoTo 1
                    End If
                End If
            Next
1:          If ii = 1 Then
                ItemsGrid.CurrentCell = ItemsGrid.Rows(i).Cells(0)
                ItemsGrid.FirstDisplayedScrollingRowIndex = i

                Dim result As DialogResult = MessageBox.Show("繼續查詢", "訊息", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                If result = DialogResult.OK Then
                    columnindex = i - 1
                    ii = 0
                Else : Timeout = 0 : Exit Sub
                End If

            End If
        Next
        MessageBox.Show("查無資料")
        Timeout = 0
    End Sub

#Region "選取訊息編號"
    Private Sub OnColumnMenuItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        ' The menu item's Tag must parse as an integer. SubmitSelectedRows uses it as the column
        ' suffix, so Tag "3" selects column 選取序號3.
        DelaySeconds = Integer.Parse(e.ClickedItem.Tag)
        Button07.PerformClick()
    End Sub

    Private Sub SubmitSelectedRows(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button07.Click
        Dim countRow As Integer
        Dim result As DialogResult
        If ItemsGrid.RowCount = 0 Then Exit Sub

        '=====================記錄目前選擇序號=================
        Dim cc As Integer = ItemsGrid.SelectedRows.Count
        ' Takes the index of the last entry in SelectedRows; it is used at the end to make that
        ' row current again.
        Dim _Rows As Integer = ItemsGrid.SelectedRows(cc - 1).Index

        If ItemsGrid.RowCount = 0 Then Exit Sub
        ' Validate, EndEdit and UpdateTable commit any pending grid edit to the database before
        ' the rows are processed.
        Me.Validate()
        Me.GridBindingSource.EndEdit()
        Me.Lookup.UpdateTable(Me.GarvetecDatas.GetMessageTable)

        Dim columnindex As Integer = ItemsGrid.SortedColumn.DisplayIndex
        '========================找出 會議代表 序號名稱=========================
        If DelaySeconds = 0 Then DelaySeconds = 1
        ' A DelaySeconds of 0 becomes 1, so a direct button click reads column 選取序號1 from the
        ' first alert-table row. This value is the label shown in the confirmation prompt.
        Dim Select_Text_Value As String = GarvetecDatas.GetAlertTable.Rows(0).Item("選取序號" + DelaySeconds.ToString).ToString

        countRow = 0
        For Each row As DataGridViewRow In ItemsGrid.SelectedRows
            countRow = countRow + 1
        Next
        result = MessageBox.Show(countRow.ToString + vbCrLf + " 選擇傳送 ：" + Select_Text_Value + vbCrLf + " 人下單訊息 ？ ", "訊息", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If result = DialogResult.OK Then
            Dim result2 As DialogResult
            ' A second confirmation appears only when more than one row is selected. For a single
            ' row, result2 is OK whatever DelaySeconds holds.
            If countRow <> 1 _
            Or DelaySeconds <> 1 Then
                If countRow <> 1 Then
                    result2 = MessageBox.Show(StringTable.GetString(1992034716), "訊息", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                Else
                    result2 = DialogResult.OK
                End If
            Else
                result2 = DialogResult.OK
            End If
            If result2 = DialogResult.OK Then

                For Each row As DataGridViewRow In ItemsGrid.SelectedRows
                    ' Each row reads two values from the first alert-table row: the option value
                    ' and a second column whose name adds a table-string suffix. The second value
                    ' is written into the page's email field.
                    Dim titlemail = GarvetecDatas.GetAlertTable.Rows(0).Item("選取序號" + DelaySeconds.ToString)
                    Dim mail = GarvetecDatas.GetAlertTable.Rows(0).Item("選取序號" + DelaySeconds.ToString + StringTable.GetString(1992034931))
                    '==============================================================
                    MainTabs.SelectedTab = TabPage5
                    PageViewer.Navigate(ItemsGrid.Item("url", row.Index).Value.ToString)
                    ' Application.DoEvents lets the browser keep loading while this loop waits for
                    ' ReadyState Complete and IsBusy False. Every later page access depends on
                    ' this wait.
                    Do
                        Application.DoEvents()
                    Loop Until PageViewer.ReadyState = WebBrowserReadyState.Complete And Not PageViewer.IsBusy
                    Dim intHit As String = PageViewer.Document.Body.InnerText
                    Dim re = intHit.IndexOf(YahooUserId)
                    ' Return leaves the whole method, so the remaining selected rows are skipped.
                    ' DelaySeconds is reset first, but the current-cell restore at the end does
                    ' not run.
                    If re = -1 Then MessageBox.Show("查無名單詳細資料") : DelaySeconds = 0 : Return
                    Dim All1 = PageViewer.Document.All
                    ' Writes the value into the first element named accEmail; the page must
                    ' contain one.
                    Dim eles = All1.GetElementsByName("accEmail") : eles(0).InnerText = mail
                    Dim eles2 As HtmlElementCollection = PageViewer.Document.GetElementsByTagName("div")
                    Dim eles1 As HtmlElement = eles2.Item(StringTable.GetString(1992034826)) : Dim e3 = eles1.GetElementsByTagName("INPUT")
                    ' Picks the matching INPUT inside the named div by position (index 0 to 4)
                    ' from the option value and checks it. Any value not in the list checks
                    ' nothing.
                    Select Case titlemail
                        Case "Taro Yamada"
                            Dim e5 = e3(0) : e5.SetAttribute("checked", "checked")
                        Case "Ken Ogawa"
                            Dim e5 = e3(1) : e5.SetAttribute("checked", "checked")
                        Case "Yumi Sakai"
                            Dim e5 = e3(2) : e5.SetAttribute("checked", "checked")
                        Case "Jun Fujita"
                            Dim e5 = e3(3) : e5.SetAttribute("checked", "checked")
                        Case "Tom"
                            Dim e5 = e3(4) : e5.SetAttribute("checked", "checked")
                    End Select
                    ' Only rows whose status cell holds this exact message are submitted.
                    If ItemsGrid.Item(StringTable.GetString(1992066906), row.Index).Value = "很抱歉訊息顯示不完全請至福利品網頁直接查詢" Then
                        PageViewer.Document.Forms(0).InvokeMember("submit")
                        Do : Application.DoEvents()
                        Loop Until PageViewer.ReadyState = WebBrowserReadyState.Complete And Not PageViewer.IsBusy
                        ' A second submit follows only when the alert flag is "yes" or several
                        ' rows are being processed. After it, the row is marked "A" and stamped in
                        ' a column whose name is built from the vote-table value.
                        If GarvetecDatas.GetAlertTable.Rows(0).Item("無明細警告").ToString = "yes" _
                        Or countRow <> 1 Then
                            PageViewer.Document.Forms(0).InvokeMember("submit")
                            Do : Application.DoEvents()
                            Loop Until PageViewer.ReadyState = WebBrowserReadyState.Complete And Not PageViewer.IsBusy
                            ItemsGrid.Item("會議代表", row.Index).Value = "A"
                            Dim bb As String = GarvetecDatas.GetVoteTable.Rows(0).Item("代更結果").ToString
                            ' The custom format "d H:mm" gives day of month and 24-hour time; the
                            ' 5th at 14:07 becomes "5 14:07".
                            ItemsGrid.Item(StringTable.GetString(1992035024) + bb + StringTable.GetString(1992041819), row.Index).Value = Date.Now.ToString("d H:mm")
                        End If
                    End If
                Next
                If GarvetecDatas.GetAlertTable.Rows(0).Item("無明細警告").ToString = "yes" _
                Or countRow <> 1 Then
                    MsgBox("無明細資料無法進行下一輪動作" + vbCrLf + "請至福利品網頁查詢訊息顯示", , Nothing)
                    Me.MainTabs.SelectedTab = ResultsTab
                    Media.SystemSounds.Asterisk.Play()
                Else : Media.SystemSounds.Asterisk.Play()
                End If
            End If
        End If

        ' Reset so that the next direct click on Button07 falls back to column suffix 1.
        DelaySeconds = 0

        HighlightRows()
        ItemsGrid.CurrentCell = ItemsGrid.Item(0, _Rows)
    End Sub

#End Region


    Private Sub OnToolStripActionClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        Dim Action As String = e.ClickedItem.ToString

        ' Two menu texts go to the export routines and end the handler there. Any other item must
        ' carry an integer Tag, which is stored in SelectedIndex before Button11 is clicked.
        If Action = "確定行動" Then
            ExportSelectedRowsWorkbookOne()
            Exit Sub
        ElseIf Action = "取消行動" Then
            ExportSelectedRowsWorkbookTwo()
            Exit Sub
        End If

        SelectedIndex = Integer.Parse(e.ClickedItem.Tag)
        Button11.PerformClick()
    End Sub

End Class
