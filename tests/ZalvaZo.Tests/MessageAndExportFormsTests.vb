Imports System.Drawing
Imports System.Windows.Forms
Imports ZalvaZo

''' <summary>
''' The trade-navi checker (Form6), the export dialogs (Form12, Form13), the start-up password
''' (Form15) and the postage tool (Form17), each reached as the program opens it.
''' </summary>
Public Class MessageAndExportFormsTests

    Private Shared Function FreshForm1() As Form1
        ZalvaZo.My.MyProject.Forms.Form1 = Nothing
        Return ZalvaZo.My.MyProject.Forms.Form1
    End Function

    ' Form6's message list (a private field of the form), found among its controls.
    Private Shared Function Messages(ByVal f As Form6) As ListView
        Return DirectCast(f.Controls("ListView1"), ListView)
    End Function

    ' Adds a message line as Form6's check run does: a new message (icon 2) on a yellow row, keyed
    ' by its fifth column.
    Private Shared Function AddMessage(ByVal f As Form6, ByVal key As String, Optional ByVal icon As Integer = 2) As ListViewItem
        Dim item As New ListViewItem()
        item.ImageIndex = icon
        item.SubItems.Add("1,000")
        item.SubItems.Add("status")
        item.SubItems.Add("title")
        item.SubItems.Add(key)
        Messages(f).Items.Add(item).BackColor = Color.Yellow
        Return item
    End Function

    <Fact>
    Public Sub Form6DoubleClickOnANewMessageMarksThatTradesMessagesReadAndHoldsTheNaviButton()
        Dim f1 As Form1 = FreshForm1()
        ' Compact mode: the viewer is reached through Form1's refresh button, which does nothing
        ' while Form1 is not shown.
        f1.NavimationSize = 1
        Using f As New Form6()
            Dim first As ListViewItem = AddMessage(f, "500A")
            Dim second As ListViewItem = AddMessage(f, "500A")
            Dim other As ListViewItem = AddMessage(f, "700B")
            Dim otherRead As ListViewItem = AddMessage(f, "700B", 1)
            ' The list reports its selection once its handle exists.
            Dim handle As IntPtr = Messages(f).Handle
            first.Selected = True
            first.Focused = True

            FormEvents.Raise(Messages(f), "OnDoubleClick", EventArgs.Empty)

            Assert.False(f1.Button09.Enabled)
            For Each item As ListViewItem In New ListViewItem() {first, second}
                Assert.Equal(1, item.ImageIndex)
                Assert.Equal(Color.MintCream, item.BackColor)
            Next
            Assert.Equal(2, other.ImageIndex)
            Assert.Equal(Color.Yellow, other.BackColor)

            ' A message already read leaves the rest of its trade's messages as they are.
            otherRead.Selected = True
            otherRead.Focused = True
            FormEvents.Raise(Messages(f), "OnDoubleClick", EventArgs.Empty)
            Assert.Equal(2, other.ImageIndex)
            Assert.Equal(Color.Yellow, other.BackColor)
        End Using
        ZalvaZo.My.MyProject.Forms.Form5 = Nothing
    End Sub

    <Fact>
    Public Sub Form6ClosingGivesForm1ItsMenuButtonBack()
        Using New TestDatabase()
            Dim f1 As Form1 = FreshForm1()
            ' Form1 disables the button when it opens the checker.
            f1.MouseButton01.Enabled = False
            Using f As New Form6()
                f.OptionsTableAdapter.Fill21(f.TradeDataSet.GetVoteTable())
                Dim closing As New FormClosingEventArgs(CloseReason.UserClosing, False)

                FormEvents.Raise(f, "OnFormClosing", closing)

                Assert.False(closing.Cancel)
                Assert.True(f1.MouseButton01.Enabled)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Form13OpenedFromForm1ListsTheFolderFiltersAndSavesItsOptionsRowOnClose()
        Using New TestDatabase()
            Dim listings As GarvetecDatasDataSet.DGV1DataTable = New GarvetecDatasDataSet().GetAuctionTable()
            For r As Integer = 0 To 1
                Dim row As DataRow = listings.NewRow()
                row(StringTable.GetString(1992206404)) = r + 1
                For n As Integer = 1 To 16
                    row(StringTable.GetString(1992044331) & n.ToString()) = "row" & r.ToString() & "folder" & n.ToString()
                Next
                listings.Rows.Add(row)
            Next
            ' The folder names are read from the second row.
            Call New Dgv1TableAdapter().Update(listings)
            Dim options As GarvetecDatasDataSet.CompletedDataOutputDataTable = New GarvetecDatasDataSet().GetCountryTable()
            Dim optionsRow As DataRow = options.NewRow()
            optionsRow(StringTable.GetString(1992206404)) = 1
            options.Rows.Add(optionsRow)
            Call New GiTableAdapter().UpdateTable(options)
            Dim f1 As Form1 = FreshForm1()

            Dim opened As Integer = FormEvents.WhileFormsOpen(Of Form13)(
                Sub() FormEvents.Raise(f1.ClickButton05, "OnClick", EventArgs.Empty),
                Sub(f)
                    Assert.Equal("row1folder8", f.CheckBox1.Text)
                    Assert.Equal("row1folder16", f.CheckBox9.Text)
                    Assert.Equal(10, f.ComboBox1.Items.Count)
                    Assert.Equal("row1folder12", f.ComboBox1.Items(5))
                    Assert.False(f.Panel1.Visible)
                End Sub)

            Assert.Equal(1, opened)
            ' Load turned the empty CSV folder into an empty text, and closing saved it.
            Dim saved As GarvetecDatasDataSet.CompletedDataOutputDataTable = New GarvetecDatasDataSet().GetCountryTable()
            Call New GiTableAdapter().Fill23(saved)
            Assert.Equal("", saved.Rows(0)(StringTable.GetString(1992215913)))
        End Using
    End Sub

    <Fact>
    Public Sub ExportDateFieldsTakeDigitsAndBackspaceOnly()
        Using f12 As New Form12(), f13 As New Form13()
            For Each box As MaskedTextBox In New MaskedTextBox() {f12.MaskedTextBox1, f12.MaskedTextBox2, f13.MaskedTextBox1, f13.MaskedTextBox2}
                Dim dropped As Boolean
                ' Joined after the form's own handler, so it sees what that handler decided.
                Dim seen As KeyPressEventHandler = Sub(s, e) dropped = e.Handled
                AddHandler box.KeyPress, seen
                For Each key As Char In "07" & ControlChars.Back
                    FormEvents.Raise(box, "OnKeyPress", New KeyPressEventArgs(key))
                    Assert.False(dropped)
                Next
                For Each key As Char In "a/- ０"
                    FormEvents.Raise(box, "OnKeyPress", New KeyPressEventArgs(key))
                    Assert.True(dropped)
                Next
                RemoveHandler box.KeyPress, seen
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Form15ClosedWithoutTheRightPasswordHidesForm1sTabsAndMenu()
        Using New TestDatabase()
            Dim f1 As Form1 = FreshForm1()
            Dim hidden As Integer = 0
            AddHandler f1.MainTabs.VisibleChanged, Sub() hidden += 1
            AddHandler f1.MainMenu.VisibleChanged, Sub() hidden += 1

            ' As Form1's start does: the dialog is closed before a password is accepted.
            Dim m As New Form15()
            Dim opened As Integer = FormEvents.WhileFormsOpen(Of Form15)(Sub() m.ShowDialog(f1))
            m.Dispose()

            Assert.Equal(1, opened)
            Assert.Equal(2, hidden)
            Assert.False(f1.MainTabs.Visible)
            Assert.False(f1.MainMenu.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Form17ClosesOnExit()
        Dim f1 As Form1 = FreshForm1()
        Dim closedOnExit As Boolean = False

        Dim opened As Integer = FormEvents.WhileFormsOpen(Of Form17)(
            Sub() f1.送料自動入力表作成ToolStripMenuItem.PerformClick(),
            Sub(f)
                FormEvents.Raise(f.ExitButton, "OnClick", EventArgs.Empty)
                closedOnExit = f.IsDisposed
            End Sub)

        Assert.Equal(1, opened)
        Assert.True(closedOnExit)
    End Sub
End Class
