' Handles a menu command that removes one product, by ProductID, from the return, refund and
' invoice tables, saves them and reloads them. It also draws right-aligned text in the grid's
' columns past index 6. It plays a sound when the grid selection changes. Failures are reported by
' the system Hand sound, and success by 0.wav in CurrantDIR.
Imports Microsoft.Office.Interop

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first match in each table is deleted, in the order return, refund, invoice. Only a
    ''' missing return row or a failed save sets i. Missing refund or invoice rows are skipped
    ''' silently.
    ''' </summary>
    Private Sub DeleteSelectedItem(sender As Object, e As EventArgs) Handles 指定中DATAナビ初期化するToolStripMenuItem.Click
        Dim ProductID = TextBox06.Text.ToString
        Dim foundRows As DataRow()
        Dim indexl As Object
        Dim i As Integer = 0

        ' Quotes are doubled so an apostrophe in the ID cannot break the filter. Only the row
        ' whose ProductID is the whole text is removed.
        foundRows = GarvetecDatas.GetReturnTable.Select("ProductID = '" & ProductID.Replace("'", "''") & "'")
        Try
            ' If nothing matches, foundRows(0) throws and the Catch runs. For example, an ID
            ' absent from the return table plays Hand and blocks the success sound.
            indexl = GarvetecDatas.GetReturnTable.Rows.IndexOf(foundRows(0))

            GarvetecDatas.GetReturnTable.Rows(indexl).Delete()
        Catch ex As Exception
            System.Media.SystemSounds.Hand.Play()
            i = 1
        End Try
        Try
            foundRows = GarvetecDatas.GetRefundTable.Select("ProductID = '" & ProductID.Replace("'", "''") & "'")

            indexl = GarvetecDatas.GetRefundTable.Rows.IndexOf(foundRows(0))
            GarvetecDatas.GetRefundTable.Rows(indexl).Delete()
        Catch ex As Exception

        End Try
        Try
            foundRows = GarvetecDatas.GetInvoiceTable.Select("ProductID = '" & ProductID.Replace("'", "''") & "'")

            indexl = GarvetecDatas.GetInvoiceTable.Rows.IndexOf(foundRows(0))
            GarvetecDatas.GetInvoiceTable.Rows(indexl).Delete()
        Catch ex As Exception

        End Try

        Try
            ' Validate and each EndEdit commit pending bound edits before the matching Update
            ' writes the deletions. The Fill calls then reload the three tables from the source.
            Me.Validate()
            Me.GetDataSource06.EndEdit()
            Me.GetRecordSet06.Update(GarvetecDatas.GetReturnTable)

            Me.GetDataSource07.EndEdit()
            Me.GetRecordSet07.Update(GarvetecDatas.GetRefundTable)

            Me.GetDataSource08.EndEdit()
            Me.GetRecordSet08.UpdateTable(GarvetecDatas.GetInvoiceTable)
            Me.GetRecordSet06.Fill(GarvetecDatas.GetReturnTable)
            Me.GetRecordSet07.Fill(GarvetecDatas.GetRefundTable)
            Me.GetRecordSet08.Fill13(GarvetecDatas.GetInvoiceTable)
        Catch ex As Exception
            ' A failed save plays the error sound and stops the success sound, as a missing row does.
            System.Media.SystemSounds.Hand.Play()
            i = 1
        End Try
        Browser.Navigate("http://www.sdnet.ir/bourse.aspx")
        ' The list is cleared whether or not the delete succeeded.
        ItemList.Items.Clear()
        ' i stays 0 only when the return row was found and every save and reload succeeded.
        If i = 0 Then
            My.Computer.Audio.Play(CurrantDIR & "\0.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub PaintRightAlignedCell(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        ' Columns with index 7 and above are drawn here. Setting e.Handled stops the grid's own
        ' drawing of them, while lower columns keep default painting.
        If e.ColumnIndex > 6 Then

            Dim selected = (e.State And DataGridViewElementStates.Selected) <> 0

            e.PaintBackground(e.ClipBounds, selected)

            Dim v = e.Value
            ' A null value is drawn as empty text.
            Dim value = If(v Is Nothing, "", v.ToString())

            ' When the cell is selected, the selection colour is used so the text stays readable
            ' on the selected background.
            Dim fore As Color = If(selected, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor)


            Dim flags As TextFormatFlags = TextFormatFlags.Right Or _
                                           TextFormatFlags.VerticalCenter

            TextRenderer.DrawText(e.Graphics, value, e.CellStyle.Font, e.CellBounds, fore, flags)

            e.Handled = True

        End If
    End Sub

    Private Sub OnRowSelected(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged

        ' An empty grid has no CurrentCell, so leaving early avoids reading it.
        If DataGridView1.RowCount = 0 Then

            Exit Sub
        End If

        Dim raw As Integer = DataGridView1.CurrentCell.RowIndex
        Dim value As Object = DataGridView1.Item("ProductID", DataGridView1.CurrentCell.RowIndex).Value

        ' DBNull becomes an empty string.
        If IsDBNull(value) Then
            value = String.Empty
        End If

        Try

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Reials IDX")
            Exit Sub
        End Try
        ' The same 0.wav plays on each selection change while the grid has rows.
        My.Computer.Audio.Play(CurrantDIR & "\0.wav", AudioPlayMode.Background)

    End Sub

End Class
#Enable Warning BC42105 ' Function doesn't return a value on all code paths
#Enable Warning BC42105 ' Function doesn't return a value on all code paths
