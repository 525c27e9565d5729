''' <summary>
''' A form for editing one record. On load it copies the selected grid row's nine fields from Form1,
''' plus three other Form1 values, into its own controls. On save it checks that every filled date
''' is on or after 2010-01-01. It then finds the table row whose id matches the grid's "Label" cell,
''' writes the nonblank fields, price and name into that row, saves the table and closes.
''' </summary>
Public Class Form7

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'このコード行はデータを 'GarvetecDatasDataSet.取引中' テーブルに読み込みます。必要に応じて移動、または削除をしてください。
        Me.ActiveTradeTableAdapter.Fill(Me.GarvetecDataSet.GetMessageTable)

        Dim Caption As String
        ' If any header lookup or control lookup throws, the exception is swallowed and the
        ' remaining labels keep their designer text.
        Try
            For i = 1 To 9 Step 1
                Caption = Form1.ItemsGrid.Columns("Label" & i.ToString & "1").HeaderText
                Controls("Label" & i).Text = Caption
            Next
        Catch ex As Exception
        End Try

        Dim text1 As String
        Try
            For i = 1 To 9 Step 1
                ' The row index comes from Form1.dgvid. A Nothing cell value throws at ToString
                ' and ends the filling loop early.
                text1 = Form1.ItemsGrid("Label" & i.ToString & "1", Form1.dgvid).Value.ToString()
                Controls("MaskedTextBox" & i).Text = text1
            Next
        Catch ex As Exception
        End Try

        PriceTextBox.Text = Form1.Label10.Text
        NameTextBox.Text = Form1.SecondaryTextBox.Text
        NoteTextBox.Text = Form1.TextBox5.Text

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        'MINが２０１０年１月１日以降
        Dim zz As Long = 0
        Try
            For i = 1 To 9
                ' Slashes, backslashes and spaces are stripped so the date compares as a number.
                ' For example, "2009/12/31" becomes 20091231, which is below 20100101, so the save
                ' is refused.
                Dim str As String = Controls("MaskedTextBox" & i).Text.Replace("/", String.Empty).Replace("\", String.Empty).Replace(" ", String.Empty)
                If str <> String.Empty Then
                    zz = Long.Parse(str)
                    If zz < 20100101 Then
                        MessageBox.Show("２０１０年１月１日以降の日付を入力してください")
                        Exit Sub
                    End If
                End If
            Next
        Catch ex As Exception
        End Try

        Dim row As Integer = 0
        Try
            For i = 1 To 9
                Dim yy = Form1.ItemsGrid("Label", Form1.dgvid).Value
                ' If no row has this id, x(0) throws and the handler reports that the data was not
                ' found.
                Dim x As DataRow() = GarvetecDataSet.GetMessageTable.Select("id = " & yy.ToString & "")
                row = GarvetecDataSet.GetMessageTable.Rows.IndexOf(x(0))
                ' A blank box leaves the stored column value unchanged.
                If Me.Controls("MaskedTextBox" & i).Text.ToString <> "" Then
                    Me.GarvetecDataSet.GetMessageTable.Rows(row)("Label" & i.ToString) = Me.Controls("MaskedTextBox" & i).Text.ToString
                End If
            Next
        Catch ex As Exception
            MessageBox.Show("対象のデータが見つかりません")
            Exit Sub
        End Try

        Me.GarvetecDataSet.GetMessageTable.Rows(row)("商品") = Me.PriceTextBox.Text.ToString
        Me.GarvetecDataSet.GetMessageTable.Rows(row)("数量") = Me.NameTextBox.Text.ToString

        ' Pending binding edits are committed before UpdateTable writes the table.
        Me.Validate()
        Me.ActiveTradeBindingSource.EndEdit()

        Me.ActiveTradeTableAdapter.UpdateTable(Me.GarvetecDataSet.GetMessageTable)
        Me.Close()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
