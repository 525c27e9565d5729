' Exports the rows of Form1.ItemsGrid that pass this form's filters as one text file, and the four
' buttons share a single Click handler. A property of the clicked button, read late-bound through
' CallByName, picks the mode. The mode decides whether a save dialog is shown or a fixed file is
' written and opened, which header pieces are emitted, and which per-row fields follow a common
' set of columns. The date range from the two masked boxes is checked first; then the header and
' each kept row are joined into one string, which is written in a single call at the end.
' _cachedCount is 1 and Panel1 is visible while the export runs, and ParseResponse shares
' _cachedText with the row loop in two of the modes.
Imports System.IO

Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' sender identifies which button was clicked, and each mode decision below reads the same
    ''' property from it again rather than storing it once. Rejected dates or a cancelled dialog
    ''' jump to endsub without closing the form. Reaching the end, whether the write succeeded or
    ''' failed, closes it.
    ''' </summary>
    Private Sub ExportClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click
        ' Created only in the modes that ask the user for a file name.
        Dim fd As SaveFileDialog
        ' The dates are plain integers taken from the masked text after a fixed string is removed,
        ' so the range test is a numeric comparison of those integers.
        Dim i_begin_date As Integer
        Dim i_end_date As Integer
        Dim s_filter As String = String.Empty
        ' 1-based position of ComboBox1's text within _optionButtons. 0 means no match and selects
        ' the default date column for each row.
        Dim i_elec_name As Integer = 0
        ' chk accumulates the whole file content: the header line first, then one record per kept
        ' row.
        Dim chk As String
        Dim FileName As String
        ' Scratch values for splitting a text field at 25 characters in one mode; they are reset
        ' before each use.
        Dim s_split_source As String
        Dim s_split_head As String
        Dim s_split_tail As String
        Dim s_split_rest As String
        Dim i_split_length As Integer

        ' _cachedCount is 1 while an export is in progress. The validation, cancel and completion
        ' paths each set it back to 0 along with hiding Panel1.
        _cachedCount = 1
        Panel1.Visible = True
        ' SortedColumn is Nothing when the grid has no sort applied, so this line and the next
        ' need the grid to be sorted. The header text becomes part of the suggested file name.
        Dim s_sort_col As String = Form1.ItemsGrid.SortedColumn.HeaderText


        Dim r_sometext As DataGridViewColumn = Form1.ItemsGrid.SortedColumn
        ' The direction is read from the header cell's sort glyph. SortOrder.None matches neither
        ' branch below, so in that case the label is the bare header text.
        Dim s_sort As SortOrder = Form1.ItemsGrid.Columns(r_sometext.Index).HeaderCell.SortGlyphDirection

        If s_sort = SortOrder.Ascending Then
            s_sort_col = s_sort_col + StringTable.GetString(1992039945)
        ElseIf s_sort = SortOrder.Descending Then
            s_sort_col = s_sort_col + StringTable.GetString(1992039943)
        End If


        Try

            ' Integer.Parse throws on empty or non-numeric text left after the fixed string is
            ' removed, and the Catch turns that into the same message as an out-of-range date.
            i_begin_date = Integer.Parse(MaskedTextBox1.Text.Replace(StringTable.GetString(1992043989), String.Empty))
            i_end_date = Integer.Parse(MaskedTextBox2.Text.Replace(StringTable.GetString(1992043989), String.Empty))

            ' Rejects an end before the begin, and either bound below 19900101. Example: begin
            ' 20200301 with end 20200201 fails because the end is smaller. Begin and end both
            ' 20200101 pass, giving a single-value range, since the row test is inclusive at both
            ' ends.
            If i_end_date < i_begin_date Or i_begin_date < 19900101 Or i_end_date < 19900101 Then
                Panel1.Visible = False
                _cachedCount = 0
                MessageBox.Show(StringTable.GetString(1992039955), StringTable.GetString(1992040142))
                ' The jump skips Close at the end, so the form stays open for the user to correct
                ' the dates.
                GoTo endsub
            End If


        Catch ex As Exception
            ' A parse failure is handled exactly like an out-of-range date above.
            Panel1.Visible = False
            _cachedCount = 0
            MessageBox.Show(StringTable.GetString(1992039955), StringTable.GetString(1992040142))
            GoTo endsub
        End Try

        ' All nine entries are compared, so a later equal entry overrides an earlier one, and no
        ' match leaves i_elec_name at 0. Example: text equal to _optionButtons(2) gives 3, which
        ' names the third per-row date column in the loop below.
        For i = 0 To 8 Step 1
            If ComboBox1.Text = _optionButtons(i) Then
                i_elec_name = i + 1
            End If
        Next

        ' Stays empty unless the dialog returns OK or the direct-open mode sets a fixed path just
        ' before writing.
        FileName = String.Empty

        ' The save dialog is shown for every mode except the one that writes to a fixed path and
        ' opens the file afterwards.
        If CallByName(sender, StringTable.GetString(1992047628), CallType.Get) <> StringTable.GetString(1992079059) Then
            fd = New SaveFileDialog
            ' s_filter is assigned only here, so it stays empty in the direct-open mode; that mode
            ' never shows the completion message that uses it.
            s_filter = RadioButton4.Text
            ' The suggested name wraps the sort label built above in fixed text, so it reflects
            ' the grid's current sort column and direction.
            fd.FileName = StringTable.GetString(1992040155) & s_sort_col & StringTable.GetString(1992040168)
            fd.Filter = s_filter & StringTable.GetString(1992040184)

            ' The last export folder is kept in the first row of the currency table, and an empty
            ' value falls back to a fixed default folder. Rows(0) requires that table to hold at
            ' least one row.
            If GarvetecDatasDataSet.GetCurrencyTable().Rows(0).Item(StringTable.GetString(1992215913)) = String.Empty Then
                fd.InitialDirectory = StringTable.GetString(1992032446)
            Else
                fd.InitialDirectory = GarvetecDatasDataSet.GetCurrencyTable().Rows(0).Item(StringTable.GetString(1992215913))
            End If


            fd.Title = StringTable.GetString(1992032437)
            ' With RestoreDirectory False, the dialog does not put the process's current directory
            ' back after closing. The folder to reuse comes from the stored value instead.
            fd.RestoreDirectory = False
            fd.OverwritePrompt = True
            fd.CheckPathExists = True

            If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                FileName = fd.FileName
                ' Writes the chosen folder back to the same row, so the next dialog opens there.
                GarvetecDatasDataSet.GetCurrencyTable().Rows(0).Item(StringTable.GetString(1992215913)) = System.IO.Path.GetDirectoryName(FileName)
            Else
                ' Cancelling ends the handler without writing anything and leaves the form open.
                Panel1.Visible = False
                _cachedCount = 0
                GoTo endsub
            End If
        End If

        ' The header line is built first: fixed pieces shared by all modes, then a mode-specific
        ' group, then six names from the auction table, and then the record terminator.
        chk = String.Empty
        chk = chk + StringTable.GetString(1992040121)
        chk = chk + StringTable.GetString(1992032620)
        chk = chk + StringTable.GetString(1992032640)
        chk = chk + StringTable.GetString(1992032627)
        chk = chk + StringTable.GetString(1992032524)
        chk = chk + StringTable.GetString(1992040264)
        chk = chk + StringTable.GetString(1992040285)
        chk = chk + StringTable.GetString(1992040300)
        chk = chk + StringTable.GetString(1992040307)
        chk = chk + StringTable.GetString(1992040194)
        chk = chk + StringTable.GetString(1992040211)
        chk = chk + StringTable.GetString(1992040236)
        chk = chk + StringTable.GetString(1992040255)
        chk = chk + StringTable.GetString(1992040394)
        chk = chk + StringTable.GetString(1992040409)
        chk = chk + StringTable.GetString(1992040424)
        chk = chk + StringTable.GetString(1992040443)
        chk = chk + StringTable.GetString(1992040330)
        chk = chk + StringTable.GetString(1992040324)
        chk = chk + StringTable.GetString(1992040343)
        chk = chk + StringTable.GetString(1992040358)
        chk = chk + StringTable.GetString(1992040373)
        chk = chk + StringTable.GetString(1992036420)
        chk = chk + StringTable.GetString(1992036459)

        ' The number of header pieces in each mode equals the number of mode-specific fields each
        ' row writes later. The first mode has three flags. The second has six: two split halves
        ' of two text fields plus two flags. Every other mode has four flags.
        If CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992039854) Then
            chk = chk + StringTable.GetString(1992036472)
            chk = chk + StringTable.GetString(1992036365)
            chk = chk + StringTable.GetString(1992036380)
        ElseIf CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992039835) Then
            chk = chk + StringTable.GetString(1992036387)
            chk = chk + StringTable.GetString(1992036412)
            chk = chk + StringTable.GetString(1992036557)
            chk = chk + StringTable.GetString(1992036562)
            chk = chk + StringTable.GetString(1992036583)
            chk = chk + StringTable.GetString(1992036380)
        Else
            chk = chk + StringTable.GetString(1992036488)
            chk = chk + StringTable.GetString(1992036505)
            chk = chk + StringTable.GetString(1992036522)
            chk = chk + StringTable.GetString(1992036517)
        End If

        chk = chk + StringTable.GetString(1992036528)

        chk = chk + StringTable.GetString(1992036679)

        ' Six header names are read from the first row of the auction table, from columns named
        ' with a fixed prefix and the numbers 1 to 6, each followed by the same fixed string. Six
        ' per-row columns are written the same way near the end of each record.
        For i_pgb1 = 1 To 6 Step 1
            chk = chk + (GarvetecDatasDataSet.GetAuctionTable().Rows(0).Item(StringTable.GetString(1992044331) & i_pgb1.ToString) + StringTable.GetString(1992086016))
        Next


        chk = chk + StringTable.GetString(1992179045)
        ' The string appended here also ends every record below. Most text fields have it
        ' replaced, so their content cannot end a record early.
        chk = chk + StringTable.GetString(1992085681)

        ' s_conj holds one of two table strings: the first leaves the row out and the second
        ' writes it. Each row is tested starting from the first value.
        Dim s_conj As String = StringTable.GetString(1992036694)
        ' Rows are visited in the grid's current display order, so the file follows the sort shown
        ' in the grid.
        For irow As Integer = 0 To Form1.ItemsGrid.Rows.Count - 1 Step 1

            Dim iMemberAmount As Object
            Dim iRowData As Int32
            Dim oRowData As Object
            Dim tempdate As Object

            ' When a column was chosen in ComboBox1, its name is built from the 1-based index. A
            ' blank value, or one that isn't a number, becomes 0, which is below any accepted
            ' begin date, so that row is silently excluded. With no choice, the default date
            ' column is used, by the same rule.
            If i_elec_name > 0 Then
                oRowData = CallByName(Form1.ItemsGrid.Item(StringTable.GetString(1992035024) & i_elec_name.ToString & StringTable.GetString(1992041819), irow).Value.ToString, StringTable.GetString(1992047730), CallType.Method, StringTable.GetString(1992043989), String.Empty)
                If oRowData = String.Empty Then
                    iRowData = 0
                Else
                    iRowData = Val(oRowData)
                End If
            Else
                iRowData = Val(CallByName(Form1.ItemsGrid.Item(StringTable.GetString(1992068165), irow).Value.ToString, StringTable.GetString(1992047730), CallType.Method, StringTable.GetString(1992043989), String.Empty))
            End If


            ' Inclusive range test on the integer taken from the row. Example: with the range
            ' 20200101 to 20201231, a row value of 20200615 passes, 20201231 passes, and 0 from a
            ' blank cell fails.
            If i_begin_date <= iRowData And iRowData <= i_end_date Then
                If IsDBNull(TextBox1.Text) Then
                    TextBox1.Text = String.Empty
                End If
                ' With no search text, the date test alone qualifies the row; otherwise the search
                ' cell must also match.
                If TextBox1.Text <> String.Empty Then

                    ' A DBNull search cell is replaced with an empty string, so the late-bound
                    ' call below has a string to work on.
                    If IsDBNull(Form1.ItemsGrid.Item(StringTable.GetString(1992066130), irow).Value) Then
                        tempdate = String.Empty
                    Else
                        tempdate = Form1.ItemsGrid.Item(StringTable.GetString(1992066130), irow).Value
                    End If
                    ' A method named from the string table is called on the cell value with the
                    ' search text, and any result above -1 counts as a match.
                    iMemberAmount = CallByName(tempdate, StringTable.GetString(1992040629), CallType.Method, TextBox1.Text)
                    If iMemberAmount > -1 Then
                        s_conj = StringTable.GetString(1992036716)
                    End If
                Else
                    s_conj = StringTable.GetString(1992036716)
                End If
            End If



            ' Second stage for rows that passed the date and search tests. s_conj is reset to the
            ' leave-out value and set back only if at least one ticked box finds content in its
            ' column. Example: with CheckBox1 and CheckBox3 ticked, a row whose first column is
            ' empty but whose third column holds text is kept. With no box ticked, every row is
            ' dropped.
            If s_conj = StringTable.GetString(1992036716) Then
                s_conj = StringTable.GetString(1992036694)
                If CheckBox1.Checked = True Then
                    ' The empty Then branch means a DBNull cell counts as no match and leaves
                    ' s_conj unchanged.
                    If IsDBNull(Form1.ItemsGrid.Item(StringTable.GetString(1992068399), irow).Value) Then

                    ElseIf Form1.ItemsGrid.Item(StringTable.GetString(1992068399), irow).Value.ToString <> String.Empty Then
                        s_conj = StringTable.GetString(1992036716)
                    End If
                End If
                If CheckBox2.Checked = True Then
                    If IsDBNull(Form1.ItemsGrid.Item(StringTable.GetString(1992068546), irow).Value) Then

                    ElseIf Form1.ItemsGrid.Item(StringTable.GetString(1992068546), irow).Value.ToString <> String.Empty Then
                        s_conj = StringTable.GetString(1992036716)
                    End If
                End If
                If CheckBox3.Checked = True Then
                    If IsDBNull(Form1.ItemsGrid.Item(StringTable.GetString(1992068581), irow).Value) Then

                    ElseIf Form1.ItemsGrid.Item(StringTable.GetString(1992068581), irow).Value.ToString <> String.Empty Then
                        s_conj = StringTable.GetString(1992036716)
                    End If
                End If
                If CheckBox4.Checked = True Then
                    If IsDBNull(Form1.ItemsGrid.Item(StringTable.GetString(1992068504), irow).Value) Then

                    ElseIf Form1.ItemsGrid.Item(StringTable.GetString(1992068504), irow).Value.ToString <> String.Empty Then
                        s_conj = StringTable.GetString(1992036716)
                    End If
                End If
                If CheckBox5.Checked = True Then
                    If IsDBNull(Form1.ItemsGrid.Item(StringTable.GetString(1992068531), irow).Value) Then

                    ElseIf Form1.ItemsGrid.Item(StringTable.GetString(1992068531), irow).Value.ToString <> String.Empty Then
                        s_conj = StringTable.GetString(1992036716)
                    End If
                End If
                If CheckBox6.Checked = True Then
                    If IsDBNull(Form1.ItemsGrid.Item(StringTable.GetString(1992068694), irow).Value) Then

                    ElseIf Form1.ItemsGrid.Item(StringTable.GetString(1992068694), irow).Value.ToString <> String.Empty Then
                        s_conj = StringTable.GetString(1992036716)
                    End If
                End If
                If CheckBox7.Checked = True Then
                    If IsDBNull(Form1.ItemsGrid.Item(StringTable.GetString(1992068617), irow).Value) Then

                    ElseIf Form1.ItemsGrid.Item(StringTable.GetString(1992068617), irow).Value.ToString <> String.Empty Then
                        s_conj = StringTable.GetString(1992036716)
                    End If
                End If
                If CheckBox8.Checked = True Then
                    If IsDBNull(Form1.ItemsGrid.Item(StringTable.GetString(1992068652), irow).Value) Then

                    ElseIf Form1.ItemsGrid.Item(StringTable.GetString(1992068652), irow).Value.ToString <> String.Empty Then
                        s_conj = StringTable.GetString(1992036716)
                    End If
                End If
                If CheckBox9.Checked = True Then
                    If IsDBNull(Form1.ItemsGrid.Item(StringTable.GetString(1992068807), irow).Value) Then

                    ElseIf Form1.ItemsGrid.Item(StringTable.GetString(1992068807), irow).Value.ToString <> String.Empty Then
                        s_conj = StringTable.GetString(1992036716)
                    End If
                End If
                ' CheckBox10 keeps every row that reached this stage, whatever its columns hold.
                If CheckBox10.Checked = True Then
                    s_conj = StringTable.GetString(1992036716)
                End If
            End If

            If s_conj = StringTable.GetString(1992036716) Then

                ' The first field has no leading prefix. Every later field is the same prefix
                ' string, then the value, then the same suffix string.
                chk = chk + Form1.ItemsGrid.Item(StringTable.GetString(1992068007), irow).Value.ToString
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992068858), irow).Value.ToString + StringTable.GetString(1992042030)
                ' Two cells, the default date column and another, are joined into a single field
                ' with the same string that replaces the record terminator elsewhere.
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992068165), irow).Value.ToString + StringTable.GetString(1992044262) + Form1.ItemsGrid.Item(StringTable.GetString(1992068096), irow).Value.ToString + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992068334), irow).Value.ToString + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992069118), irow).Value.ToString + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992068271), irow).Value.ToString + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992068984), irow).Value.ToString + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992068927), irow).Value.ToString + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992065815), irow).Value.ToString + StringTable.GetString(1992042030)

                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992066006), irow).Value.ToString + StringTable.GetString(1992042030)

                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992067032), irow).Value.ToString + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992065943), irow).Value.ToString + StringTable.GetString(1992042030)
                ' Free-text fields have the record terminator replaced and CR and LF turned into
                ' spaces, so a multi-line cell stays inside one record.
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992068460), irow).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992065526), irow).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)

                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992065461), irow).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992065652), irow).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)

                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992065591), irow).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)

                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992036731), irow).Value.ToString + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992065705), irow).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992066130), irow).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992066065), irow).Value.ToString + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992066256), irow).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)

                ' _cachedText has to be assigned before the formatter runs, because in these two
                ' modes the formatter works on this field and changes it in place. Other modes
                ' write the value unchanged.
                _cachedText = Form1.ItemsGrid.Item(StringTable.GetString(1992066199), irow).Value.ToString
                If CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992039854) Then
                    ParseResponse()
                ElseIf CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992039835) Then
                    ParseResponse()
                End If
                ' Written after the mode-dependent formatting, so this field carries whatever
                ' ParseResponse left in _cachedText.
                chk = chk + (StringTable.GetString(1992032663) + _cachedText + StringTable.GetString(1992042030))

                ' Flag fields compare a cell's text with one fixed value and append one of the
                ' marker strings as it is, without the prefix and suffix wrapped around other
                ' fields.
                If Form1.ItemsGrid.Item(StringTable.GetString(1992071253), irow).Value.ToString = StringTable.GetString(1992043723) Then
                    chk = chk + StringTable.GetString(1992036638)
                Else
                    chk = chk + StringTable.GetString(1992036651)
                End If

                ' First mode: three flag fields. The third is three-way and uses a separate marker
                ' when its first column fails but the other column matches.
                If CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992039854) Then
                    If Form1.ItemsGrid.Item(StringTable.GetString(1992071210), irow).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk + StringTable.GetString(1992036638)
                    Else
                        chk = chk + StringTable.GetString(1992036651)
                    End If
                    If Form1.ItemsGrid.Item(StringTable.GetString(1992071403), irow).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk + StringTable.GetString(1992036638)
                    Else
                        chk = chk + StringTable.GetString(1992036651)
                    End If
                    If Form1.ItemsGrid.Item(StringTable.GetString(1992071316), irow).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk + StringTable.GetString(1992036638)
                    ElseIf Form1.ItemsGrid.Item(StringTable.GetString(1992071511), irow).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk + StringTable.GetString(1992036640)
                    Else
                        chk = chk + StringTable.GetString(1992036651)
                    End If
                ElseIf CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992039835) Then
                    ' Second mode: two text fields are each split into two fields at 25
                    ' characters, always written as a pair so the column count stays fixed.
                    ' Example: a 30-character value gives 25 characters and then 5. A value of 25
                    ' characters or fewer goes whole into the first field, and the second is
                    ' empty.
                    s_split_source = Form1.ItemsGrid.Item(StringTable.GetString(1992065652), irow).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c)
                    s_split_head = String.Empty
                    s_split_tail = String.Empty
                    s_split_rest = String.Empty
                    i_split_length = s_split_source.Length
                    If i_split_length > 25 Then
                        s_split_head = s_split_source.Substring(0, 25)
                        s_split_tail = s_split_source.Substring(25, i_split_length - 25)
                        i_split_length = s_split_tail.Length
                    Else
                        s_split_head = s_split_source
                    End If
                    chk = chk + StringTable.GetString(1992032663) + s_split_head + StringTable.GetString(1992042030)
                    chk = chk + StringTable.GetString(1992032663) + s_split_tail + StringTable.GetString(1992042030)

                    s_split_source = Form1.ItemsGrid.Item(StringTable.GetString(1992068334), irow).Value.ToString
                    s_split_head = String.Empty
                    s_split_tail = String.Empty
                    s_split_rest = String.Empty
                    i_split_length = s_split_source.Length
                    If i_split_length > 25 Then
                        s_split_head = s_split_source.Substring(0, 25)
                        s_split_tail = s_split_source.Substring(25, i_split_length - 25)
                        i_split_length = s_split_tail.Length
                    Else
                        s_split_head = s_split_source
                    End If
                    chk = chk + StringTable.GetString(1992032663) + s_split_head + StringTable.GetString(1992042030)
                    chk = chk + StringTable.GetString(1992032663) + s_split_tail + StringTable.GetString(1992042030)

                    ' Each pair of flag columns collapses into one three-way field. A match in the
                    ' first column wins over the second, and a match in neither gives the third
                    ' marker.
                    If Form1.ItemsGrid.Item(StringTable.GetString(1992071210), irow).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk + StringTable.GetString(1992036638)
                    ElseIf Form1.ItemsGrid.Item(StringTable.GetString(1992071403), irow).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk + StringTable.GetString(1992036640)
                    Else
                        chk = chk + StringTable.GetString(1992036651)
                    End If
                    If Form1.ItemsGrid.Item(StringTable.GetString(1992071316), irow).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk + StringTable.GetString(1992036638)
                    ElseIf Form1.ItemsGrid.Item(StringTable.GetString(1992071511), irow).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk + StringTable.GetString(1992036640)
                    Else
                        chk = chk + StringTable.GetString(1992036651)
                    End If
                Else
                    ' The remaining modes, including direct open, write four independent two-way
                    ' flags.
                    If Form1.ItemsGrid.Item(StringTable.GetString(1992071210), irow).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk + StringTable.GetString(1992036638)
                    Else
                        chk = chk + StringTable.GetString(1992036651)
                    End If
                    If Form1.ItemsGrid.Item(StringTable.GetString(1992071403), irow).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk + StringTable.GetString(1992036638)
                    Else
                        chk = chk + StringTable.GetString(1992036651)
                    End If
                    If Form1.ItemsGrid.Item(StringTable.GetString(1992071316), irow).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk + StringTable.GetString(1992036638)
                    Else
                        chk = chk + StringTable.GetString(1992036651)
                    End If
                    If Form1.ItemsGrid.Item(StringTable.GetString(1992071511), irow).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk + StringTable.GetString(1992036638)
                    Else
                        chk = chk + StringTable.GetString(1992036651)
                    End If
                End If

                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992066390), irow).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)
                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992066325), irow).Value.ToString + StringTable.GetString(1992042030)

                ' Six per-row columns, named with a fixed prefix, the numbers 1 to 6, and the same
                ' suffix used for the date columns chosen through ComboBox1.
                For i_col = 1 To 6 Step 1
                    chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992041800) & i_col.ToString & StringTable.GetString(1992041819), irow).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)
                Next

                chk = chk + StringTable.GetString(1992032663) + Form1.ItemsGrid.Item(StringTable.GetString(1992065876), irow).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ChrW(13), " "c).Replace(ChrW(10), " "c) + StringTable.GetString(1992042030)
                ' Ends the record; without it the next row would run on into this one.
                chk = chk + StringTable.GetString(1992085681)


            End If
            ' The reset is needed because a kept row leaves s_conj at the writing value. If the
            ' next row then failed the date test, it would go straight into the checkbox stage and
            ' could be written without passing the date and search tests.
            s_conj = StringTable.GetString(1992036694)
        Next
        Try

            ' Direct-open mode writes to a fixed path instead of a chosen one, so the file there
            ' is replaced on each export.
            If CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992079059) Then
                FileName = StringTable.GetString(1992036669)
            End If
            Dim f_filename As String = FileName
            ' Append False replaces any existing file. The encoding is looked up by a name from
            ' the string table, and an unknown name throws into the Catch below.
            Dim b As New StreamWriter(FileName, False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992086137)))

            ' The whole export is written in one call, so nothing reaches the file until every row
            ' has been built.
            b.Write(chk)
            b.Close()

            If CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992079059) Then
                ' Process.Start on the fixed path opens the file with the application the shell
                ' associates with it.
                Process.Start(StringTable.GetString(1992036669))
            Else
                ' Plays a sound file found under Form1.CurrantDIR without waiting for it, then
                ' reports completion using the filter text.
                My.Computer.Audio.Play(Form1.CurrantDIR + StringTable.GetString(1992041203), AudioPlayMode.Background)
                MessageBox.Show(s_filter + StringTable.GetString(1992036814), StringTable.GetString(1992032845))
            End If


        Catch ex As Exception
            ' The full exception text is shown, and execution continues to the lines below, so the
            ' form still closes.
            MessageBox.Show(ex.ToString, StringTable.GetString(1992032862))
        End Try
        Panel1.Visible = False
        _cachedCount = 0
        ' Reached only after the write attempt; rejected dates and a cancelled dialog jump past
        ' it.
        Close()
' Target of the early exits. Each of those paths has already hidden Panel1 and reset _cachedCount
' before jumping here.
endsub:
    End Sub


End Class
