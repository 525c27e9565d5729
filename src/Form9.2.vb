' Drives a Windows Forms editor over five tables reached through GetData(). Four of them (coupon,
' tag, discount and profile) share one search box and are chosen by four mode radios, each paired
' with its own combo. The fifth, the watch table, has its own Language combo and notes box.
' Choosing an entry in the Sort, Category or Language combo finds its row and stores that row's
' position in _hostState, which the update and delete handlers then use as an index into Rows. Add
' and update change only the DataTables; delete also commits the binding source and pushes and
' refills the table through an adapter, and every mutating handler ends with ClearInputs.
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the position in Rows of the last selected entry, used by update and delete. During a
    ''' selection it briefly holds the parsed ID instead. It is Nothing until a selection and again
    ''' once the inputs are cleared, and update and delete then do nothing. It is an Object, so
    ''' every use goes through CInt.
    ''' </summary>
    Dim _hostState As Object

    ''' <summary>
    ''' Runs when the Sort combo's selection changes. Its SelectedValue is parsed as an integer ID,
    ''' the discount table is filtered by a looked-up expression with that ID appended, and the
    ''' first match's position in Rows replaces the ID in _hostState. For example, with rows holding
    ''' IDs 1, 2 and 5, choosing ID 5 matches the row at position 2, so 2 is stored for UpdateRecord
    ''' and DeleteRecord. The matched row's text column is then copied into the search box.
    ''' </summary>
    Private Sub LoadFirstTableSelection(sender As System.Object, e As System.EventArgs) Handles GetSortCombo.SelectedIndexChanged
        ' Any failure is swallowed and the search box keeps its previous text. Failures include a
        ' SelectedValue that is empty or not numeric, and a filter with no match, where bangi is
        ' empty and bangi(0) throws.
        Try
            _hostState = Integer.Parse(CStr(GetSortCombo().SelectedValue))
            ' Select returns every matching row, and only the first one is used, so duplicate IDs
            ' resolve to whichever match comes first in the table.
            Dim bangi As DataRow() = GetData().GetDiscountTable().Select(StringTable.GetString(1992041660) & _hostState & String.Empty)
            ' IndexOf yields a position in Rows, not the ID. The update and delete handlers index
            ' Rows with it, so it only points at the intended row within this same table.
            _hostState = GetData().GetDiscountTable().Rows.IndexOf(bangi(0))
            GetSearchTextBox().Text = GetData().GetDiscountTable().Rows(CInt(_hostState))(StringTable.GetString(1992186507))
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same lookup as LoadFirstTableSelection, driven by the Category combo against the profile
    ''' table, with the matched row's text going to the search box.
    ''' </summary>
    Private Sub LoadSecondTableSelection(sender As System.Object, e As System.EventArgs) Handles GetCategoryCombo.SelectedIndexChanged
        Try
            _hostState = Integer.Parse(CStr(GetCategoryCombo().SelectedValue))
            Dim bangi As DataRow() = GetData().GetProfileTable().Select(StringTable.GetString(1992041660) & _hostState & String.Empty)
            _hostState = GetData().GetProfileTable().Rows.IndexOf(bangi(0))
            GetSearchTextBox().Text = GetData().GetProfileTable().Rows(CInt(_hostState))(StringTable.GetString(1992186507))
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same lookup for the Language combo against the watch table, but the text goes to the notes
    ''' box, which AddItem and UpdateItem read.
    ''' </summary>
    Private Sub LoadThirdTableSelection(sender As System.Object, e As System.EventArgs) Handles GetLanguageCombo.SelectedIndexChanged
        Try
            _hostState = Integer.Parse(CStr(GetLanguageCombo().SelectedValue))
            Dim bangi As DataRow() = GetData().GetWatchTable().Select(StringTable.GetString(1992041660) & _hostState & String.Empty)
            _hostState = GetData().GetWatchTable().Rows.IndexOf(bangi(0))
            GetNotesTextBox().Text = GetData().GetWatchTable().Rows(CInt(_hostState))(StringTable.GetString(1992186507))
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Each mode radio shows only its own combo, hides the other three and clears the inputs.
    ''' CheckedChanged fires when a radio is unchecked as well as when it is checked, and the
    ''' handler does not test Checked, so switching modes can run two of these handlers. Sell shows
    ''' the Status combo, which goes with the coupon table.
    ''' </summary>
    Private Sub ShowFirstPanel(sender As System.Object, e As System.EventArgs) Handles GetSellRadio.CheckedChanged
        GetStatusCombo().Visible = True
        GetRegionCombo().Visible = False
        GetSortCombo().Visible = False
        GetCategoryCombo().Visible = False
        ClearInputs()
    End Sub

    ''' <summary>
    ''' Buy shows the Region combo, which goes with the tag table.
    ''' </summary>
    Private Sub ShowSecondPanel(sender As System.Object, e As System.EventArgs) Handles GetBuyRadio.CheckedChanged
        GetStatusCombo().Visible = False
        GetRegionCombo().Visible = True
        GetSortCombo().Visible = False
        GetCategoryCombo().Visible = False
        ClearInputs()
    End Sub

    ''' <summary>
    ''' Ascending shows the Sort combo, which goes with the discount table and whose selection
    ''' handler sets _hostState.
    ''' </summary>
    Private Sub ShowThirdPanel(sender As System.Object, e As System.EventArgs) Handles GetAscendingRadio.CheckedChanged
        GetStatusCombo().Visible = False
        GetRegionCombo().Visible = False
        GetSortCombo().Visible = True
        GetCategoryCombo().Visible = False
        ClearInputs()
    End Sub

    ''' <summary>
    ''' Sort-by shows the Category combo, which goes with the profile table.
    ''' </summary>
    Private Sub ShowFourthPanel(sender As System.Object, e As System.EventArgs) Handles GetSortByRadio.CheckedChanged
        GetStatusCombo().Visible = False
        GetRegionCombo().Visible = False
        GetSortCombo().Visible = False
        GetCategoryCombo().Visible = True
        ClearInputs()
    End Sub

    ''' <summary>
    ''' Adds a row to the table of whichever mode radio is checked, testing them in the order Sell,
    ''' Buy, Ascending, Sort-by. The new row gets the next ID, the checked mode's combo text and the
    ''' search box text. It is only added to Rows, and no adapter is called here.
    ''' </summary>
    Private Sub AddRecord(sender As System.Object, e As System.EventArgs) Handles GetResetButton.Click
        'ADD BUTTON
        Dim u As Integer
        ' The guard passes if any of the four combos has text, not only the one for the checked
        ' mode. And does not short-circuit, so all four Text properties are read.
        Dim chk As Boolean = (GetStatusCombo().Text = String.Empty And GetRegionCombo().Text = String.Empty And GetSortCombo().Text = String.Empty And GetCategoryCombo().Text = String.Empty)
        If chk Then
        Else
            u = 0
            chk = GetSellRadio().Checked
            If chk Then
                Try
                    ' The next ID is the computed value plus one, so a computed 41 gives the new
                    ' row 42. If the computed value is missing or not an integer, parsing fails
                    ' and the ID falls back to 0.
                    u = Integer.Parse(CStr(GetData().GetCouponTable().Compute(StringTable.GetString(1992057726), String.Empty))) + 1
                Catch d As Exception
                    u = 0
                End Try
                ' NewRow builds a detached row with the table's columns; it becomes part of the
                ' table only at Rows.Add.
                Dim ADDED As DataRow = GetData().GetCouponTable().NewRow
                ADDED(StringTable.GetString(1992206404)) = u
                ADDED(StringTable.GetString(1992219517)) = GetStatusCombo().Text
                ADDED(StringTable.GetString(1992186507)) = GetSearchTextBox().Text
                GetData().GetCouponTable().Rows.Add(ADDED)
            Else
                chk = GetBuyRadio().Checked
                If chk Then
                    Try
                        ' Same next-ID rule as the Sell branch, computed over the tag table.
                        u = Integer.Parse(CStr(GetData().GetTagTable().Compute(StringTable.GetString(1992057726), String.Empty))) + 1
                    Catch d As Exception
                        u = 0
                    End Try
                    Dim ADDED As DataRow = GetData().GetTagTable().NewRow
                    ADDED(StringTable.GetString(1992206404)) = u
                    ADDED(StringTable.GetString(1992219517)) = GetRegionCombo().Text
                    ADDED(StringTable.GetString(1992186507)) = GetSearchTextBox().Text
                    GetData().GetTagTable().Rows.Add(ADDED)
                Else
                    chk = GetAscendingRadio().Checked
                    If chk Then
                        Try
                            ' Same next-ID rule, computed over the discount table.
                            u = Integer.Parse(CStr(GetData().GetDiscountTable().Compute(StringTable.GetString(1992057726), String.Empty))) + 1
                        Catch d As Exception
                            u = 0
                        End Try
                        Dim ADDED As DataRow = GetData().GetDiscountTable().NewRow
                        ADDED(StringTable.GetString(1992206404)) = u
                        ADDED(StringTable.GetString(1992219517)) = GetSortCombo().Text
                        ADDED(StringTable.GetString(1992186507)) = GetSearchTextBox().Text
                        GetData().GetDiscountTable().Rows.Add(ADDED)
                    Else
                        chk = GetSortByRadio().Checked
                        If chk Then
                            Try
                                ' Same next-ID rule, computed over the profile table.
                                u = Integer.Parse(CStr(GetData().GetProfileTable().Compute(StringTable.GetString(1992057726), String.Empty))) + 1
                            Catch d As Exception
                                u = 0
                            End Try
                            Dim ADDED As DataRow = GetData().GetProfileTable().NewRow
                            ADDED(StringTable.GetString(1992206404)) = u
                            ADDED(StringTable.GetString(1992219517)) = GetCategoryCombo().Text
                            ADDED(StringTable.GetString(1992186507)) = GetSearchTextBox().Text
                            GetData().GetProfileTable().Rows.Add(ADDED)
                        End If
                    End If
                End If
            End If
            ' The sound and the clearing run whenever the guard passes, even if no radio is
            ' checked and nothing was added.
            System.Media.SystemSounds.Asterisk.Play()
            ClearInputs()
        End If
    End Sub
    ''' <summary>
    ''' Overwrites the two text columns of the row at position _hostState in the checked mode's
    ''' table. The position is applied to whichever table the checked radio picks, regardless of
    ''' which combo's selection stored it.
    ''' </summary>
    Private Sub UpdateRecord(sender As System.Object, e As System.EventArgs) Handles GetClearButton.Click
        Dim chk As Boolean = (GetStatusCombo().Text = String.Empty And GetRegionCombo().Text = String.Empty And GetSortCombo().Text = String.Empty And GetCategoryCombo().Text = String.Empty) Or _hostState Is Nothing
        If chk Then                             'IF ALL FIELDS ARE EMPTY OR NO ROW IS SELECTED
        Else
            ' All five texts are captured up front, but each branch writes only its own mode's
            ' combo text plus the search text.
            Dim v2 As String = GetStatusCombo().Text
            Dim v3 As String = GetRegionCombo().Text
            Dim v4 As String = GetSortCombo().Text
            Dim v1 As String = GetCategoryCombo().Text
            Dim v5 As String = GetSearchTextBox().Text
            Try
                chk = GetSellRadio().Checked
                If chk Then
                    ' Rows(...) throws, and the Catch reports it, when the position is past the
                    ' end. For example, position 5 fails on a table of 5 rows, whose positions run
                    ' from 0 to 4. Setting a column through the indexer changes the row in memory
                    ' only.
                    GetData().GetCouponTable().Rows(CInt(_hostState))(StringTable.GetString(1992219517)) = v2
                    GetData().GetCouponTable().Rows(CInt(_hostState))(StringTable.GetString(1992186507)) = v5
                Else
                    chk = GetBuyRadio().Checked
                    If chk Then
                        GetData().GetTagTable().Rows(CInt(_hostState))(StringTable.GetString(1992219517)) = v3
                        GetData().GetTagTable().Rows(CInt(_hostState))(StringTable.GetString(1992186507)) = v5
                    Else
                        chk = GetAscendingRadio().Checked
                        If chk Then
                            GetData().GetDiscountTable().Rows(CInt(_hostState))(StringTable.GetString(1992219517)) = v4
                            GetData().GetDiscountTable().Rows(CInt(_hostState))(StringTable.GetString(1992186507)) = v5
                        Else
                            chk = GetSortByRadio().Checked
                            If chk Then
                                GetData().GetProfileTable().Rows(CInt(_hostState))(StringTable.GetString(1992219517)) = v1
                                GetData().GetProfileTable().Rows(CInt(_hostState))(StringTable.GetString(1992186507)) = v5
                            End If
                        End If
                    End If
                End If
                System.Media.SystemSounds.Asterisk.Play() 'Play Asterisk
            Catch ex As Exception
                System.Media.SystemSounds.Hand.Play()   'Play Error Sound
                MessageBox.Show(StringTable.GetString(1992053388))
            End Try
            ' Inputs are cleared on success and failure alike, so an entry must be selected again
            ' before retrying.
            ClearInputs()
        End If
    End Sub
    ''' <summary>
    ''' Deletes the selected row from the checked mode's table, then pushes that table through its
    ''' own binding source and adapter. Unlike add and update, this handler passes the table to an
    ''' adapter.
    ''' </summary>
    Private Sub DeleteRecord(sender As System.Object, e As System.EventArgs) Handles SearchButton.Click
        Dim chk As Boolean = (GetStatusCombo().Text = String.Empty And GetRegionCombo().Text = String.Empty And GetSortCombo().Text = String.Empty And GetCategoryCombo().Text = String.Empty) Or _hostState Is Nothing
        If chk Then
        Else
            Try
                chk = GetSellRadio().Checked
                If chk Then
                    ' Delete only marks the row as deleted, and the adapter's Update then receives
                    ' the change. Validate runs the form's validation, and EndEdit commits any
                    ' edit pending on the binding source before the table is handed over.
                    GetData().GetCouponTable().Rows(CInt(_hostState)).Delete()
                    Validate()
                    GetItemsBindingSource().EndEdit()
                    ' Update is given the whole coupon table, not just the deleted row, and Fill
                    ' then reloads it.
                    GetItemsAdapter().Update(GetData().GetCouponTable())
                    ' After the refill, the old position in _hostState no longer refers to a known
                    ' row; the ClearInputs call below drops it.
                    GetItemsAdapter().Fill(GetData().GetCouponTable())
                Else
                    chk = GetBuyRadio().Checked
                    If chk Then
                        GetData().GetTagTable().Rows(CInt(_hostState)).Delete()
                        Validate()
                        ' Same mark, validate, commit, update and refill sequence, using the tag
                        ' table's binding source and adapter.
                        GetCategoriesBindingSource().EndEdit()
                        StatusAdapter().Update(GetData().GetTagTable())
                        StatusAdapter().Fill(GetData().GetTagTable())
                    Else
                        chk = GetAscendingRadio().Checked
                        If chk Then
                            GetData().GetDiscountTable().Rows(CInt(_hostState)).Delete()
                            Validate()
                            ' Same sequence for the discount table with its own binding source and
                            ' adapter.
                            GetRegionsBindingSource().EndEdit()
                            RegionsAdapter().Update(GetData().GetDiscountTable())
                            RegionsAdapter().Fill(GetData().GetDiscountTable())
                        Else
                            chk = GetSortByRadio().Checked
                            If chk Then
                                GetData().GetProfileTable().Rows(CInt(_hostState)).Delete()
                                Validate()
                                ' Same sequence for the profile table with its own binding source
                                ' and adapter.
                                GetStatusBindingSource().EndEdit()
                                GetSortAdapter().Update(GetData().GetProfileTable())
                                GetSortAdapter().Fill(GetData().GetProfileTable())
                            End If
                        End If
                    End If
                End If
                ' Reached only if every step in the chosen branch succeeded; any throw goes to the
                ' error sound and the delete message instead.
                System.Media.SystemSounds.Asterisk.Play() 'Play Asterisk
            Catch ex As Exception
                System.Media.SystemSounds.Hand.Play()   'Play Error Sound
                MessageBox.Show(StringTable.GetString(1992049778))
            End Try
            ClearInputs()
        End If
    End Sub
    ''' <summary>
    ''' Adds a row to the watch table from the Language combo and the notes box, using the same
    ''' next-ID rule as AddRecord. Only the Language combo must be non-empty, and _hostState is not
    ''' read.
    ''' </summary>
    Private Sub AddItem(sender As System.Object, e As System.EventArgs) Handles HelpInfoButton.Click
        'ADD
        Dim chk As Boolean = (GetLanguageCombo().Text = String.Empty)
        If chk Then
        Else : Dim u As Integer = 0
            Try
                ' As in AddRecord, a computed 9 gives ID 10, and a missing or non-integer result
                ' gives 0.
                u = Integer.Parse(CStr(GetData().GetWatchTable().Compute(StringTable.GetString(1992057726), String.Empty))) + 1
            Catch d As Exception
                u = 0
            End Try
            Dim ADDED As DataRow = GetData().GetWatchTable().NewRow
            ADDED(StringTable.GetString(1992206404)) = u
            ADDED(StringTable.GetString(1992219517)) = GetLanguageCombo().Text
            ADDED(StringTable.GetString(1992186507)) = GetNotesTextBox().Text
            ' The row is added to the DataTable only; no adapter call follows.
            GetData().GetWatchTable().Rows.Add(ADDED)
            System.Media.SystemSounds.Asterisk.Play()
            ClearInputs()
        End If
    End Sub
    ''' <summary>
    ''' Writes the Language combo text and the notes text into the watch table row at position
    ''' _hostState, which LoadThirdTableSelection sets when a Language entry is chosen.
    ''' </summary>
    Private Sub UpdateItem(sender As System.Object, e As System.EventArgs) Handles CloseButton.Click
        Dim chk As Boolean = (GetLanguageCombo().Text = String.Empty)
        If chk Then
        Else
            Dim v3 As String = GetLanguageCombo().Text
            Dim v2 As String = GetNotesTextBox().Text
            Try
                ' A position past the end of Rows throws here and is reported with the same
                ' message UpdateRecord uses on failure.
                GetData().GetWatchTable().Rows(CInt(_hostState))(StringTable.GetString(1992219517)) = v3
                GetData().GetWatchTable().Rows(CInt(_hostState))(StringTable.GetString(1992186507)) = v2
                System.Media.SystemSounds.Asterisk.Play()
            Catch ex As Exception
                System.Media.SystemSounds.Hand.Play()
                MessageBox.Show(StringTable.GetString(1992053388))
            End Try
            ClearInputs()
        End If
    End Sub
    ''' <summary>
    ''' Marks the watch table row at _hostState as deleted, then validates, commits the binding
    ''' source, and saves and reloads the table through RecordSource, in the same order as
    ''' DeleteRecord.
    ''' </summary>
    Private Sub DeleteItem(sender As System.Object, e As System.EventArgs) Handles GetApplyButton.Click
        Dim chk As Boolean = (GetLanguageCombo().Text = String.Empty)
        If chk Then
        Else
            Try
                GetData().GetWatchTable().Rows(CInt(_hostState)).Delete()
                Validate()
                ItemBindings().EndEdit()
                ' UpdateTable is given the whole watch table, and FillTable reloads it afterwards,
                ' so the stored position must not be reused once this succeeds.
                RecordSource().UpdateTable(GetData().GetWatchTable())
                RecordSource().FillTable(GetData().GetWatchTable())
                System.Media.SystemSounds.Asterisk.Play()
            Catch ex As Exception
                System.Media.SystemSounds.Hand.Play()
                MessageBox.Show(StringTable.GetString(1992049778))
            End Try
            ' Runs on both paths, so the form returns to empty inputs after every attempt.
            ClearInputs()
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a preset label inserts its text into the search box when the first tab is
    ''' active, or into the notes box on any other tab. Assigning SelectedText replaces the current
    ''' selection, or inserts at the caret when nothing is selected, so several presets can be
    ''' chained into one entry.
    ''' </summary>
    Private Sub InsertPresetText01(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel10.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel10().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel10().Text
        End If
    End Sub
    ''' <summary>
    ''' Same insertion for DoubleClickLabel15. Each preset handler is wired to one label through
    ''' Handles, and the handler numbers do not follow the label numbers.
    ''' </summary>
    Private Sub InsertPresetText02(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel15.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel15().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel15().Text
        End If
    End Sub
    Private Sub InsertPresetText03(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel11.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel11().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel11().Text
        End If
    End Sub
    Private Sub InsertPresetText04(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel13.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel13().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel13().Text
        End If
    End Sub
    Private Sub InsertPresetText05(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel17.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel17().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel17().Text
        End If
    End Sub
    Private Sub InsertPresetText06(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel07.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel07().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel07().Text
        End If
    End Sub
    Private Sub InsertPresetText07(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel09.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel09().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel09().Text
        End If
    End Sub
    Private Sub InsertPresetText08(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel32.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel32().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel32().Text
        End If
    End Sub
    Private Sub InsertPresetText09(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel21.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel21().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel21().Text
        End If
    End Sub
    Private Sub InsertPresetText10(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel02.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel02().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel02().Text
        End If
    End Sub
    Private Sub InsertPresetText11(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel03.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel03().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel03().Text
        End If
    End Sub
    ''' <summary>
    ''' SelectedIndex is compared only with 0, so with more tabs every tab after the first sends
    ''' preset text to the notes box.
    ''' </summary>
    Private Sub InsertPresetText12(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel29.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel29().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel29().Text
        End If
    End Sub
    Private Sub InsertPresetText13(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel34.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel34().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel34().Text
        End If
    End Sub
    Private Sub InsertPresetText14(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel33.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel33().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel33().Text
        End If
    End Sub
    Private Sub InsertPresetText15(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel04.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel04().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel04().Text
        End If
    End Sub
    Private Sub InsertPresetText16(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel01.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel01().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel01().Text
        End If
    End Sub
    Private Sub InsertPresetText17(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel31.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel31().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel31().Text
        End If
    End Sub
    Private Sub InsertPresetText18(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel08.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel08().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel08().Text
        End If
    End Sub
    Private Sub InsertPresetText19(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel19.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel19().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel19().Text
        End If
    End Sub
    Private Sub InsertPresetText20(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel12.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel12().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel12().Text
        End If
    End Sub
    Private Sub InsertPresetText21(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel23.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel23().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel23().Text
        End If
    End Sub
    Private Sub InsertPresetText22(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel25.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel25().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel25().Text
        End If
    End Sub
    Private Sub InsertPresetText23(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel26.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel26().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel26().Text
        End If
    End Sub
    ''' <summary>
    ''' Last preset handler. A new preset label needs its own handler, or an extra entry in an
    ''' existing Handles clause, before double-clicking it does anything.
    ''' </summary>
    Private Sub InsertPresetText24(sender As System.Object, e As System.EventArgs) Handles DoubleClickLabel28.DoubleClick
        If GetMainTabs().SelectedIndex = 0 Then
            GetSearchTextBox().SelectedText = DoubleClickLabel28().Text
        Else : GetNotesTextBox().SelectedText = DoubleClickLabel28().Text
        End If
    End Sub

End Class
