' Handles input for the form's text boxes. Drag-and-drop handlers add dropped text, mostly with
' commas and periods removed. TextChanged handlers normalize and hyphenate numbers, KeyPress
' handlers filter keystrokes, and three handlers recompute a total into TextBox22 from the grid
' row indexed by dgvid. After changing a box's text, each handler calls WriteValue on its Text
' binding so the bound source gets the value at once. Text assignments raise TextChanged, so
' handlers chain: setting TextBox2 inside RecalculateAmountTotal runs RecalculateAmountTotalPlain
' before the outer handler writes its own total.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports Microsoft.Office.Interop.Excel
Imports System.Text.RegularExpressions

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends rather than replaces, so repeated drops accumulate. WriteValue pushes the combined
    ''' text to the bound source immediately instead of waiting for validation.
    ''' </summary>
    Private Sub OnDropAppendText(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox4.DragDrop
        TextBox4.Text += e.Data.GetData(GetType(System.String))
        TextBox4.DataBindings.Item("Text").WriteValue()
    End Sub

    ''' <summary>
    ''' Without Effect set to Copy the drop is refused and DragDrop never fires; data that is not
    ''' text leaves Effect at None.
    ''' </summary>
    Private Sub OnDragEnterAcceptText(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox71.DragEnter
        If e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other drop handlers, this one replaces the text and converts full-width
    ''' characters to half-width before dropping commas and periods. The assignment also raises
    ''' TextChanged, so OnCleanTextChanged then removes hyphens.
    ''' </summary>
    Private Sub OnDropStripDashes(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox71.DragDrop
        Dim dt As String = CStr(e.Data.GetData(GetType(System.String)))
        dt = StrConv(dt, VbStrConv.Narrow)
        TextBox71.Text = dt.Replace(",", String.Empty).Replace(".", String.Empty)
        TextBox71.DataBindings.Item("Text").WriteValue()
    End Sub

    Private Sub OnDragEnterCheckText(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
        If e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Appends the dropped text to TextBox5 unchanged, in the same way TextBox4's handler does.
    ''' </summary>
    Private Sub OnDropJoinText(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
        TextBox5.Text += e.Data.GetData(GetType(System.String))
        TextBox5.DataBindings.Item("Text").WriteValue()
    End Sub

    Private Sub OnDragEnterVerifyText(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SearchBox3.DragEnter
        If e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' GetData returns Object, so Replace is a late-bound call on the dropped string. No width
    ''' conversion is done here, so full-width commas or periods stay in.
    ''' </summary>
    Private Sub OnDropConcatFormatted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SearchBox3.DragDrop
        SearchBox3.Text += e.Data.GetData(GetType(System.String)).Replace(",", String.Empty).Replace(".", String.Empty)
        SearchBox3.DataBindings.Item("Text").WriteValue()
    End Sub

    Private Sub OnDragEnterTestText(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NameBox.DragEnter
        If e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub OnDropConcatMasked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NameBox.DragDrop
        NameBox.Text += e.Data.GetData(GetType(System.String)).Replace(",", String.Empty).Replace(".", String.Empty)
        NameBox.DataBindings.Item("Text").WriteValue()
    End Sub

    Private Sub OnDragEnterProbeText(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles EmailBox.DragEnter
        If e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub OnDropConcatPadded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles EmailBox.DragDrop
        EmailBox.Text += e.Data.GetData(GetType(System.String)).Replace(",", String.Empty).Replace(".", String.Empty)
        EmailBox.DataBindings.Item("Text").WriteValue()
    End Sub

    Private Sub OnDragEnterScanText(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PhoneBox.DragEnter
        If e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub OnDropConcatBracketed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PhoneBox.DragDrop
        PhoneBox.Text += e.Data.GetData(GetType(System.String)).Replace(",", String.Empty).Replace(".", String.Empty)
        PhoneBox.DataBindings.Item("Text").WriteValue()
    End Sub

    Private Sub OnDragEnterReviewText(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles AddressBox.DragEnter
        If e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub OnDropConcatQuoted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles AddressBox.DragDrop
        AddressBox.Text += e.Data.GetData(GetType(System.String)).Replace(",", String.Empty).Replace(".", String.Empty)
        AddressBox.DataBindings.Item("Text").WriteValue()
    End Sub

    Private Sub OnDragEnterInspectText(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NotesBox.DragEnter
        If e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub OnDropConcatTrimmed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NotesBox.DragDrop
        NotesBox.Text += e.Data.GetData(GetType(System.String)).Replace(",", String.Empty).Replace(".", String.Empty)
        NotesBox.DataBindings.Item("Text").WriteValue()
    End Sub

    ''' <summary>
    ''' Formats a 7-character entry as 3-4 with a hyphen, e.g. typing the seventh digit of 1234567
    ''' gives 123-4567.
    ''' </summary>
    Private Sub OnPhoneTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.TextChanged

        Dim inputText As String = TextBox54.Text
        ' Hyphens are stripped first, so an already formatted value comes back as bare digits.
        ' This keeps the result stable when the handler's own Text assignment raises TextChanged
        ' again.
        inputText = StrConv(inputText, VbStrConv.Narrow).Replace("-", String.Empty).Replace(",", String.Empty).Replace(".", String.Empty)
        Dim pattern As String = "[ァ-ヶ|ー]"
        ' Removes katakana in the ァ–ヶ range and the prolonged sound mark; inside brackets | is a
        ' literal, so it is removed too. Only the length test and the 7-character result use this
        ' reduced string.
        Dim nnn As String = Regex.Replace(inputText, pattern, String.Empty)
        Dim leng1 As Integer = nnn.Length
        Dim ppp As String
        Dim qqq As String
        ' Any other length writes back inputText with hyphens removed, so adding an eighth digit
        ' to 123-4567 gives 12345678.
        If leng1 = 7 Then
            ppp = nnn.Substring(0, 3)
            qqq = nnn.Substring(3, 4)
            inputText = ppp + "-" + qqq
        End If
        TextBox54.Text = inputText
        TextBox54.DataBindings.Item("Text").WriteValue()
        ' Reassigning Text moves the caret to the start, so it is put back at the end to let
        ' typing continue.
        TextBox54.SelectionStart = TextBox54.Text.Length
    End Sub

    Private Sub OnPhoneLongTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        Dim inputText As String = TextBox15.Text
        inputText = StrConv(inputText, VbStrConv.Narrow).Replace("-", String.Empty).Replace(",", String.Empty).Replace(".", String.Empty)
        Dim pattern As String = "[ァ-ヶ|ー]"
        Dim nnn As String = Regex.Replace(inputText, pattern, String.Empty)
        Dim leng1 As Integer = nnn.Length
        Dim ppp As String
        Dim qqq As String
        Dim rrr As String
        ' 11 characters split 3-4-4, e.g. 09012345678 becomes 090-1234-5678; other lengths stay
        ' without hyphens.
        If leng1 = 11 Then
            ppp = nnn.Substring(0, 3)
            qqq = nnn.Substring(3, 4)
            rrr = nnn.Substring(7, 4)
            inputText = ppp + "-" + qqq + "-" + rrr
        End If
        TextBox15.Text = inputText
        TextBox15.DataBindings.Item("Text").WriteValue()
        TextBox15.SelectionStart = TextBox15.Text.Length
    End Sub

    Private Sub OnCleanTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox71.TextChanged

        Dim inputText As String = TextBox71.Text
        inputText = StrConv(inputText, VbStrConv.Narrow).Replace("-", String.Empty).Replace(",", String.Empty).Replace(".", String.Empty)
        ' Covers typed or pasted text as well as drops. The string written back is already clean,
        ' so a repeat pass through this handler changes nothing.
        TextBox71.Text = inputText
        TextBox71.DataBindings.Item("Text").WriteValue()
    End Sub

    Private Sub OnDigitsOnlyKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox03.KeyPress
        Dim isKeyError As Integer
        ' AndAlso binds tighter than OrElse, so the test reads (0 to 9) or Backspace. The Integer
        ' flag is then tested as a Boolean, where any nonzero value is True.
        If e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c OrElse e.KeyChar = ChrW(Keys.Back) Then
            isKeyError = 0
        Else
            isKeyError = 1
        End If
        If isKeyError Then
            e.Handled = True
        End If
    End Sub

    Private Sub OnByteLimitKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox54.KeyPress
        Dim isKeyError As Integer
        ' While Ctrl is held every character passes, which lets the control characters of
        ' shortcuts such as Ctrl+V through.
        If e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c OrElse e.KeyChar = ChrW(Keys.Back) OrElse e.KeyChar = "-" OrElse
            (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            isKeyError = 0
        Else
            isKeyError = 1
        End If
        If isKeyError Then
            e.Handled = True
        End If
        Dim moji As String
        moji = sender.Text
        Dim byteLen As Integer
        ' Counts the Shift_JIS bytes of the text before this key is added: half-width characters
        ' count 1 and full-width 2. At 8 or more bytes (123-4567 is exactly 8), only Backspace is
        ' accepted, overriding the check above for digits and Ctrl keys, even when a selection
        ' would be replaced.
        byteLen = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(moji)
        ''8バイトの場合
        If (byteLen >= 8) Then
            '8バイト以上の文字が入力されていた場合

            'Backspaceが押されたのなら、入力を受け付ける。
            If e.KeyChar = ChrW(Keys.Back) Then
                e.Handled = False
            Else
                'それ以外の時は、入力を受け付けない。
                e.Handled = True
            End If
        End If

    End Sub

    Private Sub OnDigitsDotKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox15.KeyPress
        Dim isKeyError As Integer
        ' Same filter as TextBox54's but without the byte limit, so a hyphenated 11-digit number
        ' fits.
        If e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c OrElse e.KeyChar = ChrW(Keys.Back) OrElse e.KeyChar = "-" OrElse
        (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            isKeyError = 0
        Else
            isKeyError = 1
        End If
        If isKeyError Then
            e.Handled = True
        End If
    End Sub

    Private Sub OnClearZeroDigitsKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        ' 変動 is the placeholder RecalculateAmountTotal writes when Store is 0, so any key clears
        ' it first. Clearing raises TextChanged, and RecalculateAmountTotalPlain puts 0 back into
        ' an empty box when the grid has rows. The typed digit then lands after it, e.g. 05, which
        ' CInt reads as 5.
        If TextBox2.Text = "変動" Then
            TextBox2.Text = String.Empty
        End If
        Dim isKeyError As Integer
        If e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c OrElse e.KeyChar = ChrW(Keys.Back) Then
            isKeyError = 0
        Else
            isKeyError = 1
        End If
        If isKeyError Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' This and the previous handler both handle TextBox2.KeyPress. Each one only ever sets Handled
    ''' to True, so a key gets through only when both allow it.
    ''' </summary>
    Private Sub OnClearZeroDigitsDotKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If TextBox2.Text = "変動" Then
            TextBox2.Text = String.Empty
        End If
        Dim isKeyError As Integer
        If e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c OrElse e.KeyChar = ChrW(Keys.Back) OrElse e.KeyChar = "-" Then
            isKeyError = 0
        Else
            isKeyError = 1
        End If
        If isKeyError Then
            e.Handled = True
        End If
    End Sub

    Private Sub OnConditionalDigitsKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SearchBox3.KeyPress
        ' Limits input to digits and Backspace only when column 表示項目51 of the first row reads 数値;
        ' any other value accepts every key. The table is read on each keystroke and must have at
        ' least one row.
        If GarvetecDatas.GetImageTable().Rows(0)("表示項目51") = "数値" Then
            If e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c OrElse e.KeyChar = ChrW(Keys.Back) Then

            Else
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub OnSecondaryDigitsKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NameBox.KeyPress
        If GarvetecDatas.GetImageTable().Rows(0)("表示項目52") = "数値" Then
            If e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c OrElse e.KeyChar = ChrW(Keys.Back) Then

            Else
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub OnTertiaryDigitsKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EmailBox.KeyPress
        If GarvetecDatas.GetImageTable().Rows(0)("表示項目53") = "数値" Then
            If e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c OrElse e.KeyChar = ChrW(Keys.Back) Then

            Else
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub OnQuaternaryDigitsKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PhoneBox.KeyPress
        If GarvetecDatas.GetImageTable().Rows(0)("表示項目54") = "数値" Then
            If e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c OrElse e.KeyChar = ChrW(Keys.Back) Then

            Else
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub OnQuinaryDigitsKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AddressBox.KeyPress
        If GarvetecDatas.GetImageTable().Rows(0)("表示項目55") = "数値" Then
            If e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c OrElse e.KeyChar = ChrW(Keys.Back) Then

            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub OnClearZeroConditionalKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NotesBox.KeyPress
        If NotesBox.Text = "変動" Then
            NotesBox.Text = String.Empty
        End If
        ' Same conditional filter, keyed on 表示項目16 rather than a number from the 51–55 run used by
        ' the other boxes.
        If GarvetecDatas.GetImageTable().Rows(0)("表示項目16") = "数値" Then
            If e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c OrElse e.KeyChar = ChrW(Keys.Back) Then

            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub RecalculateAmountTotal(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox03.TextChanged
        ' With no grid rows nothing is computed, because every input below is read from row dgvid.
        If ItemsGrid.RowCount = 0 Then

        Else

            Dim Q1 As Integer
            Dim Q2 As Integer
            Dim Q3 As Integer
            Dim Q4 As Integer
            Dim Q5 As Integer
            Dim Q6 As Integer
            Dim Q7 As Integer
            Dim taxDec As Decimal
            Dim i As Integer = 0

            If TextBox03.Text = String.Empty Then
                ' Assigning 0 raises TextChanged again, so this handler runs once more with "0";
                ' the outer call carries on with i still 0.
                TextBox03.Text = 0
            Else
                i = CInt(TextBox03.Text)
                TextBox03.SelectionStart = TextBox03.Text.Length

            End If
            ' Each cell must hold text that parses as an Integer, or Parse throws.
            Q1 = Integer.Parse(CStr(ItemsGrid.Item(11, CInt(dgvid)).Value))
            Q7 = i
            Q2 = Integer.Parse(CStr(ItemsGrid.Item(10, CInt(dgvid)).Value))
            Q3 = Integer.Parse(CStr(ItemsGrid.Item(12, CInt(dgvid)).Value))

            ' Adds StepValues entries 1 through 6; entry 0 is not included.
            For Q5 = 1 To 6
                Q6 = Q6 + StepValues(Q5)
            Next

            Q4 = 0
            ' The value in MaskedTextBox01 picks the rate: below CountryTAXDate uses CountryTAX,
            ' otherwise CountryTAXNew.
            If MaskedTextBox01.Text < CountryTAXDate Then
                taxDec = CountryTAX
            Else
                taxDec = CountryTAXNew
            End If
            ' Store sets how tax is rounded into TextBox2. With column 11 = 1001, TextBox03 = 3
            ' and a rate of 0.1, the product 300.3 gives 300 for mode 1 and 301 for mode 2. A
            ' Store outside 0 to 3 leaves TextBox2 unchanged. Setting TextBox2 runs
            ' RecalculateAmountTotalPlain first, and its TextBox22 result is overwritten below.
            If Store = 1 Then
                TextBox2.Text = Math.Floor(Q1 * Q7 * taxDec)   '切り捨て
            ElseIf Store = 2 Then
                TextBox2.Text = Math.Ceiling(Q1 * Q7 * taxDec)   '切り上げ
            ElseIf Store = 3 Then
                TextBox2.Text = Form4.ToHalfAdjust(Q1 * Q7 * taxDec, 2)   '四捨五入
            ElseIf Store = 0 Then
                TextBox2.Text = "変動"   '切り捨てなし
            End If

            ' With 変動 the tax term Q4 stays 0; otherwise the shown tax is rounded to a whole
            ' number by ToHalfAdjust with 0 digits.
            If TextBox2.Text <> "変動" Then
                Q4 = CInt(Form4.ToHalfAdjust(CDbl(TextBox2.Text), 0))
            End If

            ' When checked, the tax is added: in the example, 1001 × 3 + 300 + columns 10 and 12 +
            ' the step sum; unchecked leaves out the 300. Integer products beyond the Integer
            ' range raise OverflowException.
            If Me.AutoRefreshCheck.Checked = True Then
                TextBox22.Text = Q1 * Q7 + Q4 + Q2 + Q3 + Q6
            Else
                TextBox22.Text = Q1 * Q7 + Q2 + Q3 + Q6
            End If
            ' All three boxes are written back, so the source gets the zero fill, the tax and the
            ' total together.
            TextBox03.DataBindings.Item("Text").WriteValue()
            TextBox2.DataBindings.Item("Text").WriteValue()
            TextBox22.DataBindings.Item("Text").WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Column 11 is multiplied by column 1, and the value typed in TextBox2 is added. Column 2 is
    ''' added only when AutoRefreshCheck is on.
    ''' </summary>
    Private Sub RecalculateAmountTotalPlain(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If ItemsGrid.RowCount = 0 Then

        Else

            Dim Q1 As Integer
            Dim Q2 As Integer
            Dim Q3 As Integer
            Dim Q4 As Integer
            Dim Q5 As Integer
            Dim Q6 As Integer
            Dim Q7 As Integer
            Dim i As Integer = 0

            ' An empty box becomes 0, which raises this handler again. 変動 counts as 0 and is never
            ' passed to CInt, which would throw on it.
            If TextBox2.Text = String.Empty Then
                TextBox2.Text = 0
            ElseIf TextBox2.Text <> "変動" Then
                i = CInt(TextBox2.Text)
                TextBox2.SelectionStart = TextBox2.Text.Length()
            End If
            Q1 = Integer.Parse(CStr(ItemsGrid.Item(11, CInt(dgvid)).Value))
            Q2 = Integer.Parse(CStr(ItemsGrid.Item(1, CInt(dgvid)).Value))
            Q3 = i
            Q4 = Integer.Parse(CStr(ItemsGrid.Item(12, CInt(dgvid)).Value))
            ' Unlike RecalculateAmountTotal, the multiplier comes from column 1 instead of
            ' TextBox03, and the typed TextBox2 value takes the place of column 10. Column 2 is
            ' the optional term rather than the tax.
            Q7 = Integer.Parse(CStr(ItemsGrid.Item(2, CInt(dgvid)).Value))

            For Q5 = 1 To 6
                Q6 = Q6 + StepValues(Q5)
            Next

            ' E.g. column 11 = 1001, column 1 = 3, TextBox2 = 300, column 12 = 0, step sum 0 and
            ' column 2 = 50 give 3353 when checked and 3303 unchecked.
            If Me.AutoRefreshCheck.Checked = True Then
                TextBox22.Text = Q1 * Q2 + Q7 + Q3 + Q4 + Q6
            Else
                TextBox22.Text = Q1 * Q2 + Q3 + Q4 + Q6
            End If

            TextBox2.DataBindings.Item("Text").WriteValue()
            TextBox22.DataBindings.Item("Text").WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Toggling the check box recomputes with column 10 in place of the TextBox2 value. The total
    ''' it leaves differs from the TextBox2 handler's whenever those two values differ.
    ''' </summary>
    Private Sub RecalculateAmountNoDiscount(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoRefreshCheck.CheckedChanged
        If ItemsGrid.RowCount = 0 Then

        Else

            Dim Q1 As Integer
            Dim Q2 As Integer
            Dim Q3 As Integer
            Dim Q4 As Integer
            Dim Q5 As Integer
            Dim Q6 As Integer
            Dim Q7 As Integer

            Q1 = Integer.Parse(CStr(ItemsGrid.Item(11, CInt(dgvid)).Value))
            Q2 = Integer.Parse(CStr(ItemsGrid.Item(1, CInt(dgvid)).Value))
            Q3 = Integer.Parse(CStr(ItemsGrid.Item(10, CInt(dgvid)).Value))
            Q4 = Integer.Parse(CStr(ItemsGrid.Item(12, CInt(dgvid)).Value))
            Q7 = Integer.Parse(CStr(ItemsGrid.Item(2, CInt(dgvid)).Value))

            For Q5 = 1 To 6
                Q6 = Q6 + StepValues(Q5)
            Next


            If Me.AutoRefreshCheck.Checked = True Then
                TextBox22.Text = Q1 * Q2 + Q7 + Q3 + Q4 + Q6
            Else
                TextBox22.Text = Q1 * Q2 + Q3 + Q4 + Q6
            End If

            ' Only TextBox22 is written back; TextBox2 and TextBox03 are not changed here.
            TextBox22.DataBindings.Item("Text").WriteValue()
        End If
    End Sub

End Class
