' Shows one record chosen on the main form, plus a history list built from rows that share its key
' in other tables. On load, LoadDetails copies cells from the selected row of Form1.DataGridView1
' into the text, mask and check boxes, and shows or hides a picture. It then uses the key held in
' TextBoxSlot22 to find one row each in the report and session tables, and adds one list item per
' filled numbered column. Clicking an item reuses that key and the item's position to read the
' same-numbered column from the log and session tables, and shows the log text in TextBoxSlot05.
' The two fields pass the row index and the key between these steps, and the click handler relies
' on the list having been filled in column order.
Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Untyped fields hold Object values under late binding: _loadStateA holds the grid row index
    ''' taken from Form1 on load, and _loadStateB holds the key text, which both handlers reread
    ''' from TextBoxSlot22 before use.
    ''' </summary>
    Dim _loadStateA, _loadStateB

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Fills the form from row _loadStateA of Form1.DataGridView1, sets the badge, then builds
    ''' the history list from the 完了ナビC and 完了ナビD rows that match the key in TextBoxSlot22.
    ''' </summary>
    Private Sub LoadDetails(ByVal e As Object, ByVal e2 As System.EventArgs) Handles MyBase.Load
        ' The row index is captured once, and every cell read below passes it through CInt, so a
        ' non-numeric or out-of-range value throws on the first read, which no Try covers.
        _loadStateA = Form1.Dgv2RowSelecetIndex

        ' Each field is read by a column name from StringTable and converted with Value.ToString,
        ' so a missing column or a cell whose Value is Nothing throws and stops the rest of the
        ' load.
        Me.MaskedTextBoxSlot10.Text = Form1.DataGridView1(StringTable.GetString(1992070874), CInt(_loadStateA)).Value.ToString
        Me.MaskedTextBoxSlot11.Text = Form1.DataGridView1(StringTable.GetString(1992070811), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot27.Text = Form1.DataGridView1(StringTable.GetString(1992070917), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot17.Text = Form1.DataGridView1(StringTable.GetString(1992071108), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot16.Text = Form1.DataGridView1(StringTable.GetString(1992071088), CInt(_loadStateA)).Value.ToString
        Me.MaskedTextBoxSlot09.Text = Form1.DataGridView1(StringTable.GetString(1992091761), CInt(_loadStateA)).Value.ToString
        Me.MaskedTextBoxSlot08.Text = Form1.DataGridView1(StringTable.GetString(1992091691), CInt(_loadStateA)).Value.ToString
        Me.MaskedTextBoxSlot07.Text = Form1.DataGridView1(StringTable.GetString(1992091853), CInt(_loadStateA)).Value.ToString
        Me.MaskedTextBoxSlot06.Text = Form1.DataGridView1(StringTable.GetString(1992091879), CInt(_loadStateA)).Value.ToString
        Me.MaskedTextBoxSlot05.Text = Form1.DataGridView1(StringTable.GetString(1992091801), CInt(_loadStateA)).Value.ToString
        Me.MaskedTextBoxSlot04.Text = Form1.DataGridView1(StringTable.GetString(1992091827), CInt(_loadStateA)).Value.ToString
        Me.MaskedTextBoxSlot03.Text = Form1.DataGridView1(StringTable.GetString(1992091989), CInt(_loadStateA)).Value.ToString
        Me.MaskedTextBoxSlot02.Text = Form1.DataGridView1(StringTable.GetString(1992091919), CInt(_loadStateA)).Value.ToString
        Me.MaskedTextBoxSlot01.Text = Form1.DataGridView1(StringTable.GetString(1992091937), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot28.Text = Form1.DataGridView1(StringTable.GetString(1992092123), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot18.Text = Form1.DataGridView1(StringTable.GetString(1992092253), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot26.Text = Form1.DataGridView1(StringTable.GetString(1992092178), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot19.Text = Form1.DataGridView1(StringTable.GetString(1992092375), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot32.Text = Form1.DataGridView1(StringTable.GetString(1992092927), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot13.Text = Form1.DataGridView1(StringTable.GetString(1992092860), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot14.Text = Form1.DataGridView1(StringTable.GetString(1992093041), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot12.Text = Form1.DataGridView1(StringTable.GetString(1992092978), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot15.Text = Form1.DataGridView1(StringTable.GetString(1992039500), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot20.Text = Form1.DataGridView1(StringTable.GetString(1992093097), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot02.Text = Form1.DataGridView1(StringTable.GetString(1992093290), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot21.Text = Form1.DataGridView1(StringTable.GetString(1992093227), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot24.Text = Form1.DataGridView1(StringTable.GetString(1992093416), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot25.Text = Form1.DataGridView1(StringTable.GetString(1992093359), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot10.Text = Form1.DataGridView1(StringTable.GetString(1992093544), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot08.Text = Form1.DataGridView1(StringTable.GetString(1992093485), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot11.Text = Form1.DataGridView1(StringTable.GetString(1992093666), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot09.Text = Form1.DataGridView1(StringTable.GetString(1992093607), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot07.Text = Form1.DataGridView1(StringTable.GetString(1992089700), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot03.Text = Form1.DataGridView1(StringTable.GetString(1992089657), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot06.Text = Form1.DataGridView1(StringTable.GetString(1992089854), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot04.Text = Form1.DataGridView1(StringTable.GetString(1992089750), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot01.Text = Form1.DataGridView1(StringTable.GetString(1992089934), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot31.Text = Form1.DataGridView1(StringTable.GetString(1992089958), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot30.Text = Form1.DataGridView1(StringTable.GetString(1992089886), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot29.Text = Form1.DataGridView1(StringTable.GetString(1992089910), CInt(_loadStateA)).Value.ToString
        Me.TextBoxSlot23.Text = Form1.DataGridView1(StringTable.GetString(1992090255), CInt(_loadStateA)).Value.ToString

        ' A check box is only ever set to True on a match and never cleared here, so it keeps its
        ' designer state when the cell differs; the comparison is late-bound between the cell's
        ' Object value and a string.
        If (Form1.DataGridView1(StringTable.GetString(1992090539), CInt(_loadStateA)).Value = StringTable.GetString(1992043723)) Then
            Me.CheckBoxSlot01.Checked = True
        End If
        If (Form1.DataGridView1(StringTable.GetString(1992090734), CInt(_loadStateA)).Value = StringTable.GetString(1992043723)) Then
            Me.CheckBoxSlot02.Checked = True
        End If
        If (Form1.DataGridView1(StringTable.GetString(1992090669), CInt(_loadStateA)).Value = StringTable.GetString(1992043723)) Then
            Me.CheckBoxSlot03.Checked = True
        End If
        If (Form1.DataGridView1(StringTable.GetString(1992090860), CInt(_loadStateA)).Value = StringTable.GetString(1992043723)) Then
            Me.CheckBoxSlot04.Checked = True
        End If
        If (Form1.DataGridView1(StringTable.GetString(1992090797), CInt(_loadStateA)).Value = StringTable.GetString(1992043723)) Then
            Me.CheckBoxSlot05.Checked = True
        End If

        ' The picture shows only when the cell text equals the given string; a failed image load
        ' or a bad column hides the box instead of ending the load, and the Bitmap copy lets Using
        ' dispose the file image right away.
        Try
            If (Form1.DataGridView1(StringTable.GetString(1992090173), CInt(_loadStateA)).Value.ToString = StringTable.GetString(1992219768)) Then
                Using fileImage As Image = Image.FromFile(StringTable.GetString(1992041699))
                    Me.PictureBoxSlot01.Image = New Bitmap(fileImage)
                End Using
            Else
                Me.PictureBoxSlot01.Visible = False
            End If
        Catch ex As Exception
            Me.PictureBoxSlot01.Visible = False
        End Try

        '==============================================================================

        _loadStateB = Me.TextBoxSlot22.Text

        Dim indexRow
        Try
            ' The Select filter appends the key with single quotes doubled, so a quote in the key
            ' cannot end the filter's string literal; when nothing matches, rowsr(0) throws and
            ' the sub exits before any history is built.
            Dim rowsr() As DataRow = Form1.GarvetecDatas.GetReportTable().Select(StringTable.GetString(1992041660) + _loadStateB.ToString.Replace("'", "''") + "'")
            indexRow = Form1.GarvetecDatas.GetReportTable().Rows.IndexOf(rowsr(0))
        Catch ex As Exception
            Exit Sub
        End Try
        '============================================================================================================================


        Dim indexRow2
        Try
            ' The session table must also hold a row with this key, or the sub exits and the list
            ' stays empty.
            Dim rowsa() As DataRow = Form1.GarvetecDatas.GetSessionTable().Select(StringTable.GetString(1992041660) + _loadStateB.ToString.Replace("'", "''") + "'")
            indexRow2 = Form1.GarvetecDatas.GetSessionTable().Rows.IndexOf(rowsa(0))
        Catch ex As Exception
            Exit Sub
        End Try

        Dim value As String = String.Empty
        Dim first As Integer = 0
        Dim second As Integer = 0

        ' loopOffset counts the filled numbered columns "1", "2", … of the report row, up to 30,
        ' stopping at the first empty one; for example, columns 1 to 3 filled and 4 empty gives 3,
        ' and an exception keeps whatever count was reached.
        Dim loopOffset As Integer = 0
        '==================================================================================
        Try
            Dim d1 As String
            For d As Integer = 1 To 30
                d1 = Form1.GarvetecDatas.GetReportTable().Rows(indexRow).Item(d.ToString)
                If (d1 = String.Empty) Then
                    Exit For
                End If
                loopOffset += 1
            Next
        Catch ex As Exception

        End Try

        '======================================================================================
        For t As Integer = 1 To loopOffset
            ' The session cell is cut at the first three separators: num1 is the text before the
            ' first, num2 lies between the first and second, and num3 between the second and
            ' third. For example, separators at positions 3, 6 and 10 give chars 0–2, 4–5 and 7–9.
            ' With fewer than three separators, IndexOf returns -1 and Substring throws, and this
            ' loop has no Try.
            value = Form1.GarvetecDatas.GetSessionTable().Rows(indexRow2).Item(t.ToString)
            first = value.IndexOf(StringTable.GetString(1992033494), 0)
            Dim num1 As String = value.Substring(0, first)
            second = value.IndexOf(StringTable.GetString(1992033494), first + 1)
            Dim num2 As String = value.Substring(first + 1, (second - first - 1))
            first = value.IndexOf(StringTable.GetString(1992033494), second + 1)
            Dim num3 As String = value.Substring(second + 1, (first - second - 1))

            ' Only the first character of num1 decides the status text chosen below, so an empty
            ' num1 throws here.
            Dim num4 As String = num1.Substring(0, 1)

            Dim lvi As New ListViewItem

            Dim sTextLeft As String = StringTable.GetString(1992047164)

            ' Image index 0 marks rows whose num2 equals the user id held on Form1; other rows get
            ' 1, raised to 2 when the report row's cell in the same column equals the given
            ' string, and 2 later gives a yellow background.
            If (num2 = Form1.YahooUserId) Then
                lvi.ImageIndex = 0
            Else
                lvi.ImageIndex = 1
                sTextLeft = StringTable.GetString(1992219768)
                If (Form1.GarvetecDatas.GetReportTable().Rows(indexRow).Item(t.ToString) = StringTable.GetString(1992219768)) Then
                    lvi.ImageIndex = 2
                End If
            End If

            ' The code character is swapped for a display text from StringTable; one code maps to
            ' different texts depending on whether num2 is the current user id, and a character
            ' matching no branch is shown as is.
            If (num4 = StringTable.GetString(1992033509)) Then
                num4 = StringTable.GetString(1992033532)
            Else

                If (num4 = StringTable.GetString(1992033419)) Then
                    num4 = StringTable.GetString(1992033410)
                Else
                    If (num4 = StringTable.GetString(1992033433) And num2 <> Form1.YahooUserId) Then
                        num4 = StringTable.GetString(1992033424)
                    Else
                        If (num4 = StringTable.GetString(1992033433) And num2 = Form1.YahooUserId) Then
                            num4 = StringTable.GetString(1992033455)
                        Else
                            If (num4 = StringTable.GetString(1992033446)) Then
                                num4 = StringTable.GetString(1992033469)
                            End If
                        End If
                    End If
                End If
            End If

            ' The item's own text is left empty, so num3 and num4 appear as the first two
            ' subitems, in the second and third columns.
            lvi.SubItems.Add(num3)
            lvi.SubItems.Add(num4)

            If (lvi.ImageIndex = 2) Then
                ' Items are added in order t = 1 to loopOffset, so list index i always stands for
                ' column i + 1, which OnContactSelected relies on.
                Me.ListViewSlot01.Items.Add(lvi).BackColor = Color.Yellow
            Else
                Me.ListViewSlot01.Items.Add(lvi)
            End If

        Next


    End Sub

    ''' <summary>
    ''' Handles clicks on the history list by mapping the focused item's position back to a numbered
    ''' column in the log and session tables.
    ''' </summary>
    Private Sub OnContactSelected(ByVal e As Object, ByVal e2 As System.EventArgs) Handles ListViewSlot01.Click

        Dim myView As ListView
        myView = DirectCast(e, ListView)

        ' Position comes from FocusedItem, and adding 1 turns it into the column name, matching
        ' the order LoadDetails used.
        Dim selectedImg As Int32 = myView.FocusedItem.Index
        Dim numOfLanguage As Int32 = Me.ListViewSlot01.SelectedItems.Item(0).ImageIndex

        _loadStateB = Me.TextBoxSlot22.Text

        Dim indexRowv
        Try
            ' The same quote-doubled key filter is run on the log table; with no match the sub
            ' exits and TextBoxSlot05 keeps its text.
            Dim rowsv() As DataRow = Form1.GarvetecDatas.GetLogTable().Select(StringTable.GetString(1992041660) + _loadStateB.ToString.Replace("'", "''") + "'")
            indexRowv = Form1.GarvetecDatas.GetLogTable().Rows.IndexOf(rowsv(0))
        Catch ex As Exception
            Exit Sub
        End Try

        Dim indexRow
        Try
            Dim rowsb() As DataRow = Form1.GarvetecDatas.GetSessionTable().Select(StringTable.GetString(1992041660) + _loadStateB.ToString.Replace("'", "''") + "'")
            indexRow = Form1.GarvetecDatas.GetSessionTable().Rows.IndexOf(rowsb(0))
        Catch ex As Exception
            Exit Sub
        End Try

        ' Both cells are read late-bound from the column named by position + 1, so a position past
        ' the table's columns throws, and no Try covers it.
        Dim g = Form1.GarvetecDatas.GetLogTable().Rows(indexRowv).Item((selectedImg + 1).ToString)
        Dim num = Form1.GarvetecDatas.GetSessionTable().Rows(indexRow).Item((selectedImg + 1).ToString)

        ' CallByName calls methods by names taken from StringTable at runtime; a name the value's
        ' type lacks raises MissingMemberException.
        Dim idx = CallByName(num, StringTable.GetString(1992040629), CallType.Method, StringTable.GetString(1992033494), 0)

        num = CallByName(num, StringTable.GetString(1992044784), CallType.Method, 0, idx)

        ' The log value is passed through a third method named at runtime, with two string
        ' arguments, before being shown.
        g = CallByName(g, StringTable.GetString(1992047730), CallType.Method, StringTable.GetString(1992044173), StringTable.GetString(1992085681))

        ' g is an Object, so this assignment relies on late-bound conversion to String.
        Me.TextBoxSlot05.Text = g

    End Sub

End Class
