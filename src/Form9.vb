' A Windows form that loads six data tables through their adapters when it opens, keeps the user's
' edits in bound controls, and writes the same six tables back when it closes. On load it fills
' the tables, sorts five binding sources on one shared key, and uses the first vote-table row to
' decide whether the sell panel and slot radios show. It then clears the inputs. Two combo
' handlers look up the chosen code in the coupon or tag table and copy that row's Vol into the
' search box. They share _hostState with ClearInputs. A note box shows how many Shift_JIS bytes
' are left out of 1024.
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

#Region "Members"

    Friend WithEvents CategoryBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemBindings As System.Windows.Forms.BindingSource
    Friend WithEvents RecordSource As GarvetecDatasTableAdapter9
    ''' <summary>
    ''' Shows the bytes left in the note box; UpdateByteCount sets it on every text change.
    ''' </summary>
    Friend WithEvents ByteCounter As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents LevelLabel As System.Windows.Forms.Label
    Friend WithEvents GoldLabel As System.Windows.Forms.Label
    Friend WithEvents RankLabel As System.Windows.Forms.Label
    Friend WithEvents HealthLabel As System.Windows.Forms.Label
    Friend WithEvents StockBindings As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Its vote table is filled first on load and written last on close, and that table's first row
    ''' drives the panel visibility in LoadData.
    ''' </summary>
    Friend WithEvents Catalog As OptionTableAdapter
    Friend WithEvents ActiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShowAllCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents SellRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BuyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SellPanel As System.Windows.Forms.Panel
    Friend WithEvents SlotOneRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SlotTwoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SlotThreeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BuyPanel As System.Windows.Forms.Panel
    Friend WithEvents SlotFourRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SlotFiveRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SlotSixRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PriceLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityLabel As System.Windows.Forms.Label
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents RegionLabel As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label

#End Region

#Region "Event Handler"

    ''' <summary>
    ''' フォームを読み込むイベント 各 tableadapter.fill と bindingsource.sort を設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LoadData(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) _
          Handles MyBase.Load
        ' Each adapter fills its own table in GetData, so the binding sources and combos have rows
        ' before the sort and visibility steps below use them.
        Catalog.Fill21(GetData.GetVoteTable())
        RecordSource.FillTable(GetData.GetWatchTable())
        GetSortAdapter.Fill(GetData.GetProfileTable())
        RegionsAdapter.Fill(GetData.GetDiscountTable())
        StatusAdapter.Fill(GetData.GetTagTable())
        GetItemsAdapter.Fill(GetData.GetCouponTable())
        ' The same sort key goes to all five binding sources, so every list shows its rows in one
        ' consistent order.
        GetItemsBindingSource.Sort = StringTable.GetString(1992219517)
        GetCategoriesBindingSource.Sort = StringTable.GetString(1992219517)
        GetRegionsBindingSource.Sort = StringTable.GetString(1992219517)
        GetStatusBindingSource.Sort = StringTable.GetString(1992219517)
        ItemBindings.Sort = StringTable.GetString(1992219517)

        ' Rows(0) needs at least one row in the vote table; an empty table throws here, and the
        ' rest of the load, including ClearInputs, is skipped.
        If GetData.GetVoteTable().Rows(0)(StringTable.GetString(1992222646)) = StringTable.GetString(1992043723) Then
            SellPanel.Visible = True
            SlotOneRadio.Visible = True
            SlotTwoRadio.Visible = True
            SlotThreeRadio.Visible = True
        Else
            SellPanel.Visible = False
            ' When Store is 0 the slot radios keep whatever visibility they already had, so only a
            ' nonzero Store hides them.
            If My.Forms.Form1.Store <> 0 Then
                SlotOneRadio.Visible = False
                SlotTwoRadio.Visible = False
                SlotThreeRadio.Visible = False
            End If
        End If

        ' Runs after the fills so that setting the combo texts to empty leaves the form blank and
        ' resets _hostState.
        ClearInputs()
    End Sub

    ''' <summary>
    ''' processdialogkey のオーバーライド
    ''' </summary>
    ''' <param name="keyData">キーコード</param>
    ''' <returns>value</returns>
    ''' <remarks>ctrl + A キー ハンドル</remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Ctrl+A キー

        If keyData = (Keys.A Or Keys.Control) Then
            ' テキストボックス
            If TypeOf Me.ActiveControl Is TextBox Then
                ' The TypeOf check above makes this conversion from ActiveControl to TextBox
                ' succeed.
                Dim txt As TextBox = Me.ActiveControl
                txt.SelectionStart = 0
                txt.SelectionLength = txt.Text.Length

                ' Returning True consumes Ctrl+A, so the base class never sees it.
                Return True
            End If
        End If

        ' Every other key, and Ctrl+A outside a TextBox, gets the default dialog-key handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' フォームを閉じるイベント validate 及び bindingsource.endedit, フォームのtableadaptar.update をハンドル
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SaveData(ByVal Sender As Object, _
                           ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                   Handles Me.FormClosing
        ' Validate commits the focused control's pending value first. Each EndEdit then pushes a
        ' binding source's current edit into its table before the matching Update writes it, and
        ' an exception from any Update stops the updates after it.
        Me.Validate()
        GetItemsBindingSource.EndEdit()
        GetItemsAdapter.Update(GetData.GetCouponTable())
        GetCategoriesBindingSource.EndEdit()
        StatusAdapter.Update(GetData.GetTagTable())
        GetRegionsBindingSource.EndEdit()
        RegionsAdapter.Update(GetData.GetDiscountTable())
        GetStatusBindingSource.EndEdit()
        GetSortAdapter.Update(GetData.GetProfileTable())
        ItemBindings.EndEdit()
        RecordSource.UpdateTable(GetData.GetWatchTable())
        StockBindings.EndEdit()
        Catalog.UpdateData(GetData.GetVoteTable())

    End Sub

    ''' <summary>
    ''' メモ欄の Shift_JIS バイト数から残りバイト数を label.text へ代入し閲覧
    ''' </summary>
    ''' <param name="sender">system.object</param>
    ''' <param name="e">e as system.eventargs</param>
    ''' <remarks>label.text へ残り入力バイト数 (1024 まで) を表示するイベント</remarks>
    Private Sub UpdateByteCount(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles GetNotesTextBox.TextChanged

        Dim s As String = GetNotesTextBox.Text
        ' Shift_JIS counts half-width characters as 1 byte and full-width ones as 2. So "ab" gives
        ' 2, and "あい" gives 4.
        Dim n As Integer = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(s)

        ' For example, "abあ" is 4 bytes and shows 1020. Text past the limit makes the number
        ' negative, because nothing here trims it.
        ByteCounter.Text = 1024 - n

    End Sub

    ''' <summary>
    ''' 入力時コントロールをクリアする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearInputs()

        GetStatusCombo.Text = String.Empty
        GetRegionCombo.Text = String.Empty
        GetSortCombo.Text = String.Empty
        GetCategoryCombo.Text = String.Empty
        ' The search box is the target the combo handlers write to, so it is cleared together with
        ' them.
        GetSearchTextBox.Text = String.Empty
        GetLanguageCombo.Text = String.Empty
        GetNotesTextBox.Text = String.Empty
        ' A position is only good for the table it was selected in, until that table changes.
        _hostState = Nothing

    End Sub

    ''' <summary>
    ''' GetStatusCombo 変更時処理
    ''' </summary>
    ''' <param name="Sender">イベントトリガー オブジェクト</param>
    ''' <param name="E">イベントアーギュメント</param>
    ''' <remarks></remarks>
    Private Sub SelectPrimaryItem(ByVal Sender As System.Object, _
                                  ByVal E As System.EventArgs) Handles GetStatusCombo.SelectedIndexChanged

        Try
            ' _hostState holds the selected code here and is replaced by a row index two lines
            ' down. A null or non-numeric SelectedValue throws, and the empty Catch swallows it,
            ' leaving the search text unchanged.
            _hostState = Integer.Parse(GetStatusCombo.SelectedValue)

            ' This builds a filter such as "Code=5". With no matching row, row(0) throws and the
            ' handler ends silently.
            Dim row As DataRow() = Me.GetData.GetCouponTable().Select("Code" & "=" & _hostState & String.Empty)
            ' This turns the matched row into its position in the table, for example index 2 when
            ' that row is third, so the next line can read its Vol.
            _hostState = Me.GetData.GetCouponTable().Rows.IndexOf(row(0))
            GetSearchTextBox.Text = Me.GetData.GetCouponTable().Rows(_hostState).Item("Vol")

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' GetRegionCombo 変更時処理
    ''' </summary>
    ''' <param name="Sender">イベントトリガー オブジェクト</param>
    ''' <param name="E">イベントアーギュメント</param>
    ''' <remarks></remarks>
    Private Sub SelectSecondaryItem(ByVal Sender As System.Object, _
                                    ByVal E As System.EventArgs) Handles GetRegionCombo.SelectedIndexChanged

        Try
            ' Works the same as SelectPrimaryItem but against the tag table, so a region choice
            ' also overwrites the search text and _hostState.
            _hostState = Integer.Parse(GetRegionCombo.SelectedValue)

            Dim row As DataRow() = Me.GetData.GetTagTable().Select("Code" & "=" & _hostState & String.Empty)
            _hostState = Me.GetData.GetTagTable().Rows.IndexOf(row(0))
            ' Vol is copied to the search box as it is.
            GetSearchTextBox.Text = Me.GetData.GetTagTable().Rows(_hostState).Item("Vol")

        Catch ex As Exception

        End Try


    End Sub

#End Region

End Class
