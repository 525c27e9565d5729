' Cuts text values out by marker positions and writes them into one row of the dataset's message
' table, then saves that table and reselects a row in the main form's grid. Each field pairs a
' start marker with an end marker: shipping-table row 0 with review-table row 0 (Column9–11 and
' 13–20), then seller-table rows 1 and 2 (Column1–6), and the result lands in the same-named
' column of the message row whose ID equals _lastSelectedItem. The late-bound object in
' _firstValue is asked for every position and every slice, and the form fields _thirdValue and
' _secondValue carry the found position and span from step to step. Nothing is changed when
' Form1's stop box is ticked, when payment Column1 is not "TRUE", when the Column9 start marker
' gives no position above zero, or when no grid row's sixth cell equals the user text box. Any
' exception ends the run with a message box.
Imports System.Text.RegularExpressions

Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    Private Sub ApplyListingChanges()

        ' The stop flag is read once on entry; ticking it later has no effect on a run already
        ' under way.
        If My.Forms.Form1.StopCheckBox.Checked = True Then
            Exit Sub

        Else
            Try

                ' mode is typed Object, so every Invoke on it is bound at run time. The code calls
                ' it in two shapes: (marker, start), whose result it treats as a position where
                ' only values above zero count as a hit, and (start, length), whose result it
                ' stores as the extracted text.
                Dim mode As Object = _firstValue
                ' col12 is reused: it first holds the payment flag, then each field's start marker
                ' in turn.
                Dim col12 As Object = Me.GarvetecDatasDataSet.GetPaymentTable().Rows(0).Item("Column1")
                If col12 = "TRUE" Then
                    If IsDBNull(Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column9")) = True Then
                        col12 = ""
                    Else
                        col12 = Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column9")
                    End If
                    ' Gate for the whole run: unless the Column9 start marker yields a position
                    ' above zero, no row is looked up and nothing is written or saved.
                    Dim startPosition As Object = mode.Invoke(col12, 0)
                    If startPosition > 0 Then
                        Dim headerLayout As String = ""
                        Dim addr As String = "No Data"

                        ' These are form fields, so they are reset on each run. The Column10 step
                        ' reads _secondValue before recomputing it, so this zero is what it sees
                        ' when the Column9 step found nothing.
                        _thirdValue = 0
                        _secondValue = 0
                        Dim matchedRowIndex As Integer
                        Dim paf As Integer = 0
                        Dim endLen As Integer = 0
                        Dim rowIndex As Object

                        ' Assigned straight into a String, so a DBNull in payment Column2 throws
                        ' and lands in the outer catch.
                        headerLayout = Me.GarvetecDatasDataSet.GetPaymentTable().Rows(0).Item("Column2")

                        ' headerLayout is only used to decide whether end markers are read. When it is
                        ' not "表側.名称", addr is never reassigned and stays "No Data" for every
                        ' field, so every end lookup searches for that text.
                        If headerLayout = "TRUE" Then
                            headerLayout = "表側.名称"
                        Else
                            headerLayout = "表頭.名称"
                        End If

                        ' Only whether some row matches matters below; matchedRowIndex keeps the
                        ' last matching row and is not read again.
                        Dim userName As String = Txb_User.Text

                        Dim nameMatched As Boolean = False

                        ' With an empty grid the loop body never runs, nameMatched stays False and
                        ' the method ends without changes.
                        For i As Integer = 0 To My.Forms.Form1.ItemsGrid.RowCount - 1
                            Dim cellText As String = My.Forms.Form1.ItemsGrid.Rows(i).Cells.Item(5).Value
                            If userName = cellText Then
                                nameMatched = True
                                matchedRowIndex = i
                            End If

                        Next
                        If nameMatched = True Then

                            Dim dr_arraySheet() As DataRow

                            Try

                                ' Single quotes in the ID are doubled so it can sit inside the
                                ' quoted filter literal; for example A'B becomes 'A''B'.
                                dr_arraySheet = Me.GarvetecDatasDataSet.GetMessageTable().Select("ID = '" & Convert.ToString(_lastSelectedItem).Replace("'", "''") & "'")
                                ' IndexOf gives the row's position in the Rows collection, which
                                ' is what every Rows(rowIndex) write below indexes.
                                rowIndex = Me.GarvetecDatasDataSet.GetMessageTable().Rows.IndexOf(dr_arraySheet(0))

                            Catch ex As Exception
                                ' With no row for that ID, dr_arraySheet(0) throws, the message
                                ' box is shown, and processing still goes on, writing into
                                ' message-table row 0.
                                rowIndex = 0
                                MessageBox.Show("ヒット無し")
                            End Try

                            ' Reads Column9 again for the first field; a DBNull becomes an empty
                            ' marker so Length below works.
                            If IsDBNull(Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column9")) = True Then
                                col12 = ""
                            Else
                                col12 = Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column9")
                            End If
                            ' paf is the start marker's length, used to step past the marker when
                            ' slicing and as a skip flag when zero.
                            paf = col12.Length

                            ' Only in this layout are end markers read, from review-table row 0 in
                            ' the same column as the start marker; an empty end marker is replaced
                            ' by the "No Data" text before searching.
                            If headerLayout = "表側.名称" Then
                                If IsDBNull(Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column9")) = True Then
                                    addr = ""
                                Else
                                    addr = Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column9")
                                End If

                                endLen = addr.Length
                                If endLen = 0 Then
                                    addr = "No Data"
                                End If
                            End If

                            ' An empty start marker skips the field entirely, leaving the message
                            ' column's current value unchanged.
                            If paf <> 0 Then
                                ' The start marker is searched from 0 for each field, independent
                                ' of where the previous field was found.
                                Me._thirdValue = mode.Invoke(col12, 0)
                                If _thirdValue > 0 Then

                                    ' The end search begins one past the start position, and the
                                    ' span is the distance between them. Example: a 4-character
                                    ' marker at _thirdValue = 10 and an end position of 25 give
                                    ' _secondValue = 15; the slice call then gets start 14 and
                                    ' length 11, which runs from just after the marker up to the
                                    ' end position.
                                    _secondValue = (mode.Invoke(addr, (_thirdValue + 1))) - _thirdValue
                                    If _secondValue > 0 Then

                                        ' Only Column9 and Column10 pass the slice through two
                                        ' more late-bound Invoke calls, with ("No Data", "") and
                                        ' ("", ""), before storing.
                                        Dim outt As String = mode.Invoke((_thirdValue + paf), (_secondValue - paf)).Invoke("No Data", "").Invoke("", "")

                                        ' Changes only the in-memory row; nothing reaches the
                                        ' database until UpdateTable near the end.
                                        Me.GarvetecDatasDataSet.GetMessageTable().Rows(rowIndex).Item("Column9") = outt

                                    End If

                                End If
                            End If

                            ' Every later field repeats the Column9 pattern with its own column
                            ' number: start marker from shipping row 0, end marker from review row
                            ' 0, result into the same column of the message row.
                            col12 = If(IsDBNull(Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column10")) = True, String.Empty, Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column10"))

                            paf = col12.Length

                            If headerLayout = "表側.名称" Then
                                If IsDBNull(Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column10")) = True Then
                                    addr = ""
                                Else
                                    addr = Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column10")
                                End If

                                endLen = addr.Length
                                If endLen = 0 Then
                                    addr = "No Data"
                                End If
                            End If

                            If paf <> 0 Then
                                Me._thirdValue = mode.Invoke(col12, 0)

                                If _thirdValue > 0 Then

                                    ' Unlike the other fields, this check tests _secondValue as
                                    ' left by the Column9 step, before it is recomputed. Column10
                                    ' is therefore written only when the Column9 step produced a
                                    ' positive span.
                                    If _secondValue > 0 Then

                                        ' The recomputed span goes to the slice call without a
                                        ' second positive check.
                                        _secondValue = (mode.Invoke(addr, (_thirdValue + 1))) - _thirdValue

                                        Dim outt As String = mode.Invoke((_thirdValue + paf), (_secondValue - paf)).Invoke("No Data", "").Invoke("", "")

                                        Me.GarvetecDatasDataSet.GetMessageTable().Rows(rowIndex).Item("Column10") = outt

                                    End If

                                End If
                            End If

                            col12 = If(IsDBNull(Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column11")) = True, String.Empty, Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column11"))

                            paf = col12.Length

                            If headerLayout = "表側.名称" Then
                                If IsDBNull(Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column11")) = True Then
                                    addr = ""
                                Else
                                    addr = Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column11")
                                End If

                                endLen = addr.Length
                                If endLen = 0 Then
                                    addr = "No Data"
                                End If
                            End If

                            If paf <> 0 Then
                                Me._thirdValue = mode.Invoke(col12, 0)
                                If _thirdValue > 0 Then

                                    _secondValue = (mode.Invoke(addr, (_thirdValue + 1))) - _thirdValue
                                    If _secondValue > 0 Then

                                        Dim outt As String = mode.Invoke((_thirdValue + paf), (_secondValue - paf))

                                        ' Column11, Column14 and Column20 are converted with
                                        ' VbStrConv.Narrow, turning wide characters into narrow
                                        ' ones, and then have the "ヒット無し" and "No Data" texts
                                        ' removed.
                                        outt = StrConv(outt, VbStrConv.Narrow, 0).Replace("ヒット無し", String.Empty).Replace("No Data", String.Empty).Replace("", String.Empty)

                                        Me.GarvetecDatasDataSet.GetMessageTable().Rows(rowIndex).Item("Column11") = outt

                                    End If
                                End If
                            End If

                            col12 = If(IsDBNull(Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column13")) = True, String.Empty, Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column13"))

                            paf = col12.Length

                            If headerLayout = "表側.名称" Then
                                If IsDBNull(Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column13")) = True Then
                                    addr = ""
                                Else
                                    addr = Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column13")
                                End If

                                endLen = addr.Length
                                If endLen = 0 Then
                                    addr = "No Data"
                                End If
                            End If

                            If paf <> 0 Then
                                Me._thirdValue = mode.Invoke(col12, 0)
                                If _thirdValue > 0 Then

                                    _secondValue = (mode.Invoke(addr, (_thirdValue + 1))) - _thirdValue
                                    If _secondValue > 0 Then

                                        ' Column13 and Column19 store the slice exactly as
                                        ' returned, with no conversion or line-break handling.
                                        Dim outt As String = mode.Invoke((_thirdValue + paf), (_secondValue - paf))

                                        Me.GarvetecDatasDataSet.GetMessageTable().Rows(rowIndex).Item("Column13") = outt

                                    End If
                                End If
                            End If

                            col12 = If(IsDBNull(Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column14")) = True, String.Empty, Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column14"))

                            paf = col12.Length

                            If headerLayout = "表側.名称" Then
                                If IsDBNull(Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column14")) = True Then
                                    addr = ""
                                Else
                                    addr = Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column14")
                                End If

                                endLen = addr.Length
                                If endLen = 0 Then
                                    addr = "No Data"
                                End If
                            End If

                            If paf <> 0 Then
                                Me._thirdValue = mode.Invoke(col12, 0)
                                If _thirdValue > 0 Then

                                    _secondValue = (mode.Invoke(addr, (_thirdValue + 1))) - _thirdValue
                                    If _secondValue > 0 Then

                                        Dim outt As String = mode.Invoke((_thirdValue + paf), (_secondValue - paf))

                                        outt = StrConv(outt, VbStrConv.Narrow, 0).Replace("ヒット無し", String.Empty).Replace("No Data", String.Empty).Replace("", String.Empty)

                                        Me.GarvetecDatasDataSet.GetMessageTable().Rows(rowIndex).Item("Column14") = outt

                                    End If
                                End If
                            End If

                            col12 = If(IsDBNull(Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column19")) = True, String.Empty, Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column19"))

                            paf = col12.Length

                            If headerLayout = "表側.名称" Then
                                If IsDBNull(Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column19")) = True Then
                                    addr = ""
                                Else
                                    addr = Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column19")
                                End If

                                endLen = addr.Length
                                If endLen = 0 Then
                                    addr = "No Data"
                                End If
                            End If

                            If paf <> 0 Then
                                Me._thirdValue = mode.Invoke(col12, 0)
                                If _thirdValue > 0 Then

                                    _secondValue = (mode.Invoke(addr, (_thirdValue + 1))) - _thirdValue
                                    If _secondValue > 0 Then

                                        Dim outt As String = mode.Invoke((_thirdValue + paf), (_secondValue - paf))

                                        Me.GarvetecDatasDataSet.GetMessageTable().Rows(rowIndex).Item("Column19") = outt

                                    End If
                                End If
                            End If

                            col12 = If(IsDBNull(Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column20")) = True, String.Empty, Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column20"))

                            paf = col12.Length

                            If headerLayout = "表側.名称" Then
                                If IsDBNull(Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column20")) = True Then
                                    addr = ""
                                Else
                                    addr = Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column20")
                                End If

                                endLen = addr.Length
                                If endLen = 0 Then
                                    addr = "No Data"
                                End If
                            End If

                            If paf <> 0 Then
                                Me._thirdValue = mode.Invoke(col12, 0)
                                If _thirdValue > 0 Then

                                    _secondValue = (mode.Invoke(addr, (_thirdValue + 1))) - _thirdValue
                                    If _secondValue > 0 Then

                                        Dim outt As String = mode.Invoke((_thirdValue + paf), (_secondValue - paf))

                                        outt = StrConv(outt, VbStrConv.Narrow, 0).Replace("ヒット無し", String.Empty).Replace("No Data", String.Empty).Replace("", String.Empty)

                                        Me.GarvetecDatasDataSet.GetMessageTable().Rows(rowIndex).Item("Column20") = outt

                                    End If
                                End If
                            End If

                            col12 = If(IsDBNull(Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column15")) = True, String.Empty, Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column15"))

                            paf = col12.Length

                            If headerLayout = "表側.名称" Then
                                If IsDBNull(Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column15")) = True Then
                                    addr = ""
                                Else
                                    addr = Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column15")
                                End If

                                endLen = addr.Length
                                If endLen = 0 Then
                                    addr = "No Data"
                                End If
                            End If

                            If paf <> 0 Then
                                Me._thirdValue = mode.Invoke(col12, 0)
                                If _thirdValue > 0 Then

                                    _secondValue = (mode.Invoke(addr, (_thirdValue + 1))) - _thirdValue
                                    If _secondValue > 0 Then

                                        Dim outt As String = mode.Invoke((_thirdValue + paf), (_secondValue - paf))

                                        ' Column15–18 and the seller loop replace CR and LF each
                                        ' with a space, so a CRLF pair becomes two spaces and the
                                        ' stored value stays on one line.
                                        Me.GarvetecDatasDataSet.GetMessageTable().Rows(rowIndex).Item("Column15") = outt.Replace(Chr(13), " "c).Replace(Chr(10), " "c)

                                    End If
                                End If
                            End If

                            col12 = If(IsDBNull(Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column16")) = True, String.Empty, Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column16"))

                            paf = col12.Length

                            If headerLayout = "表側.名称" Then
                                If IsDBNull(Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column16")) = True Then
                                    addr = ""
                                Else
                                    addr = Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column16")
                                End If

                                endLen = addr.Length
                                If endLen = 0 Then
                                    addr = "No Data"
                                End If
                            End If

                            If paf <> 0 Then
                                Me._thirdValue = mode.Invoke(col12, 0)
                                If _thirdValue > 0 Then

                                    _secondValue = (mode.Invoke(addr, (_thirdValue + 1))) - _thirdValue
                                    If _secondValue > 0 Then

                                        Dim outt As String = mode.Invoke((_thirdValue + paf), (_secondValue - paf))

                                        Me.GarvetecDatasDataSet.GetMessageTable().Rows(rowIndex).Item("Column16") = outt.Replace(Chr(13), " "c).Replace(Chr(10), " "c)

                                    End If
                                End If
                            End If

                            col12 = If(IsDBNull(Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column17")) = True, String.Empty, Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column17"))

                            paf = col12.Length

                            If headerLayout = "表側.名称" Then
                                If IsDBNull(Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column17")) = True Then
                                    addr = ""
                                Else
                                    addr = Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column17")
                                End If

                                endLen = addr.Length
                                If endLen = 0 Then
                                    addr = "No Data"
                                End If
                            End If

                            If paf <> 0 Then
                                Me._thirdValue = mode.Invoke(col12, 0)
                                If _thirdValue > 0 Then

                                    _secondValue = (mode.Invoke(addr, (_thirdValue + 1))) - _thirdValue
                                    If _secondValue > 0 Then

                                        Dim outt As String = mode.Invoke((_thirdValue + paf), (_secondValue - paf))

                                        Me.GarvetecDatasDataSet.GetMessageTable().Rows(rowIndex).Item("Column17") = outt.Replace(Chr(13), " "c).Replace(Chr(10), " "c)

                                    End If
                                End If
                            End If

                            col12 = If(IsDBNull(Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column18")) = True, String.Empty, Me.GarvetecDatasDataSet.GetShippingTable().Rows(0).Item("Column18"))

                            paf = col12.Length

                            If headerLayout = "表側.名称" Then
                                If IsDBNull(Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column18")) = True Then
                                    addr = ""
                                Else
                                    addr = Me.GarvetecDatasDataSet.GetReviewTable().Rows(0).Item("Column18")
                                End If

                                endLen = addr.Length
                                If endLen = 0 Then
                                    addr = "No Data"
                                End If
                            End If

                            If paf <> 0 Then
                                Me._thirdValue = mode.Invoke(col12, 0)
                                If _thirdValue > 0 Then

                                    _secondValue = (mode.Invoke(addr, (_thirdValue + 1))) - _thirdValue
                                    If _secondValue > 0 Then

                                        Dim outt As String = mode.Invoke((_thirdValue + paf), (_secondValue - paf))

                                        Me.GarvetecDatasDataSet.GetMessageTable().Rows(rowIndex).Item("Column18") = outt.Replace(Chr(13), " "c).Replace(Chr(10), " "c)

                                    End If
                                End If
                            End If

                            ' Do…Loop Until runs the body for ref_id 1 through 6. The seller table
                            ' must have at least three rows, since row 1 supplies start markers
                            ' and row 2 end markers; fewer rows throw into the outer catch.
                            Dim ref_id As Integer = 1
                            Do

                                ' Source and target share the column number: seller ColumnN feeds
                                ' message-table ColumnN, so Column1–Column6 of the message row are
                                ' overwritten here.
                                col12 = If(IsDBNull(Me.GarvetecDatasDataSet.GetSellerTable().Rows(1).Item("Column" & ref_id.ToString() & "")) = True, String.Empty, Me.GarvetecDatasDataSet.GetSellerTable().Rows(1).Item("Column" & ref_id.ToString() & ""))

                                paf = col12.Length

                                If headerLayout = "表側.名称" Then
                                    If IsDBNull(Me.GarvetecDatasDataSet.GetSellerTable().Rows(2).Item("Column" & ref_id.ToString() & "")) = True Then
                                        addr = ""
                                    Else
                                        addr = Me.GarvetecDatasDataSet.GetSellerTable().Rows(2).Item("Column" & ref_id.ToString() & "")
                                    End If

                                    endLen = addr.Length
                                    If endLen = 0 Then
                                        addr = "No Data"
                                    End If
                                End If

                                If paf <> 0 Then

                                    Me._thirdValue = mode.Invoke(col12, 0)
                                    If _thirdValue > 0 Then

                                        _secondValue = (mode.Invoke(addr, (_thirdValue + 1))) - _thirdValue
                                        If _secondValue > 0 Then

                                            Dim outt As String = mode.Invoke((_thirdValue + paf), (_secondValue - paf))

                                            Me.GarvetecDatasDataSet.GetMessageTable().Rows(rowIndex).Item("Column" & ref_id.ToString()) = outt.Replace(Chr(13), " "c).Replace(Chr(10), " "c)

                                        End If
                                    End If
                                End If

                                ' Incremented before the test, so after the sixth pass ref_id is 7
                                ' and the loop ends.
                                ref_id += 1
                            Loop Until ref_id > 6

                            ' Validate and EndEdit come before UpdateTable so that a pending edit
                            ' in a bound control or the binding source is committed to the table
                            ' first and saved with it.
                            Me.Validate()

                            Me.InProgressBindingSource.EndEdit()
                            ' Writes every changed message-table row to the database; an exception
                            ' here skips the refresh, sound and reselection below.
                            Me.InProgressTableAdapter.UpdateTable(Me.GarvetecDatasDataSet.GetMessageTable())

                            ' Refills the message table of Form1's GarvetecDatas through its
                            ' Lookup adapter, so the main form reads the values just saved.
                            My.Forms.Form1.Lookup.Fill(My.Forms.Form1.GarvetecDatas.GetMessageTable())

                            ' Background mode returns at once while the sound plays; the file is
                            ' looked up in Form1's CurrantDIR.
                            My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR & "\p3.wav", AudioPlayMode.Background)

                            ' Blocks the calling thread for half a second after the sound starts.
                            Threading.Thread.Sleep(500)

                            ' Makes the first grid row whose cell 0 matches the pattern current,
                            ' then stops searching; a cell with no value throws on ToString and
                            ' ends in the outer catch.
                            For xo As Integer = 0 To My.Forms.Form1.ItemsGrid.Rows.Count - 1

                                ' The pattern is "^[0-9]*$" with _lastSelectedItem appended as is,
                                ' so any regex metacharacters in the ID become part of the
                                ' pattern.
                                If Regex.IsMatch(My.Forms.Form1.ItemsGrid.Rows(xo).Cells.Item(0).Value.ToString(), "^[0-9]*$" & _lastSelectedItem.ToString()) Then

                                    My.Forms.Form1.ItemsGrid.CurrentCell = My.Forms.Form1.ItemsGrid.Rows(xo).Cells.Item(0)
                                    Exit For

                                End If
                            Next

                        End If

                    End If
                End If

            Catch ex As Exception

                ' Any exception inside the Try ends up here. Values already written into
                ' message-table rows stay in memory, and if the exception came before UpdateTable
                ' they are not saved by this method.
                MessageBox.Show("進捗無")
                Exit Sub
            End Try

        End If
    End Sub
End Class
