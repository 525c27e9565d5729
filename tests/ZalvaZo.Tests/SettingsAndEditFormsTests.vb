Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports ZalvaZo

''' <summary>
''' The jobs of the settings form (Form3), the drop window (Form4) and the shipping-kind
''' chooser (Form10) that can run here.
''' </summary>
Public Class SettingsAndEditFormsTests

    Private Shared Function NewForm1() As Form1
        ZalvaZo.My.MyProject.Forms.Form1 = Nothing
        Return ZalvaZo.My.MyProject.Forms.Form1
    End Function

    ' Form1.OpenForm10 opens Form10 as a dialog; a double-click on a shipping kind puts the kind
    ' and its postage into Form1's trade fields, which write them to the trade's row.
    <Fact>
    Public Sub ShippingKindDoubleClickedInForm10FillsForm1()
        Using New TestDatabase()
            AddShippingKinds("KindA", "350")
            Dim f1 As Form1 = NewForm1()
            Dim trade As DataRow = AddTrade(f1, DBNull.Value)
            Dim opened As Integer = FormEvents.WhileFormsOpen(Of Form10)(
                Sub() FormEvents.Raise(f1.RefreshButton2, "OnClick", EventArgs.Empty),
                Sub(f) DoubleClickRow(f, 0))
            Assert.Equal(1, opened)
            Assert.Equal("KindA", f1.ComboBox1.Text)
            Assert.Equal("KindA", f1.ComboBox01.Text)
            Assert.Equal("350", f1.TextBox4.Text)
            Assert.Equal("KindA", trade(StringTable.GetString(1992178867)))
            Assert.Equal(350D, trade(StringTable.GetString(1992178974)))
        End Using
    End Sub

    ' A double-click off the rows changes nothing; a kind with no postage leaves the postage.
    <Fact>
    Public Sub Form10IgnoresClicksOffTheRowsAndKeepsThePostageOfAKindWithoutOne()
        Using New TestDatabase()
            AddShippingKinds("KindA", "350", "KindB", "")
            Dim f1 As Form1 = NewForm1()
            Dim trade As DataRow = AddTrade(f1, 999D)
            Dim afterMiss As String = Nothing
            FormEvents.WhileFormsOpen(Of Form10)(
                Sub() FormEvents.Raise(f1.RefreshButton2, "OnClick", EventArgs.Empty),
                Sub(f)
                    FormEvents.Raise(f.DataGridView1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 1, f.DataGridView1.Height - 2, 0))
                    afterMiss = f1.ComboBox1.Text & "|" & f.Visible.ToString()
                    DoubleClickRow(f, 1)
                End Sub)
            Assert.Equal("|True", afterMiss)
            Assert.Equal("KindB", f1.ComboBox1.Text)
            Assert.Equal("999", f1.TextBox4.Text)
            Assert.Equal(999D, trade(StringTable.GetString(1992178974)))
        End Using
    End Sub

    ' Closing Form3 writes its bound settings to the database (Form1.ShowForm3Dialog's
    ' ShowDialog can't run here, so the form is created as it does and closed).
    <Fact>
    Public Sub ClosingForm3SavesTheSettings()
        Using New TestDatabase()
            Using f As Form3 = NewForm3WithSettings()
                TypeInto(f.PhoneBox, "0312345678")
                TypeInto(f.EmailBox, "shop@example.jp")
                TypeInto(f.EighthTextBox, "/pics")
                FormEvents.Raise(f, "OnClosing", New CancelEventArgs())
            End Using
            Dim saved As New GarvetecDatasDataSet()
            Call New OtherSettingsTableAdapter().Fill(saved.GetTransferTable())
            Call New OptionTableAdapter().Fill21(saved.GetVoteTable())
            Assert.Equal("0312345678", saved.GetTransferTable().Rows(0)(StringTable.GetString(1992226072)))
            Assert.Equal("shop@example.jp", saved.GetTransferTable().Rows(0)(StringTable.GetString(1992226089)))
            Assert.Equal("/pics", saved.GetVoteTable().Rows(0)(StringTable.GetString(1992222341)))
        End Using
    End Sub

    ' An empty phone box empties the email box and its stored value before the save.
    <Fact>
    Public Sub ClosingForm3WithNoPhoneEmptiesTheEmail()
        Using New TestDatabase()
            Using f As Form3 = NewForm3WithSettings()
                TypeInto(f.EmailBox, "shop@example.jp")
                FormEvents.Raise(f, "OnClosing", New CancelEventArgs())
                Assert.Equal("", f.EmailBox.Text)
            End Using
            Dim saved As New GarvetecDatasDataSet()
            Call New OtherSettingsTableAdapter().Fill(saved.GetTransferTable())
            Assert.Equal("", saved.GetTransferTable().Rows(0)(StringTable.GetString(1992226089)).ToString())
        End Using
    End Sub

    ' The phone-number boxes take digits, the period, backspace and nothing else.
    <Fact>
    Public Sub Form3PhoneBoxesTakeOnlyDigits()
        Using f As New Form3()
            For Each key As Char In "7.a-" & ChrW(8)
                Dim e As New KeyPressEventArgs(key)
                FormEvents.Raise(f._textBox12, "OnKeyPress", e)
                Assert.Equal(Not Char.IsDigit(key) AndAlso key <> "."c AndAlso key <> ChrW(8), e.Handled)
            Next
        End Using
    End Sub

    ' Checking one option of a pair clears its partner; unchecking leaves the partner as it is.
    <Fact>
    Public Sub Form3ExclusiveOptionsClearTheirPartners()
        Using f As New Form3()
            f.GetOptionBox02.Checked = True
            f.GetOptionBox03.Checked = True
            Assert.False(f.GetOptionBox02.Checked)
            f.GetOptionBox03.Checked = False
            Assert.False(f.GetOptionBox02.Checked)
            f._checkBox41.Checked = True
            f.PartnerCheckBox.Checked = True
            Assert.False(f._checkBox41.Checked)
            f._checkBox5.Checked = True
            f.PrimaryOption.Checked = True
            Assert.True(f._checkBox3.Checked)
            Assert.False(f._checkBox5.Checked)
            f.checkBox6.Checked = True
            f.checkBox7.Checked = True
            Assert.False(f.checkBox6.Checked)
            f.CheckBox08.Checked = True
            f.CheckBox09.Checked = True
            Assert.False(f.CheckBox08.Checked)
            f._checkBox4.Checked = True
            f._checkBox2.Checked = True
            Assert.False(f._checkBox4.Checked)
        End Using
    End Sub

    ' Form4 (as Form1.OpenDetailForm creates it) takes dragged text only, and ignores a drop
    ' while its Load has not read the trade settings (past the gate, a drop of plain text reads
    ' the payment settings' first row, which would throw here).
    <Fact>
    Public Sub Form4AcceptsDraggedTextAndIgnoresADropBeforeItsSettingsAreRead()
        Using f As New Form4()
            Dim text As New DragEventArgs(New DataObject("abc"), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
            FormEvents.Raise(f.MainPanel, "OnDragEnter", text)
            Assert.Equal(DragDropEffects.Copy, text.Effect)
            Dim other As New DragEventArgs(New DataObject(DataFormats.Bitmap, New Bitmap(1, 1)), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
            FormEvents.Raise(f.MainPanel, "OnDragEnter", other)
            Assert.Equal(DragDropEffects.None, other.Effect)
            FormEvents.Raise(f.MainPanel, "OnDragDrop", text)
            Assert.Equal(0, f.DataSetInstance.GetMessageTable().Rows.Count)
        End Using
    End Sub

    ' Stores shipping kinds (pairs of kind and postage) through the program's adapter.
    Private Shared Sub AddShippingKinds(ByVal ParamArray pairs() As String)
        Dim table As DataTable = New GarvetecDatasDataSet().GetAnswerTable()
        For k As Integer = 0 To pairs.Length - 1 Step 2
            Dim row As DataRow = table.NewRow()
            row(1) = pairs(k)
            row(2) = pairs(k + 1)
            table.Rows.Add(row)
        Next
        Call New ShipmentTypeTableAdapter().Update(table)
    End Sub

    ' A trade in progress, as Form1's Load would give it, with its postage.
    Private Shared Function AddTrade(ByVal f1 As Form1, ByVal postage As Object) As DataRow
        Dim table As DataTable = f1.GarvetecDatas.GetMessageTable()
        Dim row As DataRow = table.NewRow()
        row(0) = 1
        row(StringTable.GetString(1992178974)) = postage
        table.Rows.Add(row)
        BindFields(f1, f1.ComboBox1, f1.TextBox4)
        Return row
    End Function

    ' Bound fields of a form that is not shown join their rows once their handles and the
    ' form's binding context exist.
    Private Shared Sub BindFields(ByVal f As Form, ByVal ParamArray fields() As Control)
        For Each field As Control In fields
            Dim h As IntPtr = field.Handle
        Next
        Dim context As BindingContext = f.BindingContext
    End Sub

    ' Types the text into a bound box and leaves it, so its binding writes the text to its row.
    Private Shared Sub TypeInto(ByVal box As Control, ByVal text As String)
        box.Text = text
        FormEvents.Raise(box, "OnValidating", New CancelEventArgs())
    End Sub

    Private Shared Sub DoubleClickRow(ByVal f As Form10, ByVal row As Integer)
        Dim cell As Rectangle = f.DataGridView1.GetCellDisplayRectangle(1, row, False)
        FormEvents.Raise(f.DataGridView1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, cell.X + 2, cell.Y + 2, 0))
    End Sub

    ' Form3 with the settings rows its Load fills from the database (its Load stops at a fill
    ' whose SQL is hidden, before these).
    Private Shared Function NewForm3WithSettings() As Form3
        Dim seed As New GarvetecDatasDataSet()
        seed.GetTransferTable().Rows.Add(1)
        Call New OtherSettingsTableAdapter().Update(seed.GetTransferTable())
        seed.GetVoteTable().Rows.Add(1)
        Call New OptionTableAdapter().UpdateData(seed.GetVoteTable())
        Dim f As New Form3()
        f._otherSettingsTableAdapter.Fill(f._garvetecDatasDataSet.GetTransferTable())
        f.RecordStore.Fill21(f._garvetecDatasDataSet.GetVoteTable())
        BindFields(f, f.PhoneBox, f.EmailBox, f.EighthTextBox)
        Return f
    End Function
End Class
