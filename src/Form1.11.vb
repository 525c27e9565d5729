' Deletes selected grid records after moving copies into companion tables, toggles sort order on
' three grids by double-clicking a header, opens child forms, and drops menus under buttons.
' Deletion copies each selected row and its linked rows into paired tables, marks the originals
' deleted, then pushes every table to the database through its adapter. Before a child form opens
' or deletion runs, pending grid edits are validated, ended and saved through Lookup. Menus are
' placed by converting a button's bottom-left corner from container coordinates to screen
' coordinates.
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Form5 (ข้อมูล)"
    Private Sub SaveAllChanges(ByVal e As Object, ByVal [as] As System.EventArgs) Handles ClickButton04.Click
        If DataGridView1.RowCount = 0 Then Exit Sub
        Try
            ' Timeout is held at 1 while the work runs and set back to 0 on both the success path
            ' and the error path.
            Timeout = 1
            Me.Validate()
            Me.GridBindingSource.EndEdit()

            ' Pending message-table edits are saved before the prompt, so they reach the database
            ' even when the user then cancels.
            Me.Lookup.UpdateTable(Me.GarvetecDatas.GetMessageTable())

            ' Counts the selected rows for the prompt; with three rows selected the message reads
            ' "... 3 ...". The default button is Cancel, so pressing Enter deletes nothing.
            Dim i As Integer = 0
            For Each row As DataGridViewRow In Me.DataGridView1.SelectedRows
                i = i + 1
            Next
            Dim result = MessageBox.Show("คุณต้องการลบข้อมูล " & i.ToString & " แถว ใช่หรือไม่", "ยืนยัน", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If result = Windows.Forms.DialogResult.OK Then
                For Each row As DataGridViewRow In Me.DataGridView1.SelectedRows
                    Dim rows As DataRowView = CType(Me.DataGridView1.Rows(row.Index).DataBoundItem, DataRowView)
                    Dim boundRow As DataRow = rows.Row
                    ' The bound row's position in its own table, later used as a position in the
                    ' address table.
                    Dim index3 As Integer = boundRow.Table.Rows.IndexOf(boundRow)

                    Try
                        ' Cell 0 supplies the key, which is placed unquoted into each Select
                        ' filter below. Only the first match, Drows(0), is moved; if two session
                        ' rows share key 5, the second stays.
                        Dim bbc = Me.DataGridView1.Rows(row.Index).Cells(0).Value
                        Dim Drows As DataRow()
                        Dim Rindex As Integer
                        Drows = Me.GarvetecDatas.GetReportTable().Select("รหัสการทำเคลม = " & bbc.ToString & "")
                        ' A table with no match for this row is passed over, and the later linked
                        ' tables are still archived. The tbCode row below is moved either way.
                        If Drows.Length > 0 Then
                            Rindex = Me.GarvetecDatas.GetReportTable().Rows.IndexOf(Drows(0))
                            ' LoadDataRow with False leaves the copied row pending as a change, so
                            ' the adapter Update calls below write it.
                            Me.GarvetecDatas.GetReturnTable().LoadDataRow(Me.GarvetecDatas.GetReportTable().Rows(Rindex).ItemArray, False)
                            Me.GarvetecDatas.GetReportTable().Rows(Rindex).Delete()
                        End If

                        Drows = Me.GarvetecDatas.GetSessionTable().Select("รหัสการทำเคลม = " & bbc.ToString & "")
                        If Drows.Length > 0 Then
                            Rindex = Me.GarvetecDatas.GetSessionTable().Rows.IndexOf(Drows(0))
                            Me.GarvetecDatas.GetRefundTable().LoadDataRow(Me.GarvetecDatas.GetSessionTable().Rows(Rindex).ItemArray, False)
                            Me.GarvetecDatas.GetSessionTable().Rows(Rindex).Delete()
                        End If

                        Drows = Me.GarvetecDatas.GetLogTable().Select("รหัสการทำเคลม = " & bbc.ToString & "")
                        If Drows.Length > 0 Then
                            Rindex = Me.GarvetecDatas.GetLogTable().Rows.IndexOf(Drows(0))
                            Me.GarvetecDatas.GetInvoiceTable().LoadDataRow(Me.GarvetecDatas.GetLogTable().Rows(Rindex).ItemArray, False)
                            Me.GarvetecDatas.GetLogTable().Rows(Rindex).Delete()
                        End If
                    Catch ex As Exception
                    End Try

                    ' The address row is copied into the message table before it is marked
                    ' deleted, so its values are still readable.
                    Me.GarvetecDatas.GetMessageTable().LoadDataRow(Me.GarvetecDatas.GetAddressTable().Rows(index3).ItemArray, False)
                    Me.GarvetecDatas.GetAddressTable().Rows(index3).Delete()
                Next

                ' After every selected row is processed, each table goes to the database once.
                ' Each destination table is written before the table its rows came from, so copies
                ' are stored before the originals are removed.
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

                ' The sound plays in the background, so the handler returns without waiting for
                ' it.
                My.Computer.Audio.Play(CurrantDIR & "\RES\Othe\Delete_File.WAV", AudioPlayMode.Background)

            End If
            Timeout = 0
        Catch ex As Exception
            Timeout = 0
            ' The full exception text is shown. Updates that already ran before the failure are
            ' not undone here.
            MessageBox.Show(ex.ToString, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Double-clicking the header of column 1 flips the sort of the "code" column, reading the
    ''' direction from whichever column is currently sorted.
    ''' </summary>
    Private Sub ToggleSortColumnOne(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ItemsGrid.MouseDoubleClick
        If ItemsGrid.RowCount = 0 Then Exit Sub

        Dim col As DataGridViewColumn = ItemsGrid.SortedColumn
        ' An unsorted grid has no SortedColumn, so the handler stops.
        If col Is Nothing Then Exit Sub
        Dim order As SortOrder = ItemsGrid.Columns(col.Index).HeaderCell.SortGlyphDirection
        Dim hti As DataGridView.HitTestInfo = ItemsGrid.HitTest(e.X, e.Y)
        ' RowIndex -1 means the header row was hit. A glyph of None matches neither branch below,
        ' so nothing changes.
        If hti.RowIndex = -1 And hti.ColumnIndex = 1 Then
            If order = SortOrder.Ascending Then
                Me.ItemsGrid.Sort(ItemsGrid.Columns("code"), System.ComponentModel.ListSortDirection.Descending)
                ' The header caption carries an arrow mark showing the new direction.
                ItemsGrid.Columns.Item(1).HeaderText = "เลขที่ใบงาน V"
            ElseIf order = SortOrder.Descending Then
                Me.ItemsGrid.Sort(ItemsGrid.Columns("code"), System.ComponentModel.ListSortDirection.Ascending)
                ItemsGrid.Columns.Item(1).HeaderText = "เลขที่ใบงาน ^"
            End If
        End If

    End Sub
    Private Sub ToggleSortColumnOneAlt(ByVal sender As Object, ByVal e As MouseEventArgs) Handles DataGridView1.MouseDoubleClick
        If DataGridView1.RowCount = 0 Then Exit Sub

        Dim col As DataGridViewColumn = DataGridView1.SortedColumn
        Dim scol As String
        ' Reading col.Index throws when no column is sorted; the catch turns that into an early
        ' exit.
        Try
            Dim iin As Integer = col.Index
            scol = iin.ToString
        Catch ex As Exception
            Exit Sub
        End Try

        Dim order As SortOrder = DataGridView1.Columns(col.Index).HeaderCell.SortGlyphDirection
        Dim hti As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
        If hti.RowIndex = -1 And hti.ColumnIndex = 1 Then
            ' Unlike the handler above, any glyph other than Ascending, None included, leads to an
            ' ascending sort.
            If order = SortOrder.Ascending Then
                Me.DataGridView1.Sort(DataGridView1.Columns("tbComcode"), System.ComponentModel.ListSortDirection.Descending)
                DataGridView1.Columns.Item(1).HeaderText = "เลขที่ใบงาน V"
            Else
                Me.DataGridView1.Sort(DataGridView1.Columns("tbComcode"), System.ComponentModel.ListSortDirection.Ascending)
                DataGridView1.Columns.Item(1).HeaderText = "เลขที่ใบงาน ^"
            End If
        End If

    End Sub

    Private Sub ToggleSortColumnTen(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ResultGrid.MouseDoubleClick
        If ResultGrid.RowCount = 0 Then Exit Sub

        Dim col As DataGridViewColumn = ResultGrid.SortedColumn
        Dim scol As String
        Try
            Dim iin As Integer = col.Index
            scol = iin.ToString
        Catch ex As Exception
            Exit Sub
        End Try

        Dim order As SortOrder = ResultGrid.Columns(col.Index).HeaderCell.SortGlyphDirection
        Dim hti As DataGridView.HitTestInfo = ResultGrid.HitTest(e.X, e.Y)
        ' The same double-click toggle, here on the header of column 10 sorting by "SuNo".
        If hti.RowIndex = -1 And hti.ColumnIndex = 10 Then
            If order = SortOrder.Ascending Then
                Me.ResultGrid.Sort(ResultGrid.Columns("SuNo"), System.ComponentModel.ListSortDirection.Descending)
                ResultGrid.Columns.Item(10).HeaderText = "เเผน ๆ ก่อน V"
            ElseIf order = SortOrder.Descending Then
                Me.ResultGrid.Sort(ResultGrid.Columns("SuNo"), System.ComponentModel.ListSortDirection.Ascending)
                ' An ascending sort sets a plain caption without an arrow mark, while a descending
                ' sort gets the "V" mark.
                ResultGrid.Columns.Item(10).HeaderText = "ประเภทงานเคลม"
            End If
        End If
    End Sub

    Private Sub OpenNavigationForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button09.Click
        If ItemsGrid.RowCount = 0 Then Exit Sub
        ' When NavimationSize is 1, the refresh button's click runs instead and no form opens.
        If NavimationSize = 1 Then
            RefreshButton.PerformClick()
            Exit Sub
        End If
        Try
            Me.Validate()
            Me.GridBindingSource.EndEdit()
            Me.Lookup.UpdateTable(Me.GarvetecDatas.GetMessageTable())
        Catch ex As Exception
            ' A failed save only shows a prompt, and Form5 still opens afterward.
            MsgBox("กรุณาตรวจสอบข้อมูลอีกครั้ง")
        End Try
        ' Button09 is disabled before Form5 is shown, and no Closed handler is attached here.
        Button09.Enabled = False
        Dim FormWarehouse As New Form5
        FormWarehouse.Show()
    End Sub
    Private Sub OpenDetailForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button08.Click
        ' This save has no Try, so a failure leaves the handler before Button08 is disabled or
        ' Form4 is created.
        Me.Validate()
        Me.GridBindingSource.EndEdit()
        Me.Lookup.UpdateTable(Me.GarvetecDatas.GetMessageTable())
        Button08.Enabled = False
        Dim FormWarehouse As New Form4
        ' The Closed handler reloads the data and re-enables Button08 once Form4 goes away.
        AddHandler FormWarehouse.Closed, AddressOf OnDetailFormClosed
        FormWarehouse.Show()
    End Sub

    Private Sub OnDetailFormClosed(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The message table is refilled from the database first, so HighlightRows works on the
        ' data Form4 may have changed.
        Me.Lookup.Fill(Me.GarvetecDatas.GetMessageTable())
        Call HighlightRows()
        Button08.Enabled = True
    End Sub

    Private Sub ShowFirstDropdownMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MouseButton01.MouseDown
        Dim p1 As System.Windows.Forms.Control = Me.MouseButton01.Parent

        ' Left and Bottom are in the button's container coordinates. The menu lands under the
        ' button only if MouseButton01 shares that container.
        Dim r As New Drawing.Point(Button09.Left, Button09.Bottom)
        Dim r2 As Point = p1.PointToScreen(r)

        ' The menu opens on MouseDown, while the button is still pressed, rather than on click.
        ContextMenuStrip1.Show(r2)
    End Sub

    Private Sub ShowSecondDropdownMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button07.MouseDown
        Dim p12 As System.Windows.Forms.Control = Me.Button07.Parent

        ' The button's bottom-left corner, in its parent's coordinates, is turned into screen
        ' coordinates so the menu drops just below it.
        Dim r2 As New Drawing.Point(Button07.Left, Button07.Bottom)
        Dim r22 As Point = p12.PointToScreen(r2)

        RowMenu.Show(r22)
    End Sub

    Private Sub ShowThirdDropdownMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MouseButton02.MouseDown
        Dim p13 As System.Windows.Forms.Control = Me.MouseButton02.Parent

        ' Button11's position is converted through MouseButton02's parent, so it depends on both
        ' sharing one container.
        Dim r3 As New Drawing.Point(Button11.Left, Button11.Bottom)
        Dim r23 As Point = p13.PointToScreen(r3)

        GridMenu.Show(r23)
    End Sub

    Private Sub OpenReportForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem01.Click
        Me.Validate()
        Me.GridBindingSource.EndEdit()
        Me.Lookup.UpdateTable(Me.GarvetecDatas.GetMessageTable())
        ' The dropdown button MouseButton01 is disabled, not the menu item, before Form6 is shown.
        MouseButton01.Enabled = False
        Dim FormWarehouse As New Form6
        FormWarehouse.Show()
    End Sub
    Private Sub ShowHelpDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem02.Click
        Dim FormWarehouse As New Form9
        ' ShowDialog with Me as owner blocks until Form9 closes. A form shown modally is not
        ' disposed on close, hence the explicit Dispose.
        FormWarehouse.ShowDialog(Me)
        FormWarehouse.Dispose()
    End Sub
    Private Sub ShowFourthDropdownMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseDown
        Dim p12 As System.Windows.Forms.Control = Me.Button12.Parent

        ' The same placement as the other dropdowns: the bottom-left corner of Button12, converted
        ' through its own parent.
        Dim r2 As New Drawing.Point(Button12.Left, Button12.Bottom)
        Dim r22 As Point = p12.PointToScreen(r2)

        ContextMenu02.Show(r22)
    End Sub

    Private Sub ShowFifthDropdownMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button03.MouseDown
        Dim p12 As System.Windows.Forms.Control = Button03.Parent

        Dim r2 As New Drawing.Point(Button03.Left, Button03.Bottom)
        Dim r22 As Point = p12.PointToScreen(r2)

        ContextMenu03.Show(r22)
    End Sub

    Private Sub ShowSixthDropdownMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button02.MouseDown
        Dim p12 As System.Windows.Forms.Control = Button02.Parent

        ' Button02's own parent converts its corner, so TrayMenu opens directly below it.
        Dim r2 As New Drawing.Point(Button02.Left, Button02.Bottom)
        Dim r22 As Point = p12.PointToScreen(r2)

        TrayMenu.Show(r22)
    End Sub

#End Region
End Class
