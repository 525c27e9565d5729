''' <summary>
''' Fills the grid from the table adapter on load; double-clicking a row copies that row's values
''' into Form1's controls and their bound data, plays a sound, then closes the form.
''' </summary>
Public Class Form10

#Region "フォーム読み込みイベント"
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ''****データベース内容をロード****
        Me.発送種類TableAdapter.Fill(Me.GarvetecDatasDataSet.GetAnswerTable)

    End Sub
#End Region

#Region "発送種類選択イベント"
    Private Sub DataGridView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDoubleClick

        Dim ht As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
        ' Double-clicks on the header row or below the last row give a negative index and do
        ' nothing.
        If ht.RowIndex < 0 Then Exit Sub

        '発送方法と送料を設定
        Form1.ComboBox1.Text = DataGridView1.Item(1, ht.RowIndex).Value
        Form1.ComboBox01.Text = DataGridView1.Item(1, ht.RowIndex).Value
        ' Pushes the new text straight into ComboBox1's bound data source.
        Form1.ComboBox1.DataBindings("Text").WriteValue()
        Dim checkText As String = String.Empty
        ' A null or empty cell in column 2 leaves TextBox4 and its bound value unchanged.
        If Not IsDBNull(DataGridView1.Item(2, ht.RowIndex).Value) Then
            checkText = DataGridView1.Item(2, ht.RowIndex).Value
            If Not checkText = String.Empty Then
                Form1.TextBox4.Text = DataGridView1.Item(2, ht.RowIndex).Value
                Form1.TextBox4.DataBindings("Text").WriteValue()
            End If
        End If

        '効果音
        My.Computer.Audio.Play(Form1.CurrantDIR & "\Sounds\kyu.wav", AudioPlayMode.Background)

        Me.Close()

    End Sub
#End Region

End Class
