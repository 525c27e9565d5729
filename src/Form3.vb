' Loads a shared data set through many table adapters when the form opens, fills numbered text
' boxes from fixed rows, and shows a path read from a text file. On closing, it copies those boxes
' back into the same rows and writes the tables back through their adapters. Keystroke handlers
' limit what can be typed, and check box handlers keep paired options from both being checked.
' Buttons add or delete rows in the Setting and Banner tables. The load and save loops must stay
' mirror images: the same row index, column offset and text box number offset in both directions.
Imports System.IO
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label

    ''' <summary>
    ''' Handles the same Load event as LoadFormData but does nothing, so all loading happens in
    ''' LoadFormData.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Every table is filled before any row is read. The seller table must hold at least three
    ''' rows, the auction table at least two, and the buyer and vote tables at least one, because
    ''' those Rows indexes sit outside any Try and would end the handler.
    ''' </summary>
    Private Sub LoadFormData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _userSetTableAdapter.Fill(_garvetecDatasDataSet.GetSellerTable())
        accountRegistrationTableAdapter.Fill(_garvetecDatasDataSet.GetPromotionTable())
        shippingOption2TableAdapter.Fill(_garvetecDatasDataSet.GetBannerTable())
        _timeSpecTableAdapter.Fill(_garvetecDatasDataSet.GetRegionTable())
        _printListTableAdapter.Fill5(_garvetecDatasDataSet.GetSettingTable())
        _otherSettingsTableAdapter.Fill(_garvetecDatasDataSet.GetTransferTable())
        RecordStore.Fill21(_garvetecDatasDataSet.GetVoteTable())
        RecordView.Fill(_garvetecDatasDataSet.GetExportTable())
        RecordList.Fill(_garvetecDatasDataSet.GetAnswerTable())
        RecordSource.Fill(_garvetecDatasDataSet.GetQuestionTable())
        _userSetC4TableAdapter.Fill(_garvetecDatasDataSet.GetFeedbackTable())
        _acquireToolCTableAdapter.Fill18(_garvetecDatasDataSet.GetPaymentTable())
        _acquireToolFTableAdapter.Fill16(_garvetecDatasDataSet.GetShippingTable())
        _acquireToolRTableAdapter.Fill19(_garvetecDatasDataSet.GetReviewTable())
        _reviewTextTableAdapter.Fill(_garvetecDatasDataSet.GetAlertTable())
        _webOrgSetTableAdapter.Fill20(_garvetecDatasDataSet.GetItemTable())
        _dgv1TableAdapter.Fill(_garvetecDatasDataSet.GetAuctionTable())
        _userSetC3TableAdapter.Fill(_garvetecDatasDataSet.GetOrderTable())
        _userSetC2TableAdapter.Fill(_garvetecDatasDataSet.GetImageTable())
        _userSetC1TableAdapter.Fill(_garvetecDatasDataSet.GetCategoryTable())
        _userSetTableAdapter.Fill(_garvetecDatasDataSet.GetSellerTable())
        _userInfoTableAdapter.Fill(_garvetecDatasDataSet.GetBuyerTable())

        Dim FileText As String
        Dim AddressRow As DataRow
        Dim SettingsReader As StreamReader
        Dim StartIndex, EndIndex As Integer
        Dim SellerRow1 As DataRow = _garvetecDatasDataSet.GetSellerTable().Rows(0)
        Dim SellerRow2 As DataRow = _garvetecDatasDataSet.GetSellerTable().Rows(1)
        Dim SellerRow3 As DataRow = _garvetecDatasDataSet.GetSellerTable().Rows(2)

        For I = 0 To 5
            Try
                ' CStr throws on a DBNull value, so a null column leaves this box unchanged, while
                ' the other two rows use ToString, which yields an empty string.
                GroupBox46.Controls("TextBox" & (I + 98).ToString).Text = CStr(SellerRow1("D" & (I + 1).ToString))
            Catch ex As Exception
            End Try

            Try
                GroupBox38.Controls("TextBox" & (I + 127).ToString).Text = SellerRow2("D" & (I + 1).ToString).ToString
            Catch ex As Exception
            End Try

            Try
                GroupBox31.Controls("TextBox" & (I + 110).ToString).Text = SellerRow3("D" & (I + 1).ToString).ToString
            Catch ex As Exception
            End Try
        Next

        ' The second auction row (index 1) maps columns D8 to D16 onto TextBox85 to TextBox93 in
        ' GetGroupBox4; I=0 gives D8 into TextBox85, and I=8 gives D16 into TextBox93.
        AddressRow = _garvetecDatasDataSet.GetAuctionTable().Rows(1)
        For I = 0 To 8
            Try
                GetGroupBox4.Controls("TextBox" & (I + 85).ToString).Text = AddressRow("D" & (I + 8).ToString).ToString
            Catch ex As Exception
            End Try
        Next

        ' Only ever sets the option to checked. Checking PrimaryOption also checks _checkBox3
        ' through CheckPartnerOnFirstChecked, which in turn clears _checkBox5 through
        ' UncheckOptionOne.
        If _garvetecDatasDataSet.GetBuyerTable().Rows(0)(StringTable.GetString(1992196333)) <> StringTable.GetString(1992044318) Then
            PrimaryOption.Checked = True
        End If

        ' Clearing first leaves the list holding only the printers installed now.
        SelectionComboBox.Items.Clear()
        Dim PrinterName As String
        For Each PrinterName In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            SelectionComboBox.Items.Add(PrinterName)
        Next

        Try
            ' The stored printer name is shown even if it is not among the listed printers; a
            ' missing row or column leaves the text as it was.
            SelectionComboBox.Text = _garvetecDatasDataSet.GetTransferTable().Rows(0)(StringTable.GetString(1992226102)).ToString
        Catch ex As Exception
        End Try

        HistoryGrid.Columns(0).Visible = False
        DetailsGrid.Columns(0).Visible = False

        ' The whole file is read, then the text between two markers is taken. The file must exist
        ' and contain the first marker, since IndexOf returning -1 there makes the second search
        ' throw.
        StartIndex = 1
        EndIndex = -1
        SettingsReader = New StreamReader(My.Forms.Form1.CurrantDIR & StringTable.GetString(1992085704), System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)))
        FileText = SettingsReader.ReadToEnd()
        SettingsReader.Close()
        StartIndex = FileText.IndexOf(StringTable.GetString(1992085664), 0)
        EndIndex = FileText.IndexOf(StringTable.GetString(1992085681), StartIndex)
        ' The value starts 8 characters past where the first marker begins. With the first marker
        ' at 10 and the second at 30, the result is Substring(18, 12). When the two are exactly 8
        ' apart, nothing lies between them, so Form1's CurrantDIR is shown instead.
        If EndIndex - StartIndex - 8 = 0 Then
            SeventhTextBox.Text = My.Forms.Form1.CurrantDIR
        Else
            SeventhTextBox.Text = FileText.Substring(StartIndex + 8, EndIndex - StartIndex - 8)
        End If

        ' Both vote checks compare against the same fixed string as the buyer check and only ever
        ' check their radio button, never clear it.
        If _garvetecDatasDataSet.GetVoteTable().Rows(0)(StringTable.GetString(1992227003)) <> StringTable.GetString(1992044318) Then
            radioButton27.Checked = True
        End If
        If _garvetecDatasDataSet.GetVoteTable().Rows(0)(StringTable.GetString(1992226992)) <> StringTable.GetString(1992044318) Then
            _radioButton24.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Runs while the form is closing and never sets e.Cancel. Validate pushes the focused
    ''' control's pending edit into its binding before anything is written. The buyer table is saved
    ''' first, before the box values are copied back.
    ''' </summary>
    Private Sub SaveFormData(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Validate()
        _userInfoBindingSource.EndEdit()
        _userInfoTableAdapter.Update(_garvetecDatasDataSet.GetBuyerTable())

        ' Mirror of the load mapping: TextBox(98+I), TextBox(127+I) and TextBox(110+I) write
        ' column D(I+1) of seller rows 0, 1 and 2. Writing a row marks it modified, so the seller
        ' update below sends it.
        For I = 0 To 5
            Try
                Dim CurrRow1 = _garvetecDatasDataSet.GetSellerTable().Rows(0)
                CurrRow1("D" & (I + 1).ToString) = GroupBox46.Controls("TextBox" & (I + 98).ToString).Text
            Catch ex As Exception
            End Try

            Try
                Dim CurrRow2 = _garvetecDatasDataSet.GetSellerTable().Rows(1)
                CurrRow2("D" & (I + 1).ToString) = GroupBox38.Controls("TextBox" & (I + 127).ToString).Text
            Catch ex As Exception
            End Try

            Try
                Dim CurrRow3 = _garvetecDatasDataSet.GetSellerTable().Rows(2)
                CurrRow3("D" & (I + 1).ToString) = GroupBox31.Controls("TextBox" & (I + 110).ToString).Text
            Catch ex As Exception
            End Try

        Next

        ' Mirror of the auction load: TextBox85 to TextBox93 write D8 to D16 of auction row 1,
        ' before that table is updated next.
        For I = 0 To 8
            Try
                Dim CurrRow1 = _garvetecDatasDataSet.GetAuctionTable().Rows(1)
                CurrRow1("D" & (I + 8).ToString) = GetGroupBox4.Controls("TextBox" & (I + 85).ToString).Text
            Catch ex As Exception
            End Try
        Next

        _dgv1BindingSource.EndEdit()
        _dgv1TableAdapter.Update(_garvetecDatasDataSet.GetAuctionTable())

        _userSetBindingSource.EndEdit()
        _userSetTableAdapter.Update(_garvetecDatasDataSet.GetSellerTable())

        _userSetC1BindingSource.EndEdit()
        _userSetC1TableAdapter.Update(_garvetecDatasDataSet.GetCategoryTable())

        _userSetC2BindingSource.EndEdit()
        _userSetC2TableAdapter.Update(_garvetecDatasDataSet.GetImageTable())

        _userSetC3BindingSource.EndEdit()
        _userSetC3TableAdapter.Update(_garvetecDatasDataSet.GetOrderTable())

        _userSetC4BindingSource.EndEdit()
        _userSetC4TableAdapter.Update(_garvetecDatasDataSet.GetFeedbackTable())

        _webOrgSetBindingSource.EndEdit()
        _webOrgSetTableAdapter.Update(_garvetecDatasDataSet.GetItemTable())

        _acquireToolCBindingSource.EndEdit()
        _acquireToolCTableAdapter.Update(_garvetecDatasDataSet.GetPaymentTable())

        _acquireToolFBindingSource.EndEdit()
        _acquireToolFTableAdapter.Update(_garvetecDatasDataSet.GetShippingTable())

        _acquireToolRBindingSource.EndEdit()
        _acquireToolRTableAdapter.Update(_garvetecDatasDataSet.GetReviewTable())

        _reviewTextBindingSource.EndEdit()
        _reviewTextTableAdapter.Update(_garvetecDatasDataSet.GetAlertTable())

        StoreBindingSource.EndEdit()
        RecordStore.UpdateData(_garvetecDatasDataSet.GetVoteTable())

        BindingSource3.EndEdit()
        RecordView.Update(_garvetecDatasDataSet.GetExportTable())

        BindingSource1.EndEdit()
        RecordSource.Update(_garvetecDatasDataSet.GetQuestionTable())

        ' An empty phone box forces the email box empty, and its binding writes that to the row
        ' before the remaining bindings are committed.
        If PhoneBox.Text = String.Empty Then EmailBox.Text = String.Empty : EmailBox.DataBindings("Text").WriteValue()

        ' The banner table has no update here; AddItemRecord and DeleteSelectedItemRecord save it
        ' as soon as they change it.
        _otherSettingsBindingSource.EndEdit()
        _otherSettingsTableAdapter.Update(_garvetecDatasDataSet.GetTransferTable())

        _printListBindingSource.EndEdit()
        ' Rows that AddNewRecord adds to the setting table stay only in memory until this update
        ' on closing.
        _printListTableAdapter.UpdateTable(_garvetecDatasDataSet.GetSettingTable())

        _timeSpecBindingSource.EndEdit()
        _timeSpecTableAdapter.Update(_garvetecDatasDataSet.GetRegionTable())

        accountRegistrationBindingSource.EndEdit()
        accountRegistrationTableAdapter.Update(_garvetecDatasDataSet.GetPromotionTable())

        ' A second update of the seller table sends any seller changes made after the first one.
        ' Rows already saved were accepted by that update and send nothing again.
        _userSetBindingSource.EndEdit()
        _userSetTableAdapter.Update(_garvetecDatasDataSet.GetSellerTable())
    End Sub

    Private Sub AllowDigitsOnly(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles _textBox12.KeyPress, SecondPhoneTextBox.KeyPress
        ' Allows digits (codes 48 to 57), backspace (code 8) and the period, plus any key typed
        ' while Ctrl is held, so Ctrl shortcuts still reach the box. All other characters are
        ' blocked.
        If (e.KeyChar < ChrW(48) OrElse e.KeyChar > ChrW(57)) _
         AndAlso e.KeyChar <> ChrW(8) _
         AndAlso e.KeyChar <> CChar(".") _
         AndAlso (Control.ModifierKeys And Keys.Control) <> Keys.Control Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' GetOptionBox03 and GetOptionBox02 exclude each other. Setting the other box to False
    ''' re-enters its handler with Checked False, which does nothing, so the calls never loop.
    ''' Unchecking one never checks the other, so both may end up clear.
    ''' </summary>
    Private Sub UncheckPartnerWhenChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetOptionBox03.CheckedChanged
        Select Case GetOptionBox03.Checked
            Case True
                GetOptionBox02.Checked = False

        End Select
    End Sub
    Private Sub UncheckFirstWhenPartnerChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetOptionBox02.CheckedChanged
        Select Case GetOptionBox02.Checked
            Case True
                GetOptionBox03.Checked = False

        End Select
    End Sub
    ''' <summary>
    ''' Works one way only: checking PrimaryOption checks _checkBox3, but clearing it leaves
    ''' _checkBox3 as it is.
    ''' </summary>
    Private Sub CheckPartnerOnFirstChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrimaryOption.CheckedChanged
        Select Case PrimaryOption.Checked
            Case True
                _checkBox3.Checked = True

        End Select
    End Sub
    ''' <summary>
    ''' PartnerCheckBox and _checkBox41 exclude each other in the same way as the GetOptionBox pair.
    ''' </summary>
    Private Sub UncheckSecondWhenChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartnerCheckBox.CheckedChanged
        Select Case PartnerCheckBox.Checked
            Case True
                _checkBox41.Checked = False

        End Select
    End Sub
    Private Sub UncheckFirstWhenSecondChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _checkBox41.CheckedChanged
        Select Case _checkBox41.Checked
            Case True
                PartnerCheckBox.Checked = False

        End Select
    End Sub

    ''' <summary>
    ''' The save dialog only picks a name and writes no file; with OverwritePrompt and
    ''' CheckPathExists off, an existing or not-yet-existing path is accepted without questions. The
    ''' start folder is garvetecImage under the process's current directory.
    ''' </summary>
    Private Sub ChooseSavePathForDirectory(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim newCompName As String = String.Empty
        Dim ofd As New SaveFileDialog
        ofd.FileName = String.Empty
        ofd.Filter = "System Functions|*.Garvetec|CRD Files|*.crd|bin Files (*.bin)|*.bin"
        Dim dirr As String = System.IO.Directory.GetCurrentDirectory()
        ofd.InitialDirectory = dirr & "\garvetecImage"
        ofd.Title = "  برجاء ادخال اسم المساحة  "
        ofd.RestoreDirectory = False
        ofd.OverwritePrompt = False
        ofd.CheckPathExists = False

        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' WriteValue pushes the chosen path into EmailBox's bound data at once, rather than
            ' waiting for the binding's own update.
            EmailBox.Text = ofd.FileName
            EmailBox.DataBindings.Item("Text").WriteValue()
        End If
    End Sub

    Private Sub ChooseSavePathForText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim newCompName As String = String.Empty
        Dim ofd As New SaveFileDialog
        ofd.FileName = String.Empty
        ofd.Filter = "System Functions|*.Garvetec|CRD Files|*.crd|bin Files (*.bin)|*.bin"
        Dim dirr As String = System.IO.Directory.GetCurrentDirectory()
        ofd.InitialDirectory = dirr & "\garvetecImage"
        ofd.Title = "  برجاء ادخال اسم المساحة  "
        ofd.RestoreDirectory = False
        ofd.OverwritePrompt = False
        ofd.CheckPathExists = False

        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Only the box text is set; AddNewRecord later stores it in the IMG column.
            AddressBox.Text = ofd.FileName
        End If
    End Sub

    ''' <summary>
    ''' Adds a setting row numbered one above the largest existing IDE: a maximum of 7 gives IDE
    ''' "8". When Compute fails or its result cannot be incremented, numbering starts at 1.
    ''' </summary>
    Private Sub AddNewRecord(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim LeadCols3 As Object
        Try
            LeadCols3 = _garvetecDatasDataSet.GetSettingTable().Compute("Max(IDE)", String.Empty)
            LeadCols3 = LeadCols3 + 1
        Catch ex As Exception
            LeadCols3 = 1
        End Try


        Dim NewDataRow2 As DataRow = _garvetecDatasDataSet.GetSettingTable().NewRow
        NewDataRow2.Item("IDE") = LeadCols3.ToString

        NewDataRow2.Item("EMDAD") = NameBox.Text
        NewDataRow2.Item("IMG") = AddressBox.Text


        ' The row is only added in memory; it reaches the database when SaveFormData runs on
        ' closing.
        _garvetecDatasDataSet.GetSettingTable().Rows.Add(NewDataRow2)
        My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR & "\Beep.wav", AudioPlayMode.Background)
        NameBox.Text = String.Empty
        AddressBox.Text = String.Empty
    End Sub

    Private Sub UncheckOptionOne(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _checkBox3.CheckedChanged
        _checkBox5.Checked = False
    End Sub

    Private Sub UncheckOptionTwo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBox7.CheckedChanged
        checkBox6.Checked = False
    End Sub

    Private Sub UncheckOptionThree(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox09.CheckedChanged
        CheckBox08.Checked = False
    End Sub

    Private Sub UncheckOptionFour(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _checkBox2.CheckedChanged
        _checkBox4.Checked = False
    End Sub

    ''' <summary>
    ''' Counts the bytes of the text as it stands before this key, in the same encoding used for the
    ''' settings file. At 254 bytes or more, only backspace passes. Text of 253 bytes still accepts
    ''' one more character, which may be multi-byte and push the total past 254. Delete does not
    ''' raise KeyPress, so it keeps working.
    ''' </summary>
    Private Sub LimitFirstFieldBytes(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EighthTextBox.KeyPress
        Dim mCount As Integer
        Dim mValue As String
        mValue = sender.Text
        mCount = System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)).GetByteCount(mValue)

        If mCount >= 254 Then
            If e.KeyChar = ChrW(8) Then
                e.Handled = False
            Else
                e.Handled = True

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same 254-byte limit as LimitFirstFieldBytes, for SixthTextBox.
    ''' </summary>
    Private Sub LimitSecondFieldBytes(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthTextBox.KeyPress
        Dim mCount As Integer
        Dim mValue As String

        mValue = sender.Text
        mCount = System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)).GetByteCount(mValue)

        If mCount >= 254 Then
            If e.KeyChar = ChrW(8) Then
                e.Handled = False
            Else
                e.Handled = True

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same 254-byte limit as LimitFirstFieldBytes, for FifthTextBox.
    ''' </summary>
    Private Sub LimitThirdFieldBytes(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FifthTextBox.KeyPress
        Dim mCount As Integer
        Dim mValue As String

        mValue = sender.Text
        mCount = System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)).GetByteCount(mValue)

        If mCount >= 254 Then
            If e.KeyChar = ChrW(8) Then
                e.Handled = False
            Else
                e.Handled = True

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same 254-byte limit as LimitFirstFieldBytes, for GetTextBox10.
    ''' </summary>
    Private Sub LimitFourthFieldBytes(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetTextBox10.KeyPress
        Dim mCount As Integer
        Dim mValue As String

        mValue = sender.Text
        mCount = System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)).GetByteCount(mValue)

        If mCount >= 254 Then
            If e.KeyChar = ChrW(8) Then
                e.Handled = False
            Else
                e.Handled = True

            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the typed text as a new banner row only when the combo box is not empty. IDE is one
    ''' above the current maximum, or 0 when that cannot be computed (AddNewRecord starts at 1
    ''' instead).
    ''' </summary>
    Private Sub AddItemRecord(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button5.Click
        If Not GetComboBox1.Text = String.Empty Then

            Dim LeadCols5 As Object
            Try
                LeadCols5 = _garvetecDatasDataSet.GetBannerTable().Compute("Max(IDE)", String.Empty)
                LeadCols5 = LeadCols5 + 1

            Catch ex As Exception
                LeadCols5 = 0

            End Try
            Dim NewS37 As DataRow = (_garvetecDatasDataSet.GetBannerTable().NewRow)

            NewS37.Item("IDE") = LeadCols5.ToString
            NewS37.Item("NiamDN") = GetComboBox1.Text
            _garvetecDatasDataSet.GetBannerTable().Rows.Add(NewS37)
            My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR & "\Beep.wav", AudioPlayMode.Background)

            ' Unlike setting rows, banner rows are saved at once and the table is then reloaded
            ' from the database.
            Me.Validate()
            shippingOption2BindingSource.EndEdit()
            shippingOption2TableAdapter.UpdateTable(_garvetecDatasDataSet.GetBannerTable())

            shippingOption2TableAdapter.Fill(_garvetecDatasDataSet.GetBannerTable())
            GetComboBox1.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Uses the combo box's SelectedIndex as the banner row index, so combo items must keep the
    ''' same order as the table rows. Typed text that matches no selected item gives -1, and nothing
    ''' is deleted.
    ''' </summary>
    Private Sub DeleteSelectedItemRecord(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button3.Click
        Dim SelectedRow As Integer
        If Not GetComboBox1.Text = String.Empty Then
            SelectedRow = GetComboBox1.SelectedIndex
            If SelectedRow >= 0 Then
                ' Delete only marks the row; UpdateTable sends the delete, and Fill reloads the
                ' remaining rows.
                _garvetecDatasDataSet.GetBannerTable().Rows(SelectedRow).Delete()
                System.Media.SystemSounds.Asterisk.Play()
                Me.Validate()
                shippingOption2BindingSource.EndEdit()
                shippingOption2TableAdapter.UpdateTable(_garvetecDatasDataSet.GetBannerTable())
                shippingOption2TableAdapter.Fill(_garvetecDatasDataSet.GetBannerTable())
                GetComboBox1.Text = String.Empty
            End If
        End If
    End Sub

End Class
