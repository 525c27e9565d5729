' Main-form handlers for browser login and logout, database saving and backup, grid display modes
' and layout toggles. SaveSettings is the central path, reached from the save button and from the
' Closing event. It commits every binding source, writes each table through its adapter, copies
' the database file to the backup and data folders, then records the window geometry in Setup.txt.
' LoadThumbnails and HideThumbnails switch ItemsGrid between picture rows and plain rows, storing
' the choice in BR_Repttype so that OnTabSelected and ShowForm2Dialog can reapply it. Several
' handlers pump Application.DoEvents in wait loops, so other events, including ReadPageSource, can
' run in the middle of them.
Imports System.IO
Imports System.IO.Compression
Imports System.Text
Imports System.ComponentModel
Imports System.Media


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row index that ToggleNavigationSize scrolls ItemsGrid back to. It is declared Object, so the
    ''' assignment to FirstDisplayedScrollingRowIndex converts it late-bound.
    ''' </summary>
    Public dgvid As Object

    Friend WithEvents ResultViewer As WebBrowser
    Friend WithEvents PageViewer As WebBrowser
    Friend WithEvents GetClickButton02 As Button
    Friend WithEvents MainTabs As TabControl
    Friend WithEvents MainMenu As MenuStrip
    Friend WithEvents SubItemsGrid As DataGridView
    Friend WithEvents NavigationPanel As Panel
    Friend WithEvents PlainViewMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' Each GetDataSourceNN is committed with EndEdit in SaveSettings just before the
    ''' GetRecordSetNN with the same number writes its table.
    ''' </summary>
    Friend WithEvents GetDataSource01 As BindingSource
    Friend WithEvents GetDataSource02 As BindingSource
    Friend WithEvents GetDataSource03 As BindingSource
    Friend WithEvents GetDataSource04 As BindingSource
    Friend WithEvents GetDataSource05 As BindingSource
    Friend WithEvents GetDataSource06 As BindingSource
    Friend WithEvents GetDataSource07 As BindingSource
    Friend WithEvents GetDataSource08 As BindingSource

    ''' <summary>
    ''' Table adapters that SaveSettings uses to write the GarvetecDatas tables back to the
    ''' database. Some expose Update and others UpdateTable.
    ''' </summary>
    Friend WithEvents GetRecordSet01 As ZalvaZo.UserSetC4TableAdapter
    Friend WithEvents GetRecordSet02 As RecordSet02
    Friend WithEvents GetRecordSet03 As GarvetecDatasTableAdapter23
    Friend WithEvents GetRecordSet04 As GarvetecDatasTableAdapter
    Friend WithEvents GetRecordSet05 As GarvetecDatasTableAdapter4
    Friend WithEvents GetRecordSet06 As ZalvaZo.TradeNavCTableAdapter
    Friend WithEvents GetRecordSet07 As ZalvaZo.TradeNavDTableAdapter
    Friend WithEvents GetRecordSet08 As GarvetecDatasTableAdapter15

    Private Sub AutoFillLogin(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヤフーログイン.Click
        Try
            ' The stored YP_ID value is checked here and later typed into the page's passwd field.
            Dim YpID = GarvetecDatas.GetBuyerTable().Rows(0)("YP_ID")

            If YpID = String.Empty Then
                MessageBox.Show("ｼｽﾃﾑ設定からヤフーIDを設定入力してください。")
                Exit Sub
            End If

            ResultViewer.Navigate("https://auctions.yahoo.co.jp/sell/jp/show/mystatus?select=closeTodayNum")
            ' Busy-waits while pumping messages until the status page has finished loading.
            ' ReadPageSource fires on ResultViewer during this loop.
            Do
                Application.DoEvents()
            Loop While Not (Me.ResultViewer.ReadyState = WebBrowserReadyState.Complete And Not Me.ResultViewer.IsBusy)

            ' The login page is only loaded after ResultViewer is idle, so the two browsers never
            ' load at the same time.
            PageViewer.Navigate("https://login.yahoo.co.jp/config/login?.src=garvetec&..done='https://auctions.yahoo.co.jp/jp/show/logout'")
            Do
                Application.DoEvents()
            Loop While Not (Me.PageViewer.ReadyState = WebBrowserReadyState.Complete And Not Me.PageViewer.IsBusy)

            Dim YAHOOMAIL As String = String.Empty
            ' A DBNull mail column leaves YAHOOMAIL empty, and the next check falls back to
            ' YahooUserId.
            If IsDBNull(GarvetecDatas.GetBuyerTable().Rows(0)("YP_MAIL")) = True Then
            Else
                YAHOOMAIL = GarvetecDatas.GetBuyerTable().Rows(0)("YP_MAIL")
            End If

            If YAHOOMAIL = String.Empty Then
                YAHOOMAIL = YahooUserId
            End If

            ' Both controls are looked up by name in the first form of the page. A missing control
            ' throws, which the Catch reports.
            PageViewer.Document.Forms(0).All("login").InnerText = YAHOOMAIL
            PageViewer.Document.Forms(0).All("passwd").InnerText = YpID


            ' Submits the form by invoking a click on the element named "button".
            PageViewer.Document.Forms(0).All("button").InvokeMember("CLick")

            ' The start sound plays twice, 500 ms apart. Background mode returns at once, so the
            ' sleep is the only thing that separates the two plays.
            My.Computer.Audio.Play(CurrantDIR & "\Data\Start.wav", AudioPlayMode.Background)
            Threading.Thread.Sleep(500)
            My.Computer.Audio.Play(CurrantDIR & "\Data\Start.wav", AudioPlayMode.Background)

        Catch ex As Exception
            MessageBox.Show("HTML取得検索で問題が発生しました")
        End Try
    End Sub

    Private Sub OpenWebPageAndPlay(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヤフーログアウトToolStripMenuItem.Click

        ' Reloads the status page with the same wait loop as AutoFillLogin, then plays the start
        ' sound once.
        ResultViewer.Navigate("https://auctions.yahoo.co.jp/sell/jp/show/mystatus?select=closeTodayNum")
        Do
            Application.DoEvents()
        Loop While Not (Me.ResultViewer.ReadyState = WebBrowserReadyState.Complete And Not Me.ResultViewer.IsBusy)

        My.Computer.Audio.Play(CurrantDIR & "\Data\Start.wav", AudioPlayMode.Background)

    End Sub

    Private Sub LaunchWorkingProgram(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 銀行ログインToolStripMenuItem.Click

        ' Falls back to the program folder when no Category folder is set, so Create.jpg is looked
        ' for there.
        If Category = String.Empty Then
            Category = CurrantDIR
        End If

        Dim process As New ProcessStartInfo()
        process.FileName = Category + "\Create.jpg"
        process.Domain = Nothing
        process.WorkingDirectory = (Category)
        ' The file is an image, so it opens through the shell's file association; a start failure
        ' is caught below.
        process.UseShellExecute = True

        Try
            Dim proc As Process = System.Diagnostics.Process.Start(process)
        Catch ex As Exception
            MessageBox.Show("例外が発生しました")
        End Try
    End Sub


    ''' <summary>
    ''' Answering No cancels the close. Otherwise PageLimit is set to 1 before saving, which makes
    ''' SaveSettings skip the completion sound and leave the message part of Setup.txt empty.
    ''' </summary>
    Private Sub ConfirmClose(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        If (MessageBox.Show("終了してよろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No) Then

            e.Cancel = True

        End If

        If e.Cancel = False Then
            PageLimit = 1
            SaveSettings()
        End If

    End Sub


    Private Sub CloseActiveForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenuItem.Click

        ' Closes whichever form is active. When that is this form, ConfirmClose runs.
        ActiveForm.Close()


    End Sub

    Private Sub SaveSettingsClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSettingsButton.Click

        SaveSettings()

    End Sub


    Private Sub SaveSettings()

        ' When GetClickButton02 is disabled, the address table is reloaded first, so the
        ' UpdateTable call further down writes back freshly loaded rows.
        If GetClickButton02.Enabled = False Then
            Preferences.FillTable(GarvetecDatas.GetAddressTable())
        End If

        ' Tabs and menu stay disabled for the whole save, including the DoEvents loops. They are
        ' re-enabled only at the end of the method.
        Me.MainTabs.Enabled = False
        Me.MainMenu.Enabled = False

        Try
            ' Validate pushes the value of the control being edited into its binding before any
            ' EndEdit or Update runs.
            Me.Validate()

            ' Column names are 1-based, indexes 0-based: COLWIDTH1 holds Columns(0).Width.
            ' ItemsGrid needs at least 16 columns and DataGridView1 at least 55.
            For chc = 1 To 16
                GarvetecDatas.GetAuctionTable().Rows(0)("COLWIDTH" & chc.ToString) = ItemsGrid.Columns(chc - 1).Width
            Next

            For chc = 1 To 55
                GarvetecDatas.GetNoticeTable().Rows(0)("COLWIDTH" & chc.ToString) = DataGridView1.Columns(chc - 1).Width
            Next

            ' The sort column index and the glyph direction are stored as strings in COLMUMBA and
            ' COLMUMBADir. For example, a descending sort on the third column gives "2" and
            ' "Descending".
            Dim sortColumn As DataGridViewColumn = ItemsGrid.SortedColumn
            Dim sortDirection As SortOrder = ItemsGrid.Columns(sortColumn.Index).HeaderCell.SortGlyphDirection

            GarvetecDatas.GetBidTable().Rows(0)("COLMUMBA") = sortColumn.Index.ToString
            GarvetecDatas.GetBidTable().Rows(0)("COLMUMBADir") = sortDirection.ToString

            ' Each EndEdit commits pending row edits from its binding source into the table, so
            ' the Update that follows sees them. Reversing the order would leave the current edit
            ' unsaved.
            DetailBindingSource.EndEdit()
            Profile.Update(GarvetecDatas.GetAuctionTable())

            GetDataSource02.EndEdit()
            GetRecordSet02.Update(GarvetecDatas.GetNoticeTable())

            HistoryBindingSource.EndEdit()
            Config.Update(GarvetecDatas.GetBidTable())

            GetDataSource06.EndEdit()
            GetRecordSet06.Update(GarvetecDatas.GetReturnTable())

            GetDataSource07.EndEdit()
            GetRecordSet07.Update(GarvetecDatas.GetRefundTable())

            GetDataSource08.EndEdit()
            GetRecordSet08.UpdateTable(GarvetecDatas.GetInvoiceTable())

            GetDataSource03.EndEdit()
            GetRecordSet03.Update(GarvetecDatas.GetReportTable())

            GetDataSource04.EndEdit()
            GetRecordSet04.Update(GarvetecDatas.GetSessionTable())

            GetDataSource05.EndEdit()
            GetRecordSet05.UpdateTable(GarvetecDatas.GetLogTable())

            GetDataSource01.EndEdit()
            GetRecordSet01.Update(GarvetecDatas.GetFeedbackTable())

            GridBindingSource.EndEdit()
            Lookup.UpdateTable(GarvetecDatas.GetMessageTable())

            RulesBindingSource.EndEdit()
            Preferences.UpdateTable(GarvetecDatas.GetAddressTable())

            ' Pumps messages for about 1.1 seconds (11 × 100 ms) after the writes. Any failure in
            ' this block shows a message and calls Application.Exit.
            For chk = 0 To 10
                Threading.Thread.Sleep(100)
                Application.DoEvents()
            Next

        Catch ex As Exception
            MessageBox.Show("保存中に例外が出ました。アプリを再起動したほうが良いかもと思います。")
            Application.Exit()

        End Try

        Try
            Dim itemInitDate As String = String.Empty

            If BackUpDIR <> String.Empty Then
                ' The date is added to the name only when BR_KyouKen is "する". Otherwise every save
                ' overwrites BackUpDIR\garvetec.db3. With the date, the result is one file per day, and
                ' saves on the same day overwrite it.
                If GarvetecDatas.GetVoteTable().Rows(0)("BR_KyouKen") = "する" Then

                    Dim date5 As DateTime = DateTime.Now
                    itemInitDate = date5.ToString("yyyy年MM月dd号") & String.Empty

                End If
                ' Overwrite is True, so an existing backup with the same name is replaced rather
                ' than causing an error.
                IO.File.Copy(AuDatas + "\garvetec.db3", BackUpDIR + "\garvetec" + itemInitDate + ".db3", True)

            End If
        Catch ex As Exception
            MessageBox.Show("バックアップＤＢの作成中に例外が出ました。")

        End Try


        ' A further pause of about 0.6 seconds (6 × 100 ms) before the working database is copied
        ' into the Data folder.
        For chf = 0 To 5
            Threading.Thread.Sleep(100)
            Application.DoEvents()
        Next

        ' This copy is outside any Try, so a failure here leaves SaveSettings with the exception
        ' and skips the re-enable at the end.
        IO.File.Copy(AuDatas + "\garvetec.db3", CurrantDIR & "\Data\garvetec.db3", True)

        Dim TT As String = "バックアップ保存が完了しました"
        ' On close, PageLimit is 1, so the message text is empty and no sound plays. A manual save
        ' plays the asterisk sound and stores the message.
        If PageLimit = 1 Then
            TT = ""
        Else
            SystemSounds.Asterisk.Play()
        End If

        'フォーム座標の保管

        Dim yokoForm As String = Me.Width.ToString
        Dim tateForm As String = Me.Height.ToString
        Dim xForm As String = Me.Left.ToString
        Dim yForm As String = Me.Top.ToString

        ' Space-separated Left, Top, Width and Height, then the message. For example, Left 100,
        ' Top 50 and a 1150×780 form on close give "100 50 1150 780 " with a trailing space.
        Dim valuestr As String = xForm & " " & yForm & " " & yokoForm & " " & tateForm & " " & TT

        ' Append is False, so the file is rewritten in Shift_JIS on every save.
        Dim FileStr = New System.IO.StreamWriter(CurrantDIR & "\Data\Setup.txt", False, System.Text.Encoding.GetEncoding("shift_jis"))
        'ない場合は内部がクリアされる
        FileStr.Write(valuestr)
        FileStr.Close()

        Me.MainTabs.Enabled = True
        Me.MainMenu.Enabled = True

    End Sub

    Private Sub OnTabSelected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainTabs.SelectedIndexChanged

        ' Each of the five tabs reloads the address table when GetClickButton02 is disabled. Only
        ' DataGridView6 does anything more.
        If MainTabs.SelectedTab.Name = "GridTab" Then

            Dim buttonstatususer = Me.GetClickButton02.Enabled
            If buttonstatususer = False Then

                Preferences.FillTable(GarvetecDatas.GetAddressTable())
            End If

        End If

        If MainTabs.SelectedTab.Name = "HonTab" Then

            Dim buttonstatususer = Me.GetClickButton02.Enabled
            If buttonstatususer = False Then

                Preferences.FillTable(GarvetecDatas.GetAddressTable())
            End If

        End If
        If MainTabs.SelectedTab.Name = "ShopTab" Then

            Dim buttonstatususer = Me.GetClickButton02.Enabled
            If buttonstatususer = False Then

                Preferences.FillTable(GarvetecDatas.GetAddressTable())
            End If

        End If
        If MainTabs.SelectedTab.Name = "KyougTab" Then

            Dim buttonstatususer = Me.GetClickButton02.Enabled
            If buttonstatususer = False Then

                Preferences.FillTable(GarvetecDatas.GetAddressTable())
            End If

        End If

        If MainTabs.SelectedTab.Name = "DataGridView6" Then

            Dim buttonstatususer = Me.GetClickButton02.Enabled
            If buttonstatususer = False Then

                Preferences.FillTable(GarvetecDatas.GetAddressTable())
            End If

            ' Reapplies the stored view mode: "標" clicks HelpMenuItem, which runs LoadThumbnails.
            ' Any other value clicks PlainViewMenuItem, which runs HideThumbnails.
            If GarvetecDatas.GetBidTable().Rows(0)("BR_Repttype") = "標" Then
                HelpMenuItem.PerformClick()
            Else
                PlainViewMenuItem.PerformClick()
            End If

            HighlightRows()

        End If
    End Sub

    Private Sub ReadPageSource(ByVal sender As System.Object, _
                               ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles ResultViewer.DocumentCompleted


        ' Sizes the buffer to the stream length and reads it in one call, then decodes the bytes
        ' with the encoding the page itself declares.
        Dim b(ResultViewer.DocumentStream.Length - 1) As Byte
        ResultViewer.DocumentStream.Read(b, 0, ResultViewer.DocumentStream.Length)

        ' 必要に応じて エンコーディングの指定をする
        _pageSource = System.Text.Encoding.GetEncoding(ResultViewer.Document.Encoding).GetString(b)

        ' Any page whose source contains "本人確認" triggers the message, including pages loaded
        ' during the DoEvents waits in the login and logout handlers.
        If _pageSource.IndexOf("本人確認") > -1 Then
            MessageBox.Show("VISA 認証されました")
        End If

    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean


        Select Case keyData

            ' Ctrl+A selects all the text of the focused TextBox. Returning True marks the key as
            ' handled. Other keys, or Ctrl+A in other controls, go to the base handler.
            Case Keys.Control Or Keys.A

                If TypeOf ActiveControl Is TextBox Then

                    With CType(ActiveControl, TextBox)

                        .SelectionStart = 0

                        '全て選択
                        .SelectionLength = .Text.Length

                    End With

                    Return True

                End If


        End Select

        Return MyBase.ProcessDialogKey(keyData)

    End Function


    Private Sub ToggleNavigationPanel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button01.Click

        Try

            ' Expanding or collapsing the top area also clears the navigation-shown state, so
            ' SaveButton2's label is reset to match.
            If NavimationSize = 1 Then
                NavimationSize = 0
                SaveButton2.Text = "上部非表示"
            End If

            ' RetryCount works as a toggle: 1 restores the normal height of 392 and sets it to 0,
            ' anything else shrinks to 80 and sets it to 1. Width is fixed at 1126.
            If RetryCount = 1 Then
                NavigationPanel.Size = New Size(1126, 392)

                RetryCount = 0
                Button01.Text = "上部表示"
            Else
                NavigationPanel.Size = New Size(1126, 80)

                RetryCount = 1

                Button01.Text = "上部非表示"
            End If

        Catch ex As Exception
            MessageBox.Show("上部縮小で例外が発生しました")
            ' After an error the panel goes back to the normal height of 392, but RetryCount and
            ' the button text are left as they were.
            NavigationPanel.Size = New Size(1126, 392)

        End Try

    End Sub

    Private Sub ToggleNavigationSize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton2.Click

        Try
            ' NavimationSize 0 grows the panel to 587 and shows the navigation list. 1 returns it
            ' to 392.
            If NavimationSize = 0 Then
                NavigationPanel.Size = New Size(1126, 587)
                NavimationSize = 1
                SaveButton2.Text = "ナビ非表示"

                ' Scrolling is skipped for an empty grid, where setting
                ' FirstDisplayedScrollingRowIndex would throw.
                If Not ItemsGrid.RowCount = 0 Then

                    ItemsGrid.FirstDisplayedScrollingRowIndex = dgvid
                End If

                PopulateListView()

            Else
                NavigationPanel.Size = New Size(1126, 392)
                NavimationSize = 0
                SaveButton2.Text = "ナビ表示"
            End If
        Catch ex As Exception
            MessageBox.Show("ナビボタンで例外が発生しました")
            NavigationPanel.Size = New Size(1126, 392)
        End Try


    End Sub

    Private Sub ResetFormSize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ウィンドウサイズ初期化ToolStripMenuItem.Click

        Dim FORMSIZE As New Size(1150, 780)
        Me.Size = FORMSIZE


    End Sub

    Private Sub ShowForm2Dialog(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Commits and saves the message table before Form2 opens, then refills it after the dialog
        ' closes, so changes Form2 made to the database show in the grid.
        Me.Validate()

        GridBindingSource.EndEdit()
        Lookup.UpdateTable(GarvetecDatas.GetMessageTable())

        Dim insertFRM As New Form2
        insertFRM.ShowDialog(Me)
        insertFRM.Dispose()

        Lookup.Fill(GarvetecDatas.GetMessageTable())

        ' Refilling resets the rows, so the current view mode is reapplied by clicking the
        ' matching menu item.
        If _editMode = "標" Then
            HelpMenuItem.PerformClick()

        Else
            PlainViewMenuItem.PerformClick()
        End If


    End Sub

    Private Sub ShowForm3Dialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 基本設定ToolStripMenuItem.Click

        Dim insertFRM As New Form3
        insertFRM.ShowDialog(Me)
        insertFRM.Dispose()

    End Sub

    Private Sub LoadThumbnails(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuItem.Click

        If ItemsGrid.RowCount = 0 Then
            Exit Sub
        End If

        Me.Validate()

        GridBindingSource.EndEdit()
        Lookup.UpdateTable(GarvetecDatas.GetMessageTable())

        Dim PicDir As String = GarvetecDatas.GetVoteTable().Rows(0)("BR_HtmlPic").ToString

        If PicDir = String.Empty Then
            PicDir = HtmlPicDIR
        End If

        ' The current row index is remembered because the Fill below rebuilds the rows. It is
        ' restored afterwards.
        Dim CAtid = ItemsGrid.CurrentCell.RowIndex

        _editMode = "標"

        Dim rowh As Integer = 0

        ' The first flag set to "○" wins, checked in the order 88, 66, 44. If none is set, rowh
        ' stays 0.
        If GarvetecDatas.GetOrderTable().Rows(0)("LSetRow88") = "○" Then
            rowh = 88

        ElseIf GarvetecDatas.GetOrderTable().Rows(0)("LSetRow66") = "○" Then
            rowh = 66

        ElseIf GarvetecDatas.GetOrderTable().Rows(0)("LSetRow44") = "○" Then
            rowh = 44

        End If

        ' RowTemplate only affects rows created later, which is why the table is refilled after
        ' the height is set.
        ItemsGrid.RowTemplate.Height = rowh
        ItemsGrid.Columns("Pic").Visible = True

        Lookup.Fill(GarvetecDatas.GetMessageTable())

        For chop = 0 To ItemsGrid.RowCount - 1
            ' For rA "123" this is PicDir\garvetec123.jpg. A missing or unreadable file leaves the cell
            ' empty.
            Dim Cellimg As String = PicDir + "\garvetec" + ItemsGrid("rA", chop).Value + ".jpg"
            Try

                ItemsGrid("Pic", chop).Value = New System.Drawing.Bitmap(Cellimg)
            Catch ex As Exception
                ItemsGrid("Pic", chop).Value = Nothing
            End Try

        Next


        ' Storing "標" lets OnTabSelected and the next session reapply the picture view.
        GarvetecDatas.GetBidTable().Rows(0)("BR_Repttype") = "標"

        ItemsGrid.CurrentCell = ItemsGrid.Rows(CAtid).Cells(0)

        HighlightRows()

    End Sub

    Private Sub HideThumbnails(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlainViewMenuItem.Click

        If ItemsGrid.RowCount = 0 Then
            Exit Sub
        End If

        Dim CAtid = ItemsGrid.CurrentCell.RowIndex

        Me.Validate()

        GridBindingSource.EndEdit()
        Lookup.UpdateTable(GarvetecDatas.GetMessageTable())

        _editMode = "白"
        ' Plain view uses 21-pixel rows and hides the Pic column. The template change takes effect
        ' on the refill below.
        ItemsGrid.RowTemplate.Height = 21
        ItemsGrid.Columns("Pic").Visible = False

        Lookup.Fill(GarvetecDatas.GetMessageTable())
        GarvetecDatas.GetBidTable().Rows(0)("BR_Repttype") = "白"

        ItemsGrid.CurrentCell = ItemsGrid.Rows(CAtid).Cells(0)


        HighlightRows()

    End Sub

    Private Sub PushTextToBinding(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeCombo.SelectedIndexChanged
        ' Copies the combo text into MinPriceBox, and WriteValue pushes it to the bound SE_seiname
        ' field at once instead of waiting for validation.
        MinPriceBox.Text = ModeCombo.Text
        MinPriceBox.DataBindings("SE_seiname").WriteValue()

    End Sub


End Class
