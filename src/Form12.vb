' Loads three dataset tables when the form opens, then copies nine folder names from one row of
' the auction table into the GroupBox2 check box captions, the ComboBox1 list and the
' _optionButtons array. On closing, the form may cancel the close with a warning sound when
' _cachedCount equals 1, but it then validates, ends the edit and writes the currency table back
' through its adapter either way. Two key-press handlers limit MaskedTextBox1 and MaskedTextBox2
' to digits and backspace.
Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GarvetecDatasDataSet As ZalvaZo.GarvetecDatasDataSet
    Friend WithEvents DGV1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DGV1TableAdapter As ZalvaZo.Dgv1TableAdapter
    Friend WithEvents TableAdapterManager As ZalvaZo.TableAdapterManager
    Friend WithEvents 出品中データー出力BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 出品中データー出力TableAdapter As ZalvaZo.RecordTableAdapter
    Friend WithEvents User項目SetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents User項目SetTableAdapter As ZalvaZo.UserItemSetTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

#Region "変数宣言"
    Private _cachedCount As Object
    ''' <summary>
    ''' Upper bound 8 gives nine slots, indices 0 to 8, one per pass of the load loop.
    ''' </summary>
    Private _optionButtons(8) As Object
#End Region

#Region "フォームロード"
    Private Sub FillListingData(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three tables are filled before any rows are read below, because the code after this
        ' indexes into the auction and currency tables.
        Me.User項目SetTableAdapter.Fill(Me.GarvetecDatasDataSet.GetSellerTable())
        Me.出品中データー出力TableAdapter.Fill3(Me.GarvetecDatasDataSet.GetCurrencyTable())
        Me.DGV1TableAdapter.Fill(Me.GarvetecDatasDataSet.GetAuctionTable())

        ' ビューの項目その１にコンボボックスの選択リストを追加
        Dim dr As DataRow = CType(Me.GarvetecDatasDataSet.GetAuctionTable().Rows(1), DataRow)

        ' This placeholder takes index 0, so the nine folder names land at ComboBox1 indices 1 to
        ' 9.
        ComboBox1.Items.Add("フォルダ未登録")

        ' Column numbers run from 8 to 16: at i = 0, CheckBox1 gets column フォルダ名_8, and at i = 8,
        ' CheckBox9 gets column フォルダ名_16.
        For i As Integer = 0 To 8
            ' The check box is found by name among GroupBox2's direct child controls, so CheckBox1
            ' to CheckBox9 must sit directly in that group box.
            GroupBox2.Controls("CheckBox" + (i + 1).ToString).Text = CStr(dr("フォルダ名_" + (8 + i).ToString))
            ComboBox1.Items.Add(dr("フォルダ名_" + (8 + i).ToString))

            _optionButtons(i) = dr("フォルダ名_" + (8 + i).ToString)
        Next

        'データベース上の「無し」をテキストボックス上で「空」に置き換える
        If IsDBNull(Me.GarvetecDatasDataSet.GetCurrencyTable().Rows(0)("フォルダ名_1")) Then
            ' Writing into the row changes the table value itself, not just what the bound text
            ' box shows.
            Me.GarvetecDatasDataSet.GetCurrencyTable().Rows(0)("フォルダ名_1") = String.Empty
        End If

        Panel1.Visible = False

    End Sub

#End Region

#Region "フォーム終了"
    Private Sub ValidateAndSaveListing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        '★テキストボックスまからデータ保存をするコードは必ず実行コードに入れる
        If _cachedCount = 1 Then
            '制約に触れた場合、警告音を鳴らし、閉じる処理を中止
            System.Media.SystemSounds.Hand.Play()

            ' Cancelling keeps the form open, but the save steps below still run because they sit
            ' outside this If.
            e.Cancel = True
        End If

        ' The order matters: Validate commits the focused control's pending text, EndEdit pushes
        ' it into the table, and only then does the adapter write the table.
        Me.Validate()
        Me.出品中データー出力BindingSource.EndEdit()
        Me.出品中データー出力TableAdapter.UpdateRecords(Me.GarvetecDatasDataSet.GetCurrencyTable())

    End Sub

#End Region

#Region "テキストボックス入力制限"
    'テキストボックス入力制限文字は数字のみ、文字入ると警告音を発し、バック。
    Private Sub FilterNumericInput(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaskedTextBox1.KeyPress

        Dim flg As Integer
        ' Only "0" to "9" and backspace count as allowed; every other key, including control keys
        ' like Enter, is rejected.
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) _
        OrElse e.KeyChar = ControlChars.Back Then
            flg = 0 '数字 or バックスペース
        Else
            flg = 1 '上記以外
        End If

        ' Setting Handled stops the rejected character from reaching the masked text box.
        If flg <> 0 Then
            '数字以外の文字入力の場合、入力値を無効
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same digit-and-backspace filter as the handler above, attached to MaskedTextBox2.
    ''' </summary>
    Private Sub FilterNumericEntry(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaskedTextBox2.KeyPress
        Dim flg As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) _
        OrElse e.KeyChar = ControlChars.Back Then
            flg = 0 '数字 or バックスペース
        Else
            flg = 1 '上記以外
        End If

        If flg <> 0 Then
            '数字以外の文字入力の場合、入力値を無効
            e.Handled = True
        End If

    End Sub
#End Region


End Class
