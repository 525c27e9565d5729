' Handles the settings form's buttons: folder and save-file dialogs put chosen paths into text
' boxes and write them to their data bindings, two handlers record or reset a database folder in a
' settings file under the current directory and copy the database file, and three handlers edit
' staff rows in the promotion table. LoadSelectedRow must run before DeleteSelectedRow, because it
' stores the chosen row's position in _state, which the delete then uses.
Imports System.IO
Imports System.Text

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region "Fields"

    ''' <summary>
    ''' Holds the position of the row chosen in ComboBox1 within the promotion table;
    ''' LoadSelectedRow sets it and DeleteSelectedRow reads it.
    ''' </summary>
    Private _state As Object

#End Region

#Region "BrowserEvent"

#Region "DataBase"
    ''' <summary>
    ''' Moves the database file to a newly chosen folder and records that folder in the settings
    ''' file; nothing changes if the dialog is cancelled.
    ''' </summary>
    Private Sub BrowseFolderAndExport(ByVal sender As Object, ByVal e As System.EventArgs) Handles _button1.Click
        Dim DlgDir As New FolderBrowserDialog

        DlgDir.Description = "選擇資料庫所在的資料夾"
        DlgDir.RootFolder = Environment.SpecialFolder.Desktop
        DlgDir.SelectedPath = "C:\"
        DlgDir.ShowNewFolderButton = True

        Dim FolderName As String = String.Empty
        Dim RemFolderName As String
        ' FolderName is read before the dialog overwrites SeventhTextBox, so it is the copy
        ' source: with the box holding D:\A and E:\B chosen, the file goes from D:\A to E:\B, and
        ' with the box empty it comes from the current directory.
        If SeventhTextBox.Text = String.Empty Then
            FolderName = IO.Directory.GetCurrentDirectory()
        Else
            FolderName = SeventhTextBox.Text
        End If

        If DlgDir.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            SeventhTextBox.Text = DlgDir.SelectedPath
            ' This wrapped path is the full content written to the settings file.
            RemFolderName = StringTable.GetString(1992085664) + SeventhTextBox.Text + StringTable.GetString(1992085681)
            ' False overwrites the settings file each time, in Form1's encoding. The path follows the
            ' current directory, which a save dialog elsewhere in this form may change.
            Dim sw = New StreamWriter(IO.Directory.GetCurrentDirectory() + StringTable.GetString(1992085704), False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)))
            ' Close flushes and releases the settings file before the copy below runs.
            sw.Write(RemFolderName)
            sw.Close()
            ' True replaces any database file already in the chosen folder.
            IO.File.Copy(FolderName + StringTable.GetString(1992085832), SeventhTextBox.Text + StringTable.GetString(1992085832), True)
            System.Media.SystemSounds.Asterisk.Play()
            MessageBox.Show("設定完成")
        End If
    End Sub

    ''' <summary>
    ''' Same dialog pattern as the other folder buttons, but the path goes to EighthTextBox and is
    ''' then written through its binding.
    ''' </summary>
    Private Sub BrowseFolderIntoFirstBox(ByVal sender As Object, ByVal e As System.EventArgs) Handles _button18.Click
        Dim DlgDir As New FolderBrowserDialog

        DlgDir.Description = "選擇資料庫所在的資料夾"
        DlgDir.RootFolder = Environment.SpecialFolder.Desktop
        DlgDir.SelectedPath = "C:\"
        DlgDir.ShowNewFolderButton = True

        If DlgDir.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            EighthTextBox.Text = DlgDir.SelectedPath
            ' WriteValue pushes the text into the bound source at once instead of waiting for
            ' validation, so the stored setting matches the box before the message appears.
            EighthTextBox.DataBindings(StringTable.GetString(1992072426)).WriteValue()
            System.Media.SystemSounds.Asterisk.Play()
            MessageBox.Show(StringTable.GetString(1992049657))

        End If
    End Sub

    ''' <summary>
    ''' Same as BrowseFolderIntoFirstBox, targeting SixthTextBox.
    ''' </summary>
    Private Sub BrowseFolderIntoSecondBox(ByVal sender As Object, ByVal e As System.EventArgs) Handles _button14.Click
        Dim DlgDir As New FolderBrowserDialog

        DlgDir.Description = "選擇資料庫所在的資料夾"
        DlgDir.RootFolder = Environment.SpecialFolder.Desktop
        DlgDir.SelectedPath = "C:\"
        DlgDir.ShowNewFolderButton = True

        If DlgDir.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            SixthTextBox.Text = DlgDir.SelectedPath
            SixthTextBox.DataBindings(StringTable.GetString(1992072426)).WriteValue()
            System.Media.SystemSounds.Asterisk.Play()
            MessageBox.Show(StringTable.GetString(1992049742))

        End If
    End Sub

    ''' <summary>
    ''' Same as BrowseFolderIntoFirstBox, targeting FifthTextBox.
    ''' </summary>
    Private Sub BrowseFolderIntoThirdBox(ByVal sender As Object, ByVal e As System.EventArgs) Handles _button30.Click
        Dim DlgDir As New FolderBrowserDialog

        DlgDir.Description = "選擇資料庫所在的資料夾"
        DlgDir.RootFolder = Environment.SpecialFolder.Desktop
        DlgDir.SelectedPath = "C:\"
        DlgDir.ShowNewFolderButton = True

        If DlgDir.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FifthTextBox.Text = DlgDir.SelectedPath
            FifthTextBox.DataBindings(StringTable.GetString(1992072426)).WriteValue()
            System.Media.SystemSounds.Asterisk.Play()
            MessageBox.Show(StringTable.GetString(1992049742))

        End If
    End Sub

    ''' <summary>
    ''' Undoes BrowseFolderAndExport: it clears the folder box, writes a fixed string to the
    ''' settings file and copies the database file from the old folder back into the current
    ''' directory.
    ''' </summary>
    Private Sub ExportAndCopyFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles _button19.Click

        ' The folder is saved before the box is cleared because the copy below needs it as its
        ' source.
        Dim ProvideFolder As String = SeventhTextBox.Text
        SeventhTextBox.Text = String.Empty

        Dim RemFolderName As String = StringTable.GetString(1992049763)
        Dim sw = New StreamWriter(IO.Directory.GetCurrentDirectory() + StringTable.GetString(1992085704), False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)))
        sw.Write(RemFolderName)
        sw.Close()

        Try
            ' Any copy exception is caught and ignored, so the completion message below is shown
            ' whether or not the file was copied.
            IO.File.Copy(ProvideFolder + StringTable.GetString(1992085832), IO.Directory.GetCurrentDirectory() + StringTable.GetString(1992085832), True)
        Catch ex As Exception

        End Try

        System.Media.SystemSounds.Asterisk.Play()
        MessageBox.Show("設定完成")

    End Sub

    ''' <summary>
    ''' The three clear handlers write an empty string through the binding, so the stored path is
    ''' emptied as well as the box.
    ''' </summary>
    Private Sub ClearFirstBox(ByVal sender As Object, ByVal e As System.EventArgs) Handles _button16.Click
        EighthTextBox.Text = String.Empty
        EighthTextBox.DataBindings(StringTable.GetString(1992072426)).WriteValue()
        System.Media.SystemSounds.Asterisk.Play()
        MessageBox.Show(StringTable.GetString(1992049742))
    End Sub

    Private Sub ClearSecondBox(ByVal sender As Object, ByVal e As System.EventArgs) Handles _button29.Click
        SixthTextBox.Text = String.Empty
        SixthTextBox.DataBindings(StringTable.GetString(1992072426)).WriteValue()
        System.Media.SystemSounds.Asterisk.Play()
        MessageBox.Show(StringTable.GetString(1992049742))
    End Sub

    Private Sub ClearThirdBox(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        FifthTextBox.Text = String.Empty
        FifthTextBox.DataBindings(StringTable.GetString(1992072426)).WriteValue()
        System.Media.SystemSounds.Asterisk.Play()
        MessageBox.Show(StringTable.GetString(1992049742))
    End Sub
#End Region

#End Region

#Region "人員設定"

    ''' <summary>
    ''' Adds a staff row to the in-memory promotion table only when ComboBox1 has text; no Update
    ''' call is made here, so the row reaches the database through a later Update such as the one in
    ''' DeleteSelectedRow.
    ''' </summary>
    Private Sub AddRow(ByVal sender As Object, ByVal e As EventArgs) Handles button2.Click

        If ComboBox1.Text = String.Empty Then
        Else
            Dim intID As Integer = 0

            Try
                ' The new ID is the current maximum plus one, so IDs 3 and 7 give 8; on an empty
                ' table Compute yields no number, Parse throws, and the catch starts at 1.
                intID = Integer.Parse(_garvetecDatasDataSet.GetPromotionTable().Compute("Max(ID)", String.Empty)) + 1
            Catch ex As Exception
                intID = 1
            End Try

            Dim NewRow As System.Data.DataRow = _garvetecDatasDataSet.GetPromotionTable().NewRow
            NewRow("ID") = intID
            NewRow("txtSaleName") = ComboBox1.Text
            NewRow("txtSaleAss") = TextBox13.Text
            NewRow("txtPhoneNumber") = _textBox12.Text
            NewRow("txtPhoneNumberII") = SecondPhoneTextBox.Text
            _garvetecDatasDataSet.GetPromotionTable().Rows.Add(NewRow)

            ' Inputs are cleared so the next entry starts empty.
            ComboBox1.Text = String.Empty
            TextBox13.Text = String.Empty
            _textBox12.Text = String.Empty
            SecondPhoneTextBox.Text = String.Empty

            System.Media.SystemSounds.Asterisk.Play()

        End If

    End Sub

    ''' <summary>
    ''' Deletes the row at _state, then saves and reloads the table; any failure, including an index
    ''' that no longer fits, shows the not-found message. The input boxes are cleared in both cases.
    ''' </summary>
    Private Sub DeleteSelectedRow(ByVal sender As Object, ByVal e As System.EventArgs) Handles button4.Click

        If ComboBox1.Text = String.Empty Then
        Else


            Try

                _garvetecDatasDataSet.GetPromotionTable().Rows(_state).Delete()

                ' Validate and EndEdit commit pending edits in the bound controls, so Update sends
                ' them along with the deletion.
                Me.Validate()
                accountRegistrationBindingSource.EndEdit()
                accountRegistrationTableAdapter.Update(_garvetecDatasDataSet.GetPromotionTable())
                ' Fill reloads the table from the database, which can shift row positions, so a
                ' new selection is needed before _state is used again.
                accountRegistrationTableAdapter.Fill(_garvetecDatasDataSet.GetPromotionTable())

                System.Media.SystemSounds.Asterisk.Play()

            Catch ex As Exception
                MessageBox.Show("查無此資料.....")
            End Try

            ComboBox1.Text = String.Empty
            TextBox13.Text = String.Empty
            _textBox12.Text = String.Empty
            SecondPhoneTextBox.Text = String.Empty

        End If
    End Sub

    ''' <summary>
    ''' Turns the combo's selected value, an ID, into a row position and fills the three detail
    ''' boxes from that row.
    ''' </summary>
    Private Sub LoadSelectedRow(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        Try

            ' The filter string is built from a fixed prefix plus this ID, and the first matching
            ' row is taken.
            _state = Integer.Parse(ComboBox1.SelectedValue)
            ' 函數:選取DataTable中符合條件的資料: 
            ' 1.只填必要的一個條件，或是null/Nothing，會返回所有資料
            ' 2.可傳入多個查詢條件，只要語法正確就可以了
            ' 3.條件以 and/or 等邏輯語法或相等/不相等的比較語法連接
            ' 4.傳回符合條件的DataRow[]
            Dim SelRows1 As DataRow() = _garvetecDatasDataSet.GetPromotionTable().Select(StringTable.GetString(1992041660) & _state & "")
            ' 將DataRow[]轉成序數
            _state = _garvetecDatasDataSet.GetPromotionTable().Rows.IndexOf(SelRows1(0))
            ' A failure at any step, such as no match or a field that cannot convert to text, is
            ' ignored, and boxes not yet reached keep their earlier text.
            TextBox13.Text = _garvetecDatasDataSet.GetPromotionTable().Rows(_state)("txtSaleAss")
            _textBox12.Text = _garvetecDatasDataSet.GetPromotionTable().Rows(_state)("txtPhoneNumber")
            SecondPhoneTextBox.Text = _garvetecDatasDataSet.GetPromotionTable().Rows(_state)("txtPhoneNumberII")

        Catch ex As Exception
        End Try

    End Sub

#End Region    '人員設定鈕

#Region "ComeOutEvent"

    ''' <summary>
    ''' Same folder-dialog pattern as the other browse buttons, targeting GetTextBox10.
    ''' </summary>
    Private Sub BrowseFolderIntoFourthBox(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim DlgDir As New FolderBrowserDialog

        DlgDir.Description = "選擇資料庫所在的資料夾"
        DlgDir.RootFolder = Environment.SpecialFolder.Desktop
        DlgDir.SelectedPath = "C:\"
        DlgDir.ShowNewFolderButton = True

        If DlgDir.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            GetTextBox10.Text = DlgDir.SelectedPath
            GetTextBox10.DataBindings(StringTable.GetString(1992072426)).WriteValue()
            System.Media.SystemSounds.Asterisk.Play()
            MessageBox.Show(StringTable.GetString(1992049742))
        End If

    End Sub

    ''' <summary>
    ''' Chooses an output file path for TextBox53; cancelling leaves the box unchanged.
    ''' </summary>
    Private Sub ChooseSaveFileForFirstPath(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim DlgSave As New SaveFileDialog

        DlgSave.FileName = String.Empty
        DlgSave.Filter = StringTable.GetString(1992049284)
        Dim CurrentFolder As String = IO.Directory.GetCurrentDirectory()
        DlgSave.InitialDirectory = CurrentFolder + StringTable.GetString(1992049517)
        DlgSave.Title = StringTable.GetString(1992049528)
        ' With RestoreDirectory False the dialog may change the process current directory, and the
        ' settings-file path and later dialogs' starting folders are built from it.
        DlgSave.RestoreDirectory = False
        ' With both checks off, the dialog accepts a path that does not exist yet, and an existing
        ' file, without asking.
        DlgSave.OverwritePrompt = False
        DlgSave.CheckPathExists = False

        If DlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox53.Text = DlgSave.FileName
            TextBox53.DataBindings(StringTable.GetString(1992072426)).WriteValue()
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same as ChooseSaveFileForFirstPath, writing the chosen path to GetTextBox51.
    ''' </summary>
    Private Sub ChooseSaveFileForSecondPath(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim DlgSave As New SaveFileDialog

        DlgSave.FileName = String.Empty
        DlgSave.Filter = StringTable.GetString(1992049284)
        Dim CurrentFolder As String = IO.Directory.GetCurrentDirectory()
        DlgSave.InitialDirectory = CurrentFolder + StringTable.GetString(1992049517)
        DlgSave.Title = StringTable.GetString(1992049528)
        DlgSave.RestoreDirectory = False
        DlgSave.OverwritePrompt = False
        DlgSave.CheckPathExists = False

        If DlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GetTextBox51.Text = DlgSave.FileName
            GetTextBox51.DataBindings(StringTable.GetString(1992072426)).WriteValue()
        Else

        End If

    End Sub

#End Region

End Class
