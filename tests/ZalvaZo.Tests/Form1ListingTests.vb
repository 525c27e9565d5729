Imports System.Drawing
Imports System.Windows.Forms
Imports ZalvaZo

''' <summary>
''' Form1's listings tab (filter, clear), the completed-trade grid's right-aligned cells and the
''' postage-table opener.
''' </summary>
Public Class Form1ListingTests

    Private Shared Function NewForm() As Form1
        ZalvaZo.My.MyProject.Forms.Form1 = Nothing
        Return ZalvaZo.My.MyProject.Forms.Form1
    End Function

    ' Adds a listing whose text columns all read text (its amounts stay empty).
    Private Shared Function AddListing(ByVal f As Form1, ByVal id As Integer, ByVal text As String) As DataRow
        Dim table As DataTable = f.GarvetecDatas.GetScheduleTable()
        Dim row As DataRow = table.NewRow()
        row(0) = id
        For Each column As DataColumn In table.Columns
            If column.DataType Is GetType(String) Then row(column) = text
        Next
        table.Rows.Add(row)
        Return row
    End Function

    ' Listings apple (key 1), berry (2, "berry3" in column 3) and cherry (3, "plain" in column 2),
    ' bound to the grid, with berry the selected row (the row under the binding's position can't be
    ' hidden, see the report).
    Private Shared Function ListingsForm() As Form1
        Dim f As Form1 = NewForm()
        AddListing(f, 1, "apple")
        AddListing(f, 2, "berry")(3) = "berry3"
        AddListing(f, 3, "cherry")(2) = "plain"
        Dim h As IntPtr = f.ResultGrid.Handle
        f.LookupBinding.Position = 1
        Return f
    End Function

    ' Filters the listings for the text and returns which rows stay visible.
    Private Shared Function Filtered(ByVal f As Form1, ByVal text As String) As Boolean()
        f.SearchBox2.Text = text
        FormEvents.Raise(f.Button51, "OnClick", EventArgs.Empty)
        Return f.ResultGrid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Visible).ToArray()
    End Function

    <Fact>
    Public Sub FilterHighlightsMatchingListingsAndHidesTheRest()
        Dim f As Form1 = ListingsForm()
        Assert.Equal({False, True, True}, Filtered(f, "rr"))
        Assert.Equal(Color.LightYellow, f.ResultGrid.Rows(1).DefaultCellStyle.BackColor)
        Assert.Equal(Color.LightYellow, f.ResultGrid.Rows(2).DefaultCellStyle.BackColor)
    End Sub

    <Fact>
    Public Sub FilterSearchesColumnTwoAloneInItsModeAndNeverTheKey()
        Dim f As Form1 = ListingsForm()
        f.ModeRadio.Checked = True
        Assert.Equal({False, True, False}, Filtered(f, "rr"))  ' cherry's column 2 reads "plain"
        Assert.Equal({False, True, False}, Filtered(ListingsForm(), "3"))  ' cherry's key 3 is not searched
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheListings()
        Using New TestDatabase()
            Dim f As Form1 = NewForm()
            AddListing(f, 1, "apple")
            AddListing(f, 2, "berry")
            f.FifthModel.Update(f.GarvetecDatas.GetScheduleTable())
            Dim h As IntPtr = f.ResultGrid.Handle
            FormEvents.Raise(f.StopButton2, "OnClick", EventArgs.Empty)
            Assert.Equal(0, f.ResultGrid.RowCount)
        End Using
    End Sub

    ' Raises DataGridView1's CellPainting for the header cell of a column, text "123", on a white
    ' 200 x 20 cell, as the grid does for each cell it paints (its data rows bind only with the
    ' selection handler, which can't run here); returns the x positions of the pixels that pass.
    Private Shared Function PaintCell(ByVal column As Integer, ByVal state As DataGridViewElementStates, ByRef handled As Boolean, ByVal drawn As Func(Of Color, Boolean)) As List(Of Integer)
        Dim f As Form1 = NewForm()
        Dim style As New DataGridViewCellStyle(f.DataGridView1.DefaultCellStyle)
        style.Font = f.DataGridView1.Font
        style.ForeColor = Color.Black
        style.SelectionForeColor = Color.Red
        Using bmp As New Bitmap(200, 20), g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            Dim bounds As New Rectangle(0, 0, 200, 20)
            Dim e As New DataGridViewCellPaintingEventArgs(f.DataGridView1, g, bounds, bounds, -1, column, state, "123", "123", "", style, New DataGridViewAdvancedBorderStyle(), DataGridViewPaintParts.All)
            FormEvents.Raise(f.DataGridView1, "OnCellPainting", e)
            handled = e.Handled
            Return Enumerable.Range(0, 200).Where(Function(x) Enumerable.Range(0, 20).Any(Function(y) drawn(bmp.GetPixel(x, y)))).ToList()
        End Using
    End Function

    <Fact>
    Public Sub CellsAfterColumnSixArePaintedRightAligned()
        Dim handled As Boolean
        Dim dark As List(Of Integer) = PaintCell(7, DataGridViewElementStates.None, handled, Function(c) c.GetBrightness() < 0.5F)
        Assert.True(handled)
        Assert.NotEmpty(dark)
        Assert.True(dark.Min() > 150)
    End Sub

    <Fact>
    Public Sub OtherColumnsPaintAsUsualAndSelectedCellsTakeTheSelectionColour()
        Dim handled As Boolean
        Assert.Empty(PaintCell(6, DataGridViewElementStates.None, handled, Function(c) c.GetBrightness() < 0.5F))
        Assert.False(handled)
        Assert.NotEmpty(PaintCell(7, DataGridViewElementStates.Selected, handled, Function(c) c.R > 200 AndAlso c.G < 100 AndAlso c.B < 100))
    End Sub

    <Fact>
    Public Sub PostageTableMenuOpensForm17()
        Dim f As Form1 = NewForm()
        Assert.Equal(1, FormEvents.WhileFormsOpen(Of Form17)(Sub() f.送料自動入力表作成ToolStripMenuItem.PerformClick()))
    End Sub
End Class
