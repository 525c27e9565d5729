' Handlers for two record grids, ItemsGrid and DataGridView1, whose rows live in tables of the
' shared GarvetecDatas object. Each destructive action asks for confirmation with Cancel as the
' default, changes rows in memory, then commits them: Validate and EndEdit push pending grid edits
' into the tables before each changed table is passed to its own Update or UpdateTable call. Rows
' in the related tables are tied to a main row by the TagebuchNr key held in the grid's first
' cell. Moving copies a main row and its three related rows into the second set of tables, the
' same tables the second delete handler removes from. ClearInputs and HighlightRows refresh the
' form afterwards.
Imports System.Text.RegularExpressions

Partial Public Class Form1
    Inherits Form


    ''' <summary>
    ''' Runs after each sort of ResultGrid. When the sort is on any column other than index 10 or
    ''' 14, the header of column 10 is reset to the fixed text below, while sorts on 10 or 14 leave
    ''' it as it is. SortedColumn is read without a Nothing check, so the handler expects a sort
    ''' column to exist.
    ''' </summary>
    Private Sub OnSortedColumnChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultGrid.Sorted

        Dim column As DataGridViewColumn = ResultGrid.SortedColumn
        If column.Index <> 10 Then
            If column.Index <> 14 Then

                ResultGrid.Columns(10).HeaderText = "СРОК"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Recolours columns 7 through 15 (nine columns) of every ItemsGrid row, so the grid needs at
    ''' least 16 columns. A cell holding any text turns DarkSalmon, both normal and selected. An
    ''' empty cell takes the back colour of column 2 in the same row and a PaleTurquoise selection
    ''' colour.
    ''' </summary>
    Private Sub HighlightRows()
        Dim mx As Integer = ItemsGrid.RowCount
        For x = 7 To 15
            For y = 0 To mx - 1
                Dim cell As DataGridViewCell = ItemsGrid(x, y)
                ' Only text of length zero counts as empty, so a cell showing "0" or a single
                ' space is still highlighted.
                If Not cell.Value.ToString = String.Empty Then
                    cell.Style.BackColor = Color.DarkSalmon
                    cell.Style.SelectionBackColor = Color.DarkSalmon
                Else
                    ' Copying column 2's colour lets empty cells match whatever colouring that row
                    ' already carries.
                    cell.Style.BackColor = ItemsGrid.Item(2, y).Style.BackColor
                    cell.Style.SelectionBackColor = Color.PaleTurquoise
                End If
            Next
        Next
    End Sub


    ''' <summary>
    ''' Copies ten fields from the ItemsGrid row at dgvid onto every row linked to it by its insured
    ''' value, then saves the message table. The prompt shows the current InsuredBox text, and
    ''' nothing changes unless OK is chosen.
    ''' </summary>
    Private Sub ConfirmAndSave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        ' An empty grid has no current row, so the handler stops before prompting.
        If ItemsGrid.RowCount = 0 Then Exit Sub

        Dim msgtxt As String
        msgtxt = "Вы действительно хотите переименовать ЗАСТРАХОВАННОГО ?" + vbNewLine + "Было:   " + InsuredBox.Text + vbNewLine
        msgtxt += "Будет: " + vbNewLine + vbNewLine
        msgtxt += "Внесение изменений в БД проводите на свой страх и риск !!!" + vbNewLine
        msgtxt += "ОТМЕНА НЕВОЗМОЖНА."

        ' Button2 as the default means pressing Enter cancels.
        Dim result As DialogResult = MessageBox.Show(msgtxt, "Внимание !!!", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If result = DialogResult.OK Then
            Dim iu As Integer = -1
            ' The source value comes from the grid row at dgvid, a position held outside this
            ' method, so it must point at a row that exists in ItemsGrid.
            Dim ver = ItemsGrid.Item("Застрахованный", dgvid).Value
            Try
                Dim drv As DataRowView = ItemsGrid.Rows.Item(dgvid).DataBoundItem
                Dim dr As DataRow = drv.Row
                ' indexRow is the row's position in its own DataTable, not in the grid, so it
                ' stays correct when the grid is sorted. It is applied to GetMessageTable, which
                ' holds only while the grid is bound to that same table.
                Dim indexRow As Integer = dr.Table.Rows.IndexOf(dr)

                ' Every grid row is tested, and the source row itself cannot match because of the
                ' required prefix. Example: with a source value ABC, rows holding <01>ABC or
                ' <xy>ABC are updated, while <1>ABC, ABC and <01>ABCD are not.
                For ij = 0 To ItemsGrid.Rows.Count - 1
                    ' Linked entries are those whose insured value is "<", any two characters,
                    ' ">", then exactly the source value, taken as plain text.
                    If Regex.IsMatch(ItemsGrid.Rows(ij).Cells("Застрахованный").Value.ToString, "^<..>" & Regex.Escape(Convert.ToString(ver)) & "$") = True Then
                        Dim drv2 As DataRowView = ItemsGrid.Rows.Item(ij).DataBoundItem
                        Dim dr2 As DataRow = drv2.Row
                        Dim indexRow2 As Integer = dr2.Table.Rows.IndexOf(dr2)

                        ' The assignments copy by column name from the source row to the linked
                        ' row. Any other column of the linked row, including its insured value,
                        ' keeps its own value.
                        Me.GarvetecDatas.GetMessageTable().Rows(indexRow2)("Страхователь") = Me.GarvetecDatas.GetMessageTable().Rows(indexRow)("Страхователь")
                        Me.GarvetecDatas.GetMessageTable().Rows(indexRow2)("ЕРПО") = Me.GarvetecDatas.GetMessageTable().Rows(indexRow)("ЕРПО")
                        Me.GarvetecDatas.GetMessageTable().Rows(indexRow2)("Объект страхования") = Me.GarvetecDatas.GetMessageTable().Rows(indexRow)("Объект страхования")
                        Me.GarvetecDatas.GetMessageTable().Rows(indexRow2)("Риск") = Me.GarvetecDatas.GetMessageTable().Rows(indexRow)("Риск")
                        Me.GarvetecDatas.GetMessageTable().Rows(indexRow2)("Страховая сумма/Лимит ответственности") = Me.GarvetecDatas.GetMessageTable().Rows(indexRow)("Страховая сумма/Лимит ответственности")
                        Me.GarvetecDatas.GetMessageTable().Rows(indexRow2)("Ставка") = Me.GarvetecDatas.GetMessageTable().Rows(indexRow)("Ставка")
                        Me.GarvetecDatas.GetMessageTable().Rows(indexRow2)("Cрок страхования") = Me.GarvetecDatas.GetMessageTable().Rows(indexRow)("Cрок страхования")
                        Me.GarvetecDatas.GetMessageTable().Rows(indexRow2)("Страховая премия") = Me.GarvetecDatas.GetMessageTable().Rows(indexRow)("Страховая премия")
                        Me.GarvetecDatas.GetMessageTable().Rows(indexRow2)("Документ") = Me.GarvetecDatas.GetMessageTable().Rows(indexRow)("Документ")
                        Me.GarvetecDatas.GetMessageTable().Rows(indexRow2)("Приложение") = Me.GarvetecDatas.GetMessageTable().Rows(indexRow)("Приложение")
                    End If
                Next


            Catch ex As Exception
                ' A failure in the copy loop is reported here, but execution still continues into
                ' the save below, so rows copied before the failure are saved.
                MessageBox.Show("ИГМР НЕ ПРОХОДИТ")
            End Try

            Try
                ' Validate and EndEdit commit edits still pending in the controls and the binding
                ' source into the DataTable, so the update call sees them.
                Me.Validate()
                Me.GridBindingSource.EndEdit()

                Me.Lookup.UpdateTable(Me.GarvetecDatas.GetMessageTable())
                Me.Lookup.UpdateTable(Me.GarvetecDatas.GetMessageTable())
                ' Colours are refreshed after saving so the highlighted columns match the updated
                ' values.
                HighlightRows()
                ' The player takes wave files only and refuses this MP3; the save is done either way.
                Try
                    My.Computer.Audio.Play(CurrantDIR + "/MyData/ee.mp3", AudioPlayMode.Background)
                Catch ex As Exception
                End Try
            Catch ex As Exception
                MsgBox("Ошибка, переименование невозможно")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Acts only when ItemsGrid has no rows, so callers can run it after every change. It blanks
    ''' every listed input, label and combo box and returns InsuredBox and EntryField36 to 38 to
    ''' WhiteSmoke. It also empties ItemList and points Browser at about:blank.
    ''' </summary>
    Private Sub ClearInputs()

        If ItemsGrid.RowCount = 0 Then
            TextBox04.Text = String.Empty
            TextBox06.Text = String.Empty
            DateMask.Text = String.Empty
            MaskedTextBox01.Text = String.Empty
            EntryField05.Text = String.Empty
            TextBox02.Text = String.Empty
            EntryField07.Text = String.Empty
            TextBox03.Text = String.Empty
            EntryField09.Text = String.Empty
            EntryField10.Text = String.Empty
            EntryField11.Text = String.Empty
            EntryField12.Text = String.Empty
            EntryField13.Text = String.Empty
            EntryField14.Text = String.Empty
            EntryField15.Text = String.Empty
            EntryField16.Text = String.Empty
            EntryField17.Text = String.Empty
            EntryField18.Text = String.Empty
            EntryField19.Text = String.Empty
            EntryField20.Text = String.Empty
            EntryField21.Text = String.Empty
            EntryField22.Text = String.Empty
            MaxPriceBox.Text = String.Empty
            ItemIdBox.Text = String.Empty
            MinPriceBox.Text = String.Empty
            TextBox07.Text = String.Empty
            SearchBox3.Text = String.Empty
            NameBox.Text = String.Empty
            EmailBox.Text = String.Empty
            PhoneBox.Text = String.Empty
            AddressBox.Text = String.Empty
            NotesBox.Text = String.Empty
            ModeCombo.Text = String.Empty
            ServerCombo.Text = String.Empty
            InsuredBox.Text = String.Empty
            EntryField36.Text = String.Empty
            EntryField37.Text = String.Empty
            EntryField38.Text = String.Empty
            Label02.Text = String.Empty
            Label01.Text = String.Empty
            EntryField41.Text = String.Empty
            EntryField42.Text = String.Empty
            EntryField43.Text = String.Empty
            EntryField44.Text = String.Empty
            EntryField45.Text = String.Empty
            InsuredBox.BackColor = System.Drawing.Color.WhiteSmoke
            EntryField36.BackColor = System.Drawing.Color.WhiteSmoke
            EntryField37.BackColor = System.Drawing.Color.WhiteSmoke
            EntryField38.BackColor = System.Drawing.Color.WhiteSmoke
            ItemList.Items.Clear()
            Browser.Navigate("about:blank")
        End If
    End Sub
    ''' <summary>
    ''' Deletes the selected ItemsGrid records together with the rows sharing their key in the
    ''' return, refund and invoice tables, then saves all four tables. Progress and Timeout are 1
    ''' while it runs and go back to 0 on every path, including a failure.
    ''' </summary>
    Private Sub DeleteSelectedRecords(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click


        If ItemsGrid.RowCount = 0 Then Exit Sub

        Progress = 1

        Try
            Timeout = 1
            Dim countrow = 0

            ' The selection is counted only so the prompt can show how many rows will be removed.
            For Each dr As DataGridViewRow In ItemsGrid.SelectedRows
                countrow += 1
            Next

            Dim result As DialogResult = MessageBox.Show(countrow.ToString + vbCr + "Вы действительно хотите УДАЛИТЬ ВЫДЕЛЕННЫЕ ЗАПИСИ !!!" + vbNewLine +
               "ИЗМЕНЕНИЯ В ЦЕЛОМ ПО РЕЕСТРУ БЕЗ ТЕРЯНИЕ ФОРМЫ ОПЛАТЫ РАБОТАЮТ ПРИ НАЛИЧИИ В БАЗЕ БЕЗНАЛИЧНЫХ ДАННЫХ.", "Внимание !!!",
               MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)

            If result = DialogResult.OK Then

                For Each dr As DataGridViewRow In ItemsGrid.SelectedRows

                    ' The grid row is mapped to its DataRow and then to a position in that row's
                    ' table. That position is later used to delete from the message table, so the
                    ' grid must be bound to that table.
                    Dim drv As DataRowView = ItemsGrid.Rows.Item(dr.Index).DataBoundItem
                    Dim dr2 As DataRow = drv.Row
                    Dim index As Integer = dr2.Table.Rows.IndexOf(dr2)
                    Try
                        Dim nnn As Object
                        ' The first cell holds the TagebuchNr key. For example, key 125 builds the
                        ' filter TagebuchNr='125', and only the first match in each table is
                        ' deleted.
                        nnn = ItemsGrid.Rows.Item(dr.Index).Cells.Item(0).Value
                        Dim dds As DataRow()

                        dds = GarvetecDatas.GetReturnTable().Select("TagebuchNr='" + nnn.ToString + "'")
                        ' If a table has no row for the key, dds(0) throws and the empty Catch
                        ' swallows it. The remaining related tables for that record are then
                        ' skipped, but the main row below is deleted regardless.
                        Dim iiii As Integer = GarvetecDatas.GetReturnTable().Rows.IndexOf(dds(0))
                        GarvetecDatas.GetReturnTable().Rows(iiii).Delete()

                        dds = GarvetecDatas.GetRefundTable().Select("TagebuchNr='" + nnn.ToString + "'")
                        Dim iiii2 As Integer = GarvetecDatas.GetRefundTable().Rows.IndexOf(dds(0))
                        GarvetecDatas.GetRefundTable().Rows(iiii2).Delete()

                        dds = GarvetecDatas.GetInvoiceTable().Select("TagebuchNr='" + nnn.ToString + "'")
                        Dim iiii3 As Integer = GarvetecDatas.GetInvoiceTable().Rows.IndexOf(dds(0))
                        GarvetecDatas.GetInvoiceTable().Rows(iiii3).Delete()

                    Catch ex As Exception
                    End Try

                    ' Delete on a row loaded from storage only marks it deleted, so it stays in
                    ' Rows. The positions taken for later selected rows therefore still point at
                    ' the same rows until the update runs.
                    GarvetecDatas.GetMessageTable().Rows(index).Delete()
                Next

                ' The main table is saved first, then the three related tables, each after its
                ' binding source's EndEdit. The deletions reach storage only through these calls.
                Me.Validate()
                Me.GridBindingSource.EndEdit()
                Me.Lookup.UpdateTable(Me.GarvetecDatas.GetMessageTable())

                Me.GetDataSource06.EndEdit()
                Me.GetRecordSet06.Update(Me.GarvetecDatas.GetReturnTable())

                Me.GetDataSource07.EndEdit()
                Me.GetRecordSet07.Update(Me.GarvetecDatas.GetRefundTable())

                Me.GetDataSource08.EndEdit()
                Me.GetRecordSet08.UpdateTable(Me.GarvetecDatas.GetInvoiceTable())
                Try
                    My.Computer.Audio.Play(CurrantDIR + "/MyData/ee.mp3", AudioPlayMode.Background)
                Catch ex As Exception
                End Try

            End If
            ' Runs after both OK and Cancel, but it clears the form only when the grid has become
            ' empty.
            ClearInputs()
            Timeout = 0

        Catch ex As Exception
            ' The flags are reset before the message appears, and the full exception text,
            ' including the stack, is shown.
            Timeout = 0
            Progress = 0
            MessageBox.Show(ex.ToString, "Обратите внимание !!")
        End Try
        Progress = 0
    End Sub

    ''' <summary>
    ''' Follows the same flow as DeleteSelectedRecords, but for DataGridView1. Main rows live in the
    ''' address table and related ones in the report, session and log tables, which are saved
    ''' through Preferences and GetRecordSet03 to 05. It sets no Progress or Timeout flags and does
    ''' not clear the inputs.
    ''' </summary>
    Private Sub DeleteSelectedItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetClickButton02.Click

        If DataGridView1.RowCount = 0 Then Exit Sub

        Try

            Dim countrow = 0

            For Each dr As DataGridViewRow In DataGridView1.SelectedRows
                countrow += 1
            Next

            Dim result As DialogResult = MessageBox.Show(countrow.ToString + vbCr + "Вы действительно хотите УДАЛИТЬ ВЫДЕЛЕННЫЕ ЗАПИСИ !!!" + vbNewLine +
                                                         "ИЗМЕНЕНИЯ В ЦЕЛОМ ПО РЕЕСТРУ БЕЗ ТЕРЯНИЕ ФОРМЫ ОПЛАТЫ РАБОТАЮТ ПРИ НАЛИЧИИ В БАЗЕ БЕЗНАЛИЧНЫХ ДАННЫХ.", "Внимание !!!",
                                                         MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)

            If result = DialogResult.OK Then


                For Each dr As DataGridViewRow In DataGridView1.SelectedRows

                    Dim drv As DataRowView = DataGridView1.Rows.Item(dr.Index).DataBoundItem
                    Dim dr2 As DataRow = drv.Row
                    Dim index As Integer = dr2.Table.Rows.IndexOf(dr2)
                    Try
                        Dim nnn As Object
                        nnn = DataGridView1.Rows.Item(dr.Index).Cells.Item(0).Value
                        Dim dds As DataRow()

                        dds = GarvetecDatas.GetReportTable().Select("TagebuchNr='" + nnn.ToString + "'")
                        Dim iiii As Integer = GarvetecDatas.GetReportTable().Rows.IndexOf(dds(0))
                        GarvetecDatas.GetReportTable().Rows(iiii).Delete()

                        dds = GarvetecDatas.GetSessionTable().Select("TagebuchNr='" + nnn.ToString + "'")
                        Dim iiii2 As Integer = GarvetecDatas.GetSessionTable().Rows.IndexOf(dds(0))
                        GarvetecDatas.GetSessionTable().Rows(iiii2).Delete()

                        dds = GarvetecDatas.GetLogTable().Select("TagebuchNr='" + nnn.ToString + "'")
                        Dim iiii3 As Integer = GarvetecDatas.GetLogTable().Rows.IndexOf(dds(0))
                        GarvetecDatas.GetLogTable().Rows(iiii3).Delete()


                    Catch ex As Exception

                    End Try
                    ' The address-table row is deleted even when a related-table lookup above
                    ' failed.
                    GarvetecDatas.GetAddressTable().Rows(index).Delete()
                Next

                Me.Validate()
                Me.RulesBindingSource.EndEdit()
                Me.Preferences.UpdateTable(Me.GarvetecDatas.GetAddressTable())

                Me.GetDataSource03.EndEdit()
                Me.GetRecordSet03.Update(Me.GarvetecDatas.GetReportTable())

                Me.GetDataSource04.EndEdit()
                Me.GetRecordSet04.Update(Me.GarvetecDatas.GetSessionTable())

                Me.GetDataSource05.EndEdit()
                Me.GetRecordSet05.UpdateTable(Me.GarvetecDatas.GetLogTable())

                Try
                    My.Computer.Audio.Play(CurrantDIR + "/MyData/ee.mp3", AudioPlayMode.Background)
                Catch ex As Exception
                End Try

            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Обратите внимание !!")
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected ItemsGrid records into the second set of tables. Each main row goes to
    ''' the address table, and its return, refund and invoice rows go to the report, session and log
    ''' tables that DeleteSelectedItems works on. Sources are deleted after copying, and all eight
    ''' tables are then saved.
    ''' </summary>
    Private Sub MoveSelectedRecords(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        If ItemsGrid.RowCount = 0 Then Exit Sub

        Progress = 1

        Try
            Timeout = 1
            ' Pending edits are saved before the prompt, so the rows copied below carry the values
            ' last typed into the grid.
            Validate()
            GridBindingSource.EndEdit()
            Lookup.UpdateTable(GarvetecDatas.GetMessageTable())

            Dim countrow = 0

            For Each dr As DataGridViewRow In ItemsGrid.SelectedRows
                countrow += 1
            Next

            Dim result As DialogResult = MessageBox.Show("Вы действительно хотите ПЕРЕВЕСТИ ВЫДЕЛЕННЫЕ " & countrow.ToString & " ЗАПИСИ В ТАБЛИЦУ КОПИЙ !!!",
                                                         "Внимание !!!", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)

            If result = DialogResult.OK Then

                For Each dr As DataGridViewRow In ItemsGrid.SelectedRows

                    Dim drv As DataRowView = ItemsGrid.Rows.Item(dr.Index).DataBoundItem
                    Dim dr2 As DataRow = drv.Row
                    Dim index As Integer = dr2.Table.Rows.IndexOf(dr2)
                    Try
                        Dim nnn As Object
                        nnn = ItemsGrid.Rows.Item(dr.Index).Cells.Item(0).Value
                        Dim dds As DataRow()

                        dds = Me.GarvetecDatas.GetReturnTable().Select("TagebuchNr='" + nnn.ToString + "'")
                        Dim iiii As Integer = Me.GarvetecDatas.GetReturnTable().Rows.IndexOf(dds(0))
                        ' LoadDataRow with False places values by column position, so the target
                        ' needs the same column order as the source. It leaves the row pending so
                        ' the later Update writes it. If the target has a primary key that already
                        ' holds this key, the existing row is overwritten instead of a new one
                        ' being added.
                        Me.GarvetecDatas.GetReportTable().LoadDataRow(Me.GarvetecDatas.GetReturnTable().Rows(iiii).ItemArray, False)
                        ' The source row is marked deleted only after its copy has been loaded.
                        Me.GarvetecDatas.GetReturnTable().Rows(iiii).Delete()

                        ' If the refund or invoice lookup fails, rows already moved for this
                        ' record stay moved, the rest are skipped, and the main row is still moved
                        ' below.
                        dds = Me.GarvetecDatas.GetRefundTable().Select("TagebuchNr='" + nnn.ToString + "'")
                        Dim iiii2 As Integer = Me.GarvetecDatas.GetRefundTable().Rows.IndexOf(dds(0))
                        Me.GarvetecDatas.GetSessionTable().LoadDataRow(Me.GarvetecDatas.GetRefundTable().Rows(iiii2).ItemArray, False)
                        Me.GarvetecDatas.GetRefundTable().Rows(iiii2).Delete()

                        dds = Me.GarvetecDatas.GetInvoiceTable().Select("TagebuchNr='" + nnn.ToString + "'")
                        Dim iiii3 As Integer = Me.GarvetecDatas.GetInvoiceTable().Rows.IndexOf(dds(0))
                        Me.GarvetecDatas.GetLogTable().LoadDataRow(Me.GarvetecDatas.GetInvoiceTable().Rows(iiii3).ItemArray, False)
                        Me.GarvetecDatas.GetInvoiceTable().Rows(iiii3).Delete()


                    Catch ex As Exception
                    End Try

                    ' The main row is copied to the address table the same way, by position,
                    ' before being marked deleted in the message table.
                    Me.GarvetecDatas.GetAddressTable().LoadDataRow(Me.GarvetecDatas.GetMessageTable().Rows(index).ItemArray, False)


                    Me.GarvetecDatas.GetMessageTable().Rows(index).Delete()

                Next

                ' The save order is the main source, then the main target, then the three related
                ' sources, then the three related targets. Each table's changes reach storage only
                ' through its own call.
                Me.Validate()
                Me.GridBindingSource.EndEdit()
                Me.Lookup.UpdateTable(Me.GarvetecDatas.GetMessageTable())

                Me.RulesBindingSource.EndEdit()
                Me.Preferences.UpdateTable(Me.GarvetecDatas.GetAddressTable())

                Me.GetDataSource06.EndEdit()
                Me.GetRecordSet06.Update(Me.GarvetecDatas.GetReturnTable())

                Me.GetDataSource07.EndEdit()
                Me.GetRecordSet07.Update(Me.GarvetecDatas.GetRefundTable())

                Me.GetDataSource08.EndEdit()
                Me.GetRecordSet08.UpdateTable(Me.GarvetecDatas.GetInvoiceTable())

                Me.GetDataSource03.EndEdit()
                Me.GetRecordSet03.Update(Me.GarvetecDatas.GetReportTable())

                Me.GetDataSource04.EndEdit()
                Me.GetRecordSet04.Update(Me.GarvetecDatas.GetSessionTable())

                Me.GetDataSource05.EndEdit()
                Me.GetRecordSet05.UpdateTable(Me.GarvetecDatas.GetLogTable())
                Try
                    My.Computer.Audio.Play(CurrantDIR + "/MyData/ee.mp3", AudioPlayMode.Background)
                Catch ex As Exception
                End Try

                ' Unlike DeleteSelectedRecords, the inputs are cleared only after a confirmed
                ' move.
                ClearInputs()
            End If

            ' Timeout is reset even on Cancel, and Progress returns to 0 after the Try on every
            ' path.
            Timeout = 0

        Catch ex As Exception
            Timeout = 0
            Progress = 0
            MessageBox.Show(ex.ToString, "Ошибка, перевод записей во вторую форму невозможно")
        End Try
        Progress = 0
    End Sub
End Class
