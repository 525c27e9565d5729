' Loads three tables of a typed dataset through their table adapters when the form opens, then
' copies nine column values from one auction-table row into the controls of GroupBox2 and into
' ComboBox1, keeping the same values in an array. On closing, it validates, commits pending edits
' of the bound row and writes the country table back through its adapter. Two masked text boxes
' accept only digits and backspace.
Imports System.ComponentModel
Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GarvetecDatasDataSet As GarvetecDatasDataSet
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DGV1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DGV1TableAdapter As Dgv1TableAdapter
    Friend WithEvents UserSetTableAdapter As UserItemSetTableAdapter
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TableAdapterManager As TableAdapterManager
    Friend WithEvents UserSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CompletedDataOutputBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompletedDataOutputTableAdapter As GiTableAdapter
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' When this equals 1 the closing handler cancels the close with a system sound. It is declared
    ''' As Object, so the comparison is late-bound.
    ''' </summary>
    Dim _counter As Object
    ''' <summary>
    ''' The validate, commit and update steps below run whether or not the close is cancelled.
    ''' </summary>
    Private Sub ValidateBeforeClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If _counter = 1 Then
            System.Media.SystemSounds.Hand.Play()
            e.Cancel = True
        End If
        ' Validate pushes the focused control's pending value into its binding, and EndEdit then
        ' commits the current row, so the update sees the last edit.
        Me.Validate()
        Me.CompletedDataOutputBindingSource.EndEdit()

        Me.CompletedDataOutputTableAdapter.UpdateTable(Me.GarvetecDatasDataSet.GetCountryTable())
    End Sub
    ''' <summary>
    ''' Nine slots, indices 0 to 8, one for each pass of the load loop.
    ''' </summary>
    Dim _cachedValues(8) As Object
    Private Sub LoadRecordData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tables must be filled before the lines below read rows from them.
        Me.CompletedDataOutputTableAdapter.Fill23(Me.GarvetecDatasDataSet.GetCountryTable())

        Me.UserSetTableAdapter.Fill(Me.GarvetecDatasDataSet.GetSellerTable())

        Me.DGV1TableAdapter.Fill(Me.GarvetecDatasDataSet.GetAuctionTable())

        ' This is the row at index 1, the second row, and access throws if the table has fewer
        ' than two rows.
        Dim k As System.Data.DataRow = Me.GarvetecDatasDataSet.GetAuctionTable().Rows(1)
        ' Because a fixed string is added first, the nine row values land at combo indices 1 to 9.
        ComboBox1.Items.Add(StringTable.GetString(1992097390))
        ' Pass i targets the control with suffix i+1 and the column with suffix 8+i. For example,
        ' i=0 maps control 1 to column 8, and i=8 maps control 9 to column 16.
        For i As Integer = 0 To 8
            Me.GroupBox2.Controls(StringTable.GetString(1992040056) & (i + 1).ToString).Text = k.Item(StringTable.GetString(1992044331) & (8 + i).ToString)
            Me.ComboBox1.Items.Add(k.Item(StringTable.GetString(1992044331) & (8 + i).ToString))

            _cachedValues(i) = k.Item(StringTable.GetString(1992044331) & (8 + i).ToString)
        Next
        ' A DBNull in this column of the first country row is replaced with an empty string, so
        ' the field holds a string value.
        If IsDBNull(Me.GarvetecDatasDataSet.GetCountryTable().Rows(0).Item(StringTable.GetString(1992215913))) Then
            Me.GarvetecDatasDataSet.GetCountryTable().Rows(0).Item(StringTable.GetString(1992215913)) = String.Empty
        End If

        Panel1.Visible = False

    End Sub
    ''' <summary>
    ''' Digits and backspace leave num at 0. Any other key sets Handled, which stops the character
    ''' from reaching the box.
    ''' </summary>
    Private Sub OnDigitKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaskedTextBox2.KeyPress
        Dim num As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back Then
            num = 0
        Else
            num = 1
        End If

        If num <> 0 Then
            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' Uses the same digit-and-backspace filter as the MaskedTextBox2 handler, applied here to
    ''' MaskedTextBox1.
    ''' </summary>
    Private Sub FilterDigitKeys(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaskedTextBox1.KeyPress
        Dim num As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back Then
            num = 0
        Else
            num = 1
        End If

        If num <> 0 Then
            e.Handled = True
        End If
    End Sub
End Class
