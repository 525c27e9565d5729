Imports System.Reflection
Imports System.Windows.Forms
Imports ZalvaZo

''' <summary>
''' Form1's trade detail panel (totals, tax and postage, text-box helpers) and its window
''' conveniences (panel toggles, window size, Ctrl+A, the helper program).
''' </summary>
Public Class Form1DetailTests

    Private Shared Function NewForm() As Form1
        ZalvaZo.My.MyProject.Forms.Form1 = Nothing
        Return ZalvaZo.My.MyProject.Forms.Form1
    End Function

    ' Adds a trade in progress; cells are pairs of grid column index and value.
    Private Shared Function AddTrade(ByVal f As Form1, ByVal id As Integer, ByVal ParamArray cells() As Object) As DataRow
        Dim table As DataTable = f.GarvetecDatas.GetMessageTable()
        Dim row As DataRow = table.NewRow()
        row(0) = id
        For k As Integer = 0 To cells.Length - 1 Step 2
            row(CInt(cells(k))) = cells(k + 1)
        Next
        table.Rows.Add(row)
        Return row
    End Function

    ' Binds the grid and the detail boxes to the trades (their bindings write only once created).
    Private Shared Sub Bind(ByVal f As Form1)
        Dim h As IntPtr = f.ItemsGrid.Handle
        For Each c As Control In f.Panel02.Controls.Cast(Of Control)().Concat(f.OptionsGroup.Controls.Cast(Of Control)())
            h = c.Handle
        Next
    End Sub

    ' A trade selected as the grid's click selects it: unit price (11) 1234, postage (10) 500,
    ' extra (12) 0; the plain recalculation reads 1 as the count (2) and 2 as the surcharge (100).
    Private Shared Function SelectedTrade(ByVal f As Form1, ByVal store As Integer, ByVal autoTax As Boolean) As DataRow
        f.Store = store
        f.CountryTAX = 0.08D
        f.CountryTAXNew = 0.1D
        f.CountryTAXDate = "20191001"
        f.MaskedTextBox01.Text = "20200101"
        f.AutoRefreshCheck.Checked = autoTax
        Dim row As DataRow = AddTrade(f, 1, 11, "1234", 10, "500", 12, "0", 1, "2", 2, "100", 20, "1")
        Bind(f)
        f.dgvid = 0
        Return row
    End Function

    Private Shared Function Drag(ByVal data As Object) As DragEventArgs
        Return New DragEventArgs(New DataObject(data), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
    End Function

    Private Shared Function KeyRefused(ByVal box As TextBox, ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        FormEvents.Raise(box, "OnKeyPress", e)
        Return e.Handled
    End Function

    <Fact>
    Public Sub QuantityRecalculatesTaxAndTotalOfTheSelectedTrade()
        Dim f As Form1 = NewForm()
        Dim row As DataRow = SelectedTrade(f, 1, True)
        f.TextBox03.Text = "2"
        ' Tax 1234 x 2 x 0.1 = 246.8, cut to 246; total 1234 x 2 + 246 + 500 + 0.
        Assert.Equal("246", f.TextBox2.Text)
        Assert.Equal("3214", f.TextBox22.Text)
        Assert.Equal("2", row(20))
        Assert.Equal(246D, row(36))
        Assert.Equal(3214D, row(35))
    End Sub

    <Fact>
    Public Sub TaxRoundingRateAndInclusionRules()
        Dim f As Form1 = NewForm()
        SelectedTrade(f, 2, True)
        f.TextBox03.Text = "2"
        Assert.Equal("247", f.TextBox2.Text)            ' Store 2 rounds up
        Assert.Equal("3215", f.TextBox22.Text)
        f.Store = 1
        f.MaskedTextBox01.Text = "20190901"             ' before the change date: old rate
        FormEvents.Raise(f.TextBox03, "OnTextChanged", EventArgs.Empty)
        Assert.Equal("197", f.TextBox2.Text)            ' 1234 x 2 x 0.08 = 197.44
        f.AutoRefreshCheck.Checked = False              ' tax shown but left out of the total
        FormEvents.Raise(f.TextBox03, "OnTextChanged", EventArgs.Empty)
        Assert.Equal("197", f.TextBox2.Text)
        Assert.Equal("2968", f.TextBox22.Text)
        f.AutoRefreshCheck.Checked = True
        f.Store = 3                                     ' half-adjust keeps 197.44; the total adds 197
        FormEvents.Raise(f.TextBox03, "OnTextChanged", EventArgs.Empty)
        Assert.Equal("197.44", f.TextBox2.Text)
        Assert.Equal("3165", f.TextBox22.Text)
        f.TextBox03.Text = ""                           ' an empty quantity shows and counts as 0
        Assert.Equal("0", f.TextBox03.Text)
        Assert.Equal("500", f.TextBox22.Text)
    End Sub

    <Fact>
    Public Sub TypedTaxAndTaxCheckBoxRecalculateTheTotal()
        Dim f As Form1 = NewForm()
        Dim row As DataRow = SelectedTrade(f, 1, True)
        f.TextBox2.Text = "300"                         ' typed tax: 1234 x 2 + 100 + 300 + 0
        Assert.Equal("2868", f.TextBox22.Text)
        Assert.Equal(300D, row(36))
        f.AutoRefreshCheck.Checked = False              ' 1234 x 2 + 500 + 0
        Assert.Equal("2968", f.TextBox22.Text)
        f.AutoRefreshCheck.Checked = True               ' plus 100
        Assert.Equal("3068", f.TextBox22.Text)
        Assert.Equal(3068D, row(35))

        Dim empty As Form1 = NewForm()                  ' with no trade nothing is recalculated
        Bind(empty)
        empty.TextBox03.Text = "5"
        empty.TextBox2.Text = "9"
        Assert.Equal("", empty.TextBox22.Text)
    End Sub

    <Fact>
    Public Sub FeeTotalAddsTheCountsOfTradesSharingTheSelectedTag()
        Dim f As Form1 = NewForm()
        AddTrade(f, 1, 39, "A", 20, "3")
        AddTrade(f, 2, 39, "A", 20, "5회")
        AddTrade(f, 3, 39, "B", 20, "7")
        AddTrade(f, 4, 20, "9")
        Bind(f)
        f.dgvid = 0
        f.TextBox19.Text = "1000"
        Assert.Equal("1,000", f.SecondaryTextBox.Text)
        Assert.Equal("1,005", f.SearchTextBox.Text)     ' 5 from trade 2, marker dropped
        f.dgvid = 3                                     ' no tag: only the fee is shown
        f.TextBox19.Text = "2000"
        Assert.Equal("2,000", f.SecondaryTextBox.Text)
        Assert.Equal("1,005", f.SearchTextBox.Text)
    End Sub

    <Fact>
    Public Sub DroppedTextLandsInTheFieldsAndTheirTrade()
        Dim f As Form1 = NewForm()
        Dim row As DataRow = AddTrade(f, 1)
        Bind(f)
        FormEvents.Raise(f.TextBox4, "OnDragDrop", Drag("500"))
        Assert.Equal("500", f.TextBox4.Text)
        Assert.Equal(500D, row(37))
        Dim boxes() As TextBox = {f.SearchBox3, f.NameBox, f.EmailBox, f.PhoneBox, f.AddressBox, f.NotesBox}
        For i As Integer = 0 To boxes.Length - 1
            boxes(i).Text = "x"
            FormEvents.Raise(boxes(i), "OnDragDrop", Drag("1,200.5"))
            Assert.Equal("x12005", boxes(i).Text)
            Assert.Equal("x12005", row(44 + i))
        Next
        ' Only text may be dropped.
        For Each box As TextBox In boxes.Concat({f.TextBox4, f.TextBox3, f.TextBox5, f.TextBox7, f.TextBox71, f.TextBox185})
            Dim text As DragEventArgs = Drag("1")
            FormEvents.Raise(box, "OnDragEnter", text)
            Assert.Equal(DragDropEffects.Copy, text.Effect)
            Dim picture As DragEventArgs = Drag(New Drawing.Bitmap(1, 1))
            FormEvents.Raise(box, "OnDragEnter", picture)
            Assert.Equal(DragDropEffects.None, picture.Effect)
        Next
    End Sub

    <Fact>
    Public Sub PostcodeAndPhoneAreFormattedAsTyped()
        Dim f As Form1 = NewForm()
        Dim row As DataRow = AddTrade(f, 1)
        Bind(f)
        f.TextBox54.Text = "１２３４５６７"
        Assert.Equal("123-4567", f.TextBox54.Text)
        Assert.Equal("123-4567", row(29))
        f.TextBox54.Text = "123-45"                     ' other lengths: separators dropped
        Assert.Equal("12345", f.TextBox54.Text)
        f.TextBox15.Text = "09012345678"
        Assert.Equal("090-1234-5678", f.TextBox15.Text)
        Assert.Equal("090-1234-5678", row(31))
        f.TextBox15.Text = "03.1234.5678"
        Assert.Equal("0312345678", f.TextBox15.Text)
    End Sub

    <Fact>
    Public Sub NumberFieldsRefuseOtherKeys()
        Dim f As Form1 = NewForm()
        Dim back As Char = ChrW(Keys.Back)
        Assert.False(KeyRefused(f.TextBox03, "7"c))     ' quantity: digits and Backspace
        Assert.False(KeyRefused(f.TextBox03, back))
        Assert.True(KeyRefused(f.TextBox03, "a"c))
        Assert.True(KeyRefused(f.TextBox03, "-"c))
        Assert.False(KeyRefused(f.TextBox15, "-"c))     ' phone: also "-"
        Assert.True(KeyRefused(f.TextBox15, "a"c))
        f.TextBox54.Text = "123"                        ' postcode: also "-", 8 bytes at most
        Assert.False(KeyRefused(f.TextBox54, "-"c))
        Assert.True(KeyRefused(f.TextBox54, "a"c))
        f.TextBox54.Text = "123-4567"
        Assert.True(KeyRefused(f.TextBox54, "8"c))
        Assert.False(KeyRefused(f.TextBox54, back))
        f.TextBox2.Text = "変動"                        ' tax: the marker goes on any key
        Assert.True(KeyRefused(f.TextBox2, "a"c))
        Assert.Equal("", f.TextBox2.Text)
        Assert.False(KeyRefused(f.TextBox2, "5"c))
        Assert.True(KeyRefused(f.TextBox2, "-"c))
    End Sub

    <Fact>
    Public Sub CtrlASelectsAllTextOfTheActiveBox()
        Dim f As Form1 = NewForm()
        Dim processDialogKey As MethodInfo = GetType(Form1).GetMethod("ProcessDialogKey", BindingFlags.Instance Or BindingFlags.NonPublic)
        f.TextBox5.Text = "abcdef"
        f.ActiveControl = f.TextBox5
        Assert.True(CBool(processDialogKey.Invoke(f, New Object() {Keys.Control Or Keys.A})))
        Assert.Equal(0, f.TextBox5.SelectionStart)
        Assert.Equal(6, f.TextBox5.SelectionLength)
        f.TextBox5.SelectionLength = 0
        f.ActiveControl = f.ItemsGrid                   ' other controls: the usual handling
        Assert.False(CBool(processDialogKey.Invoke(f, New Object() {Keys.Control Or Keys.A})))
        Assert.Equal(0, f.TextBox5.SelectionLength)
    End Sub

    <Fact>
    Public Sub TopPanelAndNaviToggles()
        ' Labels and state only: NavigationPanel is docked Right, so the heights set are overridden.
        Dim f As Form1 = NewForm()
        FormEvents.Raise(f.Button01, "OnClick", EventArgs.Empty)
        Assert.Equal("上部非表示", f.Button01.Text)
        FormEvents.Raise(f.Button01, "OnClick", EventArgs.Empty)
        Assert.Equal("上部表示", f.Button01.Text)
        FormEvents.Raise(f.SaveButton2, "OnClick", EventArgs.Empty)
        Assert.Equal("ナビ非表示", f.SaveButton2.Text)
        Assert.Equal(1, CInt(f.NavimationSize))
        FormEvents.Raise(f.SaveButton2, "OnClick", EventArgs.Empty)
        Assert.Equal("ナビ表示", f.SaveButton2.Text)
        Assert.Equal(0, CInt(f.NavimationSize))
        FormEvents.Raise(f.SaveButton2, "OnClick", EventArgs.Empty)
        FormEvents.Raise(f.Button01, "OnClick", EventArgs.Empty)   ' the top toggle closes the navi
        Assert.Equal(0, CInt(f.NavimationSize))
        Assert.Equal("上部非表示", f.SaveButton2.Text)
    End Sub

    <Fact>
    Public Sub WindowSizeResetsToItsDefault()
        Dim f As Form1 = NewForm()
        f.Size = New Drawing.Size(700, 500)
        f.ウィンドウサイズ初期化ToolStripMenuItem.PerformClick()
        Assert.Equal(New Drawing.Size(1150, 780), f.Size)
    End Sub
End Class
