' Exports rows of Form1's grid to a text file, one line per row, after filtering them by a numeric
' range, a search text and a set of check boxes. One handler serves four buttons. It checks the
' two range values, maps the combo box choice to a column number, and asks for a file name unless
' the sender property read by CallByName matches one value. The header and all qualifying rows are
' built into one string and written at once. Panel1 and _counter mark the run, and _cellText
' passes each row's text to ParseResult.
Imports System.IO
Imports System.Text

Partial Public Class Form13
    Inherits Form

    ''' <summary>
    ''' The sender's property, read by CallByName, chooses both the destination and the layout. One
    ''' value writes to a fixed path and opens that file. Two other values each select their own
    ''' header and per-row columns, and any other value uses a third layout. Early exits leave the
    ''' form open so the user can correct the input, while a completed attempt closes it.
    ''' </summary>
    Private Sub ExportGridToFile(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click

        ' Panel1 is shown and _counter is set to 1 for the whole run. Each Exit Sub below, and the
        ' normal end, hides the panel and sets _counter back to 0 before leaving.
        _counter = 1
        Panel1.Visible = True

        ' ltdno stays 0 when the combo box matches no cached value, which selects the fixed grid
        ' column in the row loop instead of a numbered one.
        Dim ltdno, fdate, tdate As Integer
        Dim fname As String = String.Empty
        Dim appdir As String = String.Empty
        ' Form1's grid must have a sorted column here, because its header text and index are read
        ' directly. The header becomes part of the default file name.
        Dim sortcol As String = My.Forms.Form1.DataGridView1.SortedColumn.HeaderText

        Dim sc As DataGridViewColumn = My.Forms.Form1.DataGridView1.SortedColumn
        Dim direct As System.Windows.Forms.SortOrder = My.Forms.Form1.DataGridView1.Columns(sc.Index).HeaderCell.SortGlyphDirection

        ' The sort glyph direction adds one of two suffixes to the header text. A glyph of None
        ' leaves the header text unchanged.
        If direct = Windows.Forms.SortOrder.Ascending Then
            sortcol = sortcol & StringTable.GetString(1992039945)
        ElseIf direct = Windows.Forms.SortOrder.Descending Then
            sortcol = sortcol & StringTable.GetString(1992039943)
        End If

        Try
            ' Both masked boxes are parsed as integers after one string is stripped from their
            ' text. A parse failure is caught below and gives the same message as an out-of-range
            ' value.
            fdate = Integer.Parse(MaskedTextBox1.Text.Replace(StringTable.GetString(1992043989), String.Empty))
            tdate = Integer.Parse(MaskedTextBox2.Text.Replace(StringTable.GetString(1992043989), String.Empty))

            ' Both bounds must be at least 19900101, and the upper bound must not be below the
            ' lower one. For example, fdate 20200301 with tdate 20200201 is rejected because tdate
            ' < fdate. Or evaluates every operand, which is harmless here because all three are
            ' plain comparisons.
            If (tdate < fdate) Or (fdate < 19900101) Or (tdate < 19900101) Then
                Panel1.Visible = False
                _counter = 0
                MessageBox.Show(StringTable.GetString(1992039955), StringTable.GetString(1992040142))
                Exit Sub
            End If

        Catch ex As Exception

            ' A non-numeric mask text lands here and is handled exactly like a bad range, so the
            ' user sees one message for both cases.
            Panel1.Visible = False
            _counter = 0
            MessageBox.Show(StringTable.GetString(1992039955), StringTable.GetString(1992040142))
            Exit Sub
        End Try

        ltdno = 0

        ' All nine cached values are compared, so if several are equal to the combo text, the last
        ' match wins. ltdno is the match's 1-based position, so index 2 gives 3. No match leaves
        ' 0.
        For g As Integer = 0 To 8
            If (ComboBox1.Text = _cachedValues(g)) Then
                ltdno = g + 1
            End If
        Next

        fname = String.Empty
        ' Only senders whose property differs from this one value get a save dialog. The matching
        ' sender skips it and writes to a fixed path in the Try block at the end.
        If (CallByName(sender, StringTable.GetString(1992047628), CallType.Get) <> StringTable.GetString(1992079059)) Then
            Dim sf As New SaveFileDialog()
            appdir = RadioButton4.Text
            ' The default file name is a fixed prefix, then the sort column header with its
            ' direction suffix, then a fixed ending.
            sf.FileName = StringTable.GetString(1992037445) & sortcol & StringTable.GetString(1992040168)
            ' appdir holds RadioButton4's text. It starts the filter description and is reused in
            ' the completion message after the write.
            sf.Filter = appdir & StringTable.GetString(1992040184)

            ' The first row of the country table stores the last folder used. When that item is
            ' empty, a fixed folder is offered instead.
            If (GarvetecDatasDataSet.GetCountryTable().Rows(0).Item(StringTable.GetString(1992215913)) = String.Empty) Then
                sf.InitialDirectory = StringTable.GetString(1992032446)
            Else
                sf.InitialDirectory = CStr(GarvetecDatasDataSet.GetCountryTable().Rows(0).Item(StringTable.GetString(1992215913)))
            End If

            sf.Title = StringTable.GetString(1992032437)
            sf.RestoreDirectory = False

            sf.OverwritePrompt = True
            sf.CheckPathExists = True

            ' Cancelling the dialog ends the export with no file written. The panel and counter
            ' are reset first.
            If (sf.ShowDialog = DialogResult.OK) Then
                fname = sf.FileName
                ' The chosen file's folder is written back into the country table, so the next
                ' export opens the dialog in the same place.
                GarvetecDatasDataSet.GetCountryTable().Rows(0).Item(StringTable.GetString(1992215913)) = Path.GetDirectoryName(fname)
            Else
                Panel1.Visible = False
                _counter = 0
                Exit Sub
            End If

        End If

        Dim i, ii As Integer
        Dim enfr, chk As String
        Dim ctnmbr As Object
        Dim ctnmbr2 As Integer
        Dim mlka As Object
        Dim splitSrc, part1, part2 As String
        Dim srcLen As Integer
        chk = String.Empty

        ' chk accumulates the whole file as one string. It starts with the header fields that
        ' every layout shares.
        chk = chk & StringTable.GetString(1992040121)
        chk = chk & StringTable.GetString(1992032620)
        chk = chk & StringTable.GetString(1992032640)
        chk = chk & StringTable.GetString(1992032627)
        chk = chk & StringTable.GetString(1992032524)
        chk = chk & StringTable.GetString(1992040264)
        chk = chk & StringTable.GetString(1992040285)
        chk = chk & StringTable.GetString(1992040300)
        chk = chk & StringTable.GetString(1992040307)
        chk = chk & StringTable.GetString(1992040194)
        chk = chk & StringTable.GetString(1992040211)
        chk = chk & StringTable.GetString(1992040236)
        chk = chk & StringTable.GetString(1992040255)
        chk = chk & StringTable.GetString(1992040394)
        chk = chk & StringTable.GetString(1992040409)
        chk = chk & StringTable.GetString(1992040424)
        chk = chk & StringTable.GetString(1992040443)
        chk = chk & StringTable.GetString(1992040330)
        chk = chk & StringTable.GetString(1992040324)
        chk = chk & StringTable.GetString(1992040343)
        chk = chk & StringTable.GetString(1992040358)
        chk = chk & StringTable.GetString(1992040373)
        chk = chk & StringTable.GetString(1992036420)
        chk = chk & StringTable.GetString(1992036459)

        ' Header fields that depend on the sender. The three branches match the three per-row flag
        ' layouts chosen by the same comparison further down, so a change to one must be matched
        ' in the other.
        If (CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992039854)) Then
            chk = chk & StringTable.GetString(1992036472)
            chk = chk & StringTable.GetString(1992036365)
            chk = chk & StringTable.GetString(1992036380)

        ElseIf (CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992039835)) Then
            chk = chk & StringTable.GetString(1992036387)
            chk = chk & StringTable.GetString(1992036412)
            chk = chk & StringTable.GetString(1992036557)
            chk = chk & StringTable.GetString(1992036562)
            chk = chk & StringTable.GetString(1992036583)
            chk = chk & StringTable.GetString(1992036380)
        Else
            chk = chk & StringTable.GetString(1992036488)
            chk = chk & StringTable.GetString(1992036505)
            chk = chk & StringTable.GetString(1992036522)
            chk = chk & StringTable.GetString(1992036517)
        End If

        chk = chk & StringTable.GetString(1992036528)
        chk = chk & StringTable.GetString(1992036679)

        ' Six values come from the first row of the auction table, from the columns named by a
        ' prefix plus 1 to 6, and each is followed by the same separator. The + operator is used
        ' because the item is an Object.
        For i = 1 To 6
            chk = chk + (GarvetecDatasDataSet.GetAuctionTable().Rows(0).Item(StringTable.GetString(1992044331) & i.ToString) + StringTable.GetString(1992086016))
        Next
        chk = chk & StringTable.GetString(1992179045)
        ' This string is also appended after every exported row. The cell text replaced by it in
        ' the fields below therefore cannot end a record early.
        chk = chk & StringTable.GetString(1992085681)

        ' enfr holds one of two strings: this reset value, or the marker tested at 186 and 266. It
        ' starts reset and is reset again at the end of each row.
        enfr = StringTable.GetString(1992036694)

        ' Each grid row goes through two filters. The first checks the range and the search text
        ' and sets the marker. The second requires a checked box whose column has a value. Only a
        ' row that passes both is appended.
        For i = 0 To (My.Forms.Form1.DataGridView1.Rows.Count - 1)

            If (ltdno > 0) Then
                ' When a numbered column is chosen, its name is a prefix, the number and a suffix.
                ' A method named by the string table is called on the cell's text, with the string
                ' stripped from the masked boxes and an empty string as arguments.
                ctnmbr = CallByName(My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992035024) & ltdno.ToString & StringTable.GetString(1992090612), i).Value.ToString, StringTable.GetString(1992047730), CallType.Method, StringTable.GetString(1992043989), String.Empty)
                ' An empty result becomes 0. Since fdate is at least 19900101, such a row always
                ' fails the range test.
                If (ctnmbr = String.Empty) Then
                    ctnmbr2 = 0
                Else
                    ctnmbr2 = ctnmbr
                End If
            Else
                ' In the fixed column too, an empty value, or one that isn't a number, becomes
                ' 0 and the row is not exported.
                ctnmbr2 = Val(CallByName(My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992070874), i).Value.ToString, StringTable.GetString(1992047730), CallType.Method, StringTable.GetString(1992043989), String.Empty))
            End If

            ' The range is inclusive at both ends. With fdate 20200101 and tdate 20201231, a value
            ' of 20201231 passes and 20210101 does not.
            If (((fdate <= ctnmbr2) And (ctnmbr2 <= tdate))) Then

                ' A DBNull cell in the searched column is replaced by an empty string before the
                ' search call.
                If IsDBNull(My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992093544), i).Value) = True Then
                    ctnmbr = String.Empty
                Else
                    ctnmbr = My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992093544), i).Value
                End If

                If IsDBNull(TextBox1.Text) = True Then
                    TextBox1.Text = String.Empty
                End If

                ' With an empty search box, every row in range is marked. Otherwise a method named
                ' by the string table is called on the cell value with the box text, and a result
                ' above -1 marks the row.
                If TextBox1.Text <> String.Empty Then
                    mlka = CallByName(ctnmbr, StringTable.GetString(1992040629), CallType.Method, TextBox1.Text)
                    If (mlka > -1) Then
                        enfr = StringTable.GetString(1992036716)
                    End If
                Else
                    enfr = StringTable.GetString(1992036716)
                End If

            End If

            ' Second filter: the marker is cleared, then set again only if some checked box's
            ' column holds a non-empty, non-DBNull value in this row. A row with no checked boxes
            ' is therefore dropped even if it passed the range and search.
            If enfr = StringTable.GetString(1992036716) Then
                enfr = StringTable.GetString(1992036694)

                If CheckBox1.Checked Then
                    If Not IsDBNull(My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091761), i).Value) Then
                        If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091761), i).Value.ToString <> String.Empty Then
                            enfr = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox2.Checked Then
                    If Not IsDBNull(My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091691), i).Value) Then
                        If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091691), i).Value.ToString <> String.Empty Then
                            enfr = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox3.Checked Then
                    If Not IsDBNull(My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091853), i).Value) Then
                        If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091853), i).Value.ToString <> String.Empty Then
                            enfr = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox4.Checked Then
                    If Not IsDBNull(My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091879), i).Value) Then
                        If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091879), i).Value.ToString <> String.Empty Then
                            enfr = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox5.Checked Then
                    If Not IsDBNull(My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091801), i).Value) Then
                        If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091801), i).Value.ToString <> String.Empty Then
                            enfr = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox6.Checked Then
                    If Not IsDBNull(My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091827), i).Value) Then
                        If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091827), i).Value.ToString <> String.Empty Then
                            enfr = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox7.Checked Then
                    If Not IsDBNull(My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091989), i).Value) Then
                        If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091989), i).Value.ToString <> String.Empty Then
                            enfr = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox8.Checked Then
                    If Not IsDBNull(My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091919), i).Value) Then
                        If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091919), i).Value.ToString <> String.Empty Then
                            enfr = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                If CheckBox9.Checked Then
                    If Not IsDBNull(My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091937), i).Value) Then
                        If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992091937), i).Value.ToString <> String.Empty Then
                            enfr = StringTable.GetString(1992036716)
                        End If
                    End If
                End If

                ' CheckBox10 needs no column value, so with it checked every row that passed the
                ' first filter is exported.
                If CheckBox10.Checked Then
                    enfr = StringTable.GetString(1992036716)
                End If
            End If

            ' Writing a row: each field after the first is wrapped in the same opening and closing
            ' strings. The first field is written bare, straight after the previous record's
            ' terminator.
            If enfr = StringTable.GetString(1992036716) Then
                chk = chk & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992070693), i).Value.ToString
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992092123), i).Value.ToString & StringTable.GetString(1992042030)
                ' Two grid columns share one field here, joined by the same string that replaces
                ' record terminators in free text.
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992070874), i).Value.ToString & StringTable.GetString(1992044262) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992070811), i).Value.ToString & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992070917), i).Value.ToString & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992092375), i).Value.ToString & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992071108), i).Value.ToString & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992092253), i).Value.ToString & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992092178), i).Value.ToString & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992093227), i).Value.ToString & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992093416), i).Value.ToString & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090255), i).Value.ToString & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992093359), i).Value.ToString & StringTable.GetString(1992042030)
                ' In free-text fields, the record-terminator string and any CR or LF are replaced,
                ' so each exported row stays on one line of the file.
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992071088), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992092927), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992092860), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992093041), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992092978), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992039500), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992093097), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992093544), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992093485), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992093666), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & StringTable.GetString(1992042030)
                ' _cellText is a field, so the formatter called next can work on it. It is
                ' read back after the call and written whatever it leaves in it.
                _cellText = My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992093607), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)

                ' ParseResult runs only for the two sender values with their own layouts. For any
                ' other sender, _cellText is written exactly as cleaned above.
                If (CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992039854)) Then
                    ParseResult()
                ElseIf (CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992039835)) Then
                    ParseResult()
                End If

                chk = chk + (StringTable.GetString(1992032663) + _cellText + StringTable.GetString(1992042030))

                ' Flag columns: a cell equal to one fixed value writes one token and anything else
                ' writes another. Some flags below use a third token when a second column matches
                ' instead.
                If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090539), i).Value.ToString = StringTable.GetString(1992043723) Then
                    chk = chk & StringTable.GetString(1992036638)
                Else
                    chk = chk & StringTable.GetString(1992036651)
                End If

                ' The first sender layout writes three single-column flags, then one combined
                ' flag: the first column's match wins, then the second's, otherwise the default
                ' token.
                If (CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992039854)) Then
                    If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090734), i).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk & StringTable.GetString(1992036638)
                    Else
                        chk = chk & StringTable.GetString(1992036651)
                    End If

                    If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090669), i).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk & StringTable.GetString(1992036638)
                    Else
                        chk = chk & StringTable.GetString(1992036651)
                    End If

                    If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090860), i).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk & StringTable.GetString(1992036638)
                    ElseIf My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090797), i).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk & StringTable.GetString(1992036640)
                    Else
                        chk = chk & StringTable.GetString(1992036651)
                    End If

                ElseIf (CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992039835)) Then
                    ' The second sender layout splits this cleaned text at 25 characters into two
                    ' fields, and both fields are always written. A 30-character value gives 25
                    ' and 5 characters. A value of 25 characters or fewer goes whole into the
                    ' first field, with an empty second field.
                    splitSrc = My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992093041), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c)
                    part1 = String.Empty
                    part2 = String.Empty
                    srcLen = splitSrc.Length
                    If srcLen > 25 Then
                        part1 = splitSrc.Substring(0, 25)
                        part2 = splitSrc.Substring(25, srcLen - 25)
                    Else
                        part1 = splitSrc
                    End If
                    chk = chk & StringTable.GetString(1992032663) & part1 & StringTable.GetString(1992042030)
                    chk = chk & StringTable.GetString(1992032663) & part2 & StringTable.GetString(1992042030)

                    ' The same 25-character split is applied to this column, which is taken
                    ' without the cleaning used above.
                    splitSrc = My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992070917), i).Value.ToString
                    part1 = String.Empty
                    part2 = String.Empty
                    srcLen = splitSrc.Length
                    If srcLen > 25 Then
                        part1 = splitSrc.Substring(0, 25)
                        part2 = splitSrc.Substring(25, srcLen - 25)
                    Else
                        part1 = splitSrc
                    End If
                    chk = chk & StringTable.GetString(1992032663) & part1 & StringTable.GetString(1992042030)
                    chk = chk & StringTable.GetString(1992032663) & part2 & StringTable.GetString(1992042030)

                    ' Two combined flags, each choosing between two columns with the first match
                    ' taking precedence.
                    If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090734), i).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk & StringTable.GetString(1992036638)
                    ElseIf My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090669), i).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk & StringTable.GetString(1992036640)
                    Else
                        chk = chk & StringTable.GetString(1992036651)
                    End If

                    If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090860), i).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk & StringTable.GetString(1992036638)
                    ElseIf My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090797), i).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk & StringTable.GetString(1992036640)
                    Else
                        chk = chk & StringTable.GetString(1992036651)
                    End If

                Else
                    ' The default layout writes the same four flag columns independently, one
                    ' token each.
                    If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090734), i).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk & StringTable.GetString(1992036638)
                    Else
                        chk = chk & StringTable.GetString(1992036651)
                    End If

                    If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090669), i).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk & StringTable.GetString(1992036638)
                    Else
                        chk = chk & StringTable.GetString(1992036651)
                    End If

                    If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090860), i).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk & StringTable.GetString(1992036638)
                    Else
                        chk = chk & StringTable.GetString(1992036651)
                    End If

                    If My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992090797), i).Value.ToString = StringTable.GetString(1992043723) Then
                        chk = chk & StringTable.GetString(1992036638)
                    Else
                        chk = chk & StringTable.GetString(1992036651)
                    End If
                End If

                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992089700), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992089657), i).Value.ToString & StringTable.GetString(1992042030)

                ' Six numbered columns, named by a prefix, the number and a suffix, close the
                ' record before its terminator is appended.
                For ii = 1 To 6
                    chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992041800) & ii.ToString & StringTable.GetString(1992090612), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & StringTable.GetString(1992042030)
                Next
                chk = chk & StringTable.GetString(1992032663) & My.Forms.Form1.DataGridView1.Item(StringTable.GetString(1992093290), i).Value.ToString.Replace(StringTable.GetString(1992085681), StringTable.GetString(1992044262)).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c) & StringTable.GetString(1992042030)
                chk = chk & StringTable.GetString(1992085681)
            End If

            ' Reset here so a marker set for this row cannot carry over into the next one.
            enfr = StringTable.GetString(1992036694)
        Next

        Try

            ' For the one sender that skipped the dialog, the output goes to a fixed path that is
            ' opened through the shell after writing.
            If CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992079059) Then
                fname = StringTable.GetString(1992036669)
            End If

            ' Passing False overwrites any existing file. The encoding is looked up by a name from
            ' the string table.
            Dim objWriter As New System.IO.StreamWriter(fname, False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992086137)))
            objWriter.Write(chk)
            objWriter.Close()

            If CallByName(sender, StringTable.GetString(1992047628), CallType.Get) = StringTable.GetString(1992079059) Then
                Process.Start(StringTable.GetString(1992036669))
            Else
                ' A sound file under Form1's CurrantDIR plays in the background while the
                ' confirmation, prefixed with appdir, is shown.
                My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR & StringTable.GetString(1992041203), AudioPlayMode.Background)
                MessageBox.Show(appdir & StringTable.GetString(1992036814), StringTable.GetString(1992032845))
            End If

        Catch ex As Exception
            ' Any failure while writing or opening is shown with its full exception text. The
            ' panel and counter are still reset after it, and the form still closes.
            MessageBox.Show(ex.ToString, StringTable.GetString(1992032862))
        End Try

        Panel1.Visible = False
        _counter = 0

        ' The form closes after every write attempt, whether or not it succeeded, unlike the early
        ' exits above that keep it open.
        Me.Close()

    End Sub

End Class
