Imports System.Windows.Forms
Imports System.Drawing
Imports ZalvaZo

''' <summary>
''' Form1's trade jobs: the drop-down buttons, the listings' header, the exclusive delivery options,
''' the completed-trade filter, and the guards they rest on.
''' </summary>
Public Class Form1TradeTests

    Private Shared Function NewForm1() As Form1
        ZalvaZo.My.MyProject.Forms.Form1 = Nothing
        Return ZalvaZo.My.MyProject.Forms.Form1
    End Function

    ' Completed trades as the completed-trade grid shows them: grid column 4 is the item name,
    ' column 5 the buyer ID. The grid's handle is made before the rows come, so no row is selected
    ' (the grid's SelectionChanged handler, OnRowSelected, reads a column no grid has).
    Private Shared Sub FillCompleted(ByVal f As Form1, ByVal items As String(), ByVal buyers As String())
        Dim h As IntPtr = f.DataGridView1.Handle
        Dim table As DataTable = f.GarvetecDatas.GetAddressTable()
        For i As Integer = 0 To items.Length - 1
            Dim row As DataRow = table.NewRow()
            row(0) = i + 1
            row(StringTable.GetString(1992226685)) = items(i)
            row(StringTable.GetString(1992178597)) = buyers(i)
            table.Rows.Add(row)
        Next
    End Sub

    <Fact>
    Public Sub DropDownButtonsOpenTheirMenus()
        Dim f As Form1 = NewForm1()
        Dim menus As New Dictionary(Of Control, ContextMenuStrip) From {
            {f.MouseButton01, f.ContextMenuStrip1}, {f.Button07, f.RowMenu}, {f.MouseButton02, f.GridMenu},
            {f.Button12, f.ContextMenu02}, {f.Button03, f.ContextMenu03}, {f.Button02, f.TrayMenu}}
        For Each pair In menus
            FormEvents.Raise(pair.Key, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
            Assert.True(pair.Value.Visible, pair.Key.Name)
            pair.Value.Close()
        Next
    End Sub

    <Fact>
    Public Sub SortingTheListingsResetsColumnTenHeaderUnlessSortedByIt()
        Dim f As Form1 = NewForm1()
        Dim table As DataTable = f.GarvetecDatas.GetScheduleTable()
        For i As Integer = 1 To 2
            Dim row As DataRow = table.NewRow()
            row(0) = i
            For c As Integer = 1 To table.Columns.Count - 1
                If table.Columns(c).DataType Is GetType(String) Then row(c) = "v" & i.ToString()
            Next
            table.Rows.Add(row)
        Next
        Dim h As IntPtr = f.ResultGrid.Handle
        Dim header As String = f.ResultGrid.Columns(10).HeaderText

        f.ResultGrid.Sort(f.ResultGrid.Columns(10), System.ComponentModel.ListSortDirection.Ascending)
        Assert.Equal(header, f.ResultGrid.Columns(10).HeaderText)
        f.ResultGrid.Sort(f.ResultGrid.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Assert.Equal("СРОК", f.ResultGrid.Columns(10).HeaderText)
    End Sub

    <Fact>
    Public Sub DeliveryOptionsClearTheirPartner()
        Dim f As Form1 = NewForm1()
        Dim pairs As New Dictionary(Of CheckBox, CheckBox) From {
            {f.ScheduleCheck, f.ShowCheck}, {f.ShowCheck, f.ScheduleCheck},
            {f.ConfirmCheck, f.AutoCheck}, {f.AutoCheck, f.ConfirmCheck}}
        For Each pair In pairs
            pair.Key.Checked = False
            pair.Value.Checked = True
            FormEvents.Raise(pair.Key, "OnClick", EventArgs.Empty)
            Assert.True(pair.Key.Checked, pair.Key.Name)
            Assert.False(pair.Value.Checked, pair.Value.Name)
        Next
    End Sub

    <Fact>
    Public Sub FilterHighlightsMatchingCompletedTradesAndHidesTheRest()
        Dim f As Form1 = NewForm1()
        ' The first row is the binding's current position, which a bound grid refuses to hide here.
        FillCompleted(f, {"apple pie", "pear", "plum"}, {"ann", "apple fan", "bob"})
        f.QueryBox.Text = "apple"

        FormEvents.Raise(f.CloseButton2, "OnClick", EventArgs.Empty)

        Dim rows As DataGridViewRowCollection = f.DataGridView1.Rows
        Assert.Equal({True, True, False}, {rows(0).Visible, rows(1).Visible, rows(2).Visible})
        Assert.Equal(Color.LightYellow, rows(1).DefaultCellStyle.BackColor)
    End Sub

    <Fact>
    Public Sub FilterWithActiveOptionSearchesTheItemNameOnly()
        Dim f As Form1 = NewForm1()
        FillCompleted(f, {"apple pie", "pear", "plum"}, {"ann", "apple fan", "bob"})
        f.QueryBox.Text = "apple"
        f.ActiveOption.Checked = True

        FormEvents.Raise(f.CloseButton2, "OnClick", EventArgs.Empty)

        Dim rows As DataGridViewRowCollection = f.DataGridView1.Rows
        Assert.Equal({True, False, False}, {rows(0).Visible, rows(1).Visible, rows(2).Visible})
    End Sub

    <Fact>
    Public Sub HeaderDoubleClickBeforeAnySortChangesNothing()
        Dim f As Form1 = NewForm1()
        FillCompleted(f, {"pear"}, {"ann"})
        Dim trade As DataRow = f.GarvetecDatas.GetMessageTable().NewRow()
        trade(0) = 1
        f.GarvetecDatas.GetMessageTable().Rows.Add(trade)
        Dim listing As DataTable = f.GarvetecDatas.GetScheduleTable()
        listing.Rows.Add(1)
        ' Each handler takes the direction from the sorted column's glyph.
        For Each grid As DataGridView In {f.ItemsGrid, f.DataGridView1, f.ResultGrid}
            Dim h As IntPtr = grid.Handle
            Dim header As String = grid.Columns(1).HeaderText
            Dim cell As Rectangle = grid.GetCellDisplayRectangle(1, -1, False)
            FormEvents.Raise(grid, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, cell.X + 2, cell.Y + 2, 0))
            Assert.Null(grid.SortedColumn)
            Assert.Equal(header, grid.Columns(1).HeaderText)
        Next
    End Sub

    <Fact>
    Public Sub MarkedCompletedTradeOnlyBeeps()
        Dim f As Form1 = NewForm1()
        Dim h As IntPtr = f.DataGridView1.Handle
        Dim table As DataTable = f.GarvetecDatas.GetAddressTable()
        Dim row As DataRow = table.NewRow()
        row(0) = StringTable.GetString(1992047164)
        table.Rows.Add(row)
        FormEvents.Raise(f.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(0, 0))

        ' Any other first cell goes on to open Form11.
        Assert.Equal(0, FormEvents.WhileFormsOpen(Of Form)(
            Sub() FormEvents.Raise(f.DataGridView1, "OnDoubleClick", EventArgs.Empty)))
    End Sub

    <Fact>
    Public Sub EmptyGridsLeaveTradesAlone()
        Dim f As Form1 = NewForm1()
        ' Past their empty-grid check, the move, delete, save, summary and filter jobs ask in a
        ' message box, and the two double-clicks open a dialog.
        Dim raiseAll As Action =
            Sub()
                For Each button As Control In {f.Button13, f.Button14, f.GetClickButton02, f.Button10, f.ClickButton04,
                                               f.ClickButton01, f.ClickButton03, f.CloseButton2, f.ClearButton, f.Button09}
                    FormEvents.Raise(button, "OnClick", EventArgs.Empty)
                Next
                FormEvents.Raise(f.ItemsGrid, "OnDoubleClick", EventArgs.Empty)
                FormEvents.Raise(f.DataGridView1, "OnDoubleClick", EventArgs.Empty)
            End Sub

        Assert.Equal(0, FormEvents.WhileFormsOpen(Of Form)(raiseAll))
        Assert.True(f.Button09.Enabled AndAlso f.GetClickButton02.Enabled AndAlso f.ClickButton04.Enabled)
    End Sub
End Class
