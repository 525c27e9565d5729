' Prepares the main window when it loads. It finds the data location from a startup file, restores
' the window bounds from a settings file and points the connection settings at the database. It
' then loads many GarvetecDatas tables and sets up grids, text boxes, buttons and combo boxes from
' the first rows of those tables. Several fills work as probes: when one throws, fixed commands
' are run against the database over OleDb, the fill is retried and exit is requested. A marker is
' written into the settings file before any database work, and each of those exit paths swaps it
' back. The method ends by driving WebBrowser controls and pumping messages until each page
' finishes loading.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs as the Load handler, so all of this happens before the form is first shown. The steps
    ''' are strictly ordered: later ones read rows from tables filled earlier and paths worked out
    ''' earlier (CurrantDIR, AuDatas). Most steps index Rows(0) or Rows(1) directly, so the tables
    ''' need those rows. A missing row raises an exception that only some sections catch.
    ''' </summary>
    Private Sub InitializeMainForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' i is incremented only by the list-file loop near the end and starts from its default of
        ' 0, so the first entry stored in TW is at index 1.
        Dim i As Integer
        Dim bK As Integer
        ' The startup file must exist in CurrantDIR. Without it the user is told and the load is
        ' abandoned before any other file or the database is touched.
        Dim filePATH As String = CurrantDIR & StringTable.GetString(1992085704)
        If System.IO.File.Exists(filePATH) = True Then
        Else
            MessageBox.Show(StringTable.GetString(1992085713))
            ' Application.Exit returns to this method, so Exit Sub keeps the steps below from running.
            Application.Exit()
            Exit Sub
        End If
        Dim WS As Integer = 1
        Dim WE As Integer = -1
        Dim BarStr As String
        ' The file is read whole, using an encoding named in the string table. Every read in this
        ' method uses that same encoding name, while the rewrites of the settings file use a
        ' different one.
        Dim sr As New IO.StreamReader(CurrantDIR & StringTable.GetString(1992085704), System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)))
        BarStr = sr.ReadToEnd()
        sr.Close()
        ' The data location is the text between two markers. It starts 8 characters after the
        ' position where the first marker is found and ends where the second marker begins,
        ' searching from the first marker's position. The first marker must be present: a start
        ' index of -1 passed to the second IndexOf raises an exception.
        WS = BarStr.IndexOf(StringTable.GetString(1992085664), 0)
        WE = BarStr.IndexOf(StringTable.GetString(1992085681), WS)
        ' A length of zero means nothing sits between the markers, so CurrantDIR is used instead.
        ' For example, WS = 10 and WE = 18 gives length 0, while WS = 10 and WE = 30 gives
        ' Substring(18, 12).
        If (WE - WS - 8) = 0 Then
            AuDatas = CurrantDIR
        Else
            AuDatas = BarStr.Substring(WS + 8, WE - WS - 8)
        End If
        ' AuDatas plus this suffix is the path checked here. The same path is overwritten by the
        ' restore copy, given the access rule and written into the saved connection string.
        filePATH = AuDatas + StringTable.GetString(1992085832)
        If System.IO.File.Exists(filePATH) = True Then
        Else
            MessageBox.Show(StringTable.GetString(1992085852))
            Application.Exit()
        End If
        Dim BarSetStr As String = String.Empty
        ' BarSetStr holds the whole settings file. If it contains the marker, the user is offered
        ' a copy of a file from CurrantDIR over the database path, with overwrite on and Cancel as
        ' the default button. This method writes that marker just below, before any database work,
        ' and removes it only on the paths that change the database and request exit.
        Try
            Dim srset As New IO.StreamReader(CurrantDIR & StringTable.GetString(1992085785), System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)))
            BarSetStr = srset.ReadToEnd()
            srset.Close()
            If (BarSetStr.IndexOf(StringTable.GetString(1992085805)) <> -1) Then
                Dim Fc As System.Windows.Forms.DialogResult = MessageBox.Show(StringTable.GetString(1992085819), StringTable.GetString(1992085894), MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                If Fc = System.Windows.Forms.DialogResult.OK Then
                    System.IO.File.Copy(CurrantDIR & StringTable.GetString(1992085927), AuDatas + StringTable.GetString(1992085832), True)
                End If
            End If
        Catch ex As Exception
            ' A read or copy failure is only reported. BarSetStr then keeps whatever it held,
            ' possibly empty, and both the rewrite and the bounds parsing below work on that
            ' value.
            MessageBox.Show(StringTable.GetString(1992086094))
        End Try
        ' The settings file is rewritten with one string swapped for the marker checked above. If
        ' the read failed, this writes an empty file. The exit paths after a database change
        ' reverse the swap with the opposite Replace.
        Dim swset As New IO.StreamWriter(CurrantDIR & StringTable.GetString(1992085785), False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992086137)))
        BarSetStr = BarSetStr.Replace(StringTable.GetString(1992086025), StringTable.GetString(1992085805))
        swset.Write(BarSetStr)
        swset.Close()
        ' The first four delimiter-separated fields of the settings text are Left, Top, Width and
        ' Height. Each field runs from sS to the next delimiter, so Height needs a delimiter after
        ' it too. For example, fields 100, 50, 800 and 600, each followed by the delimiter, give
        ' Left 100, Top 50, Width 800 and Height 600. A parse failure is swallowed: properties set
        ' before it keep their new values and the rest keep the designer values.
        Try
            With BarSetStr
                Dim sP As Integer = .IndexOf(StringTable.GetString(1992086016), 0)
                Me.Left = Integer.Parse(.Substring(0, sP))
                Dim sS As Integer = sP + 1
                sP = .IndexOf(StringTable.GetString(1992086016), sS)
                Me.Top = Integer.Parse(.Substring(sS, sP - sS))
                sS = sP + 1
                sP = .IndexOf(StringTable.GetString(1992086016), sS)
                Me.Width = Integer.Parse(.Substring(sS, sP - sS))
                sS = sP + 1
                sP = .IndexOf(StringTable.GetString(1992086016), sS)
                Me.Height = Integer.Parse(.Substring(sS, sP - sS))
            End With
        Catch ex As Exception
        End Try
        ' Adds an Allow rule with FullControl, inheriting to child containers, to the access list
        ' of AuDatas plus the database suffix, for the account named by the string table. Failing
        ' to read or write the access list is treated as fatal.
        Dim di As New System.IO.DirectoryInfo(AuDatas + StringTable.GetString(1992085832))
        Try
            Dim ds As System.Security.AccessControl.DirectorySecurity = di.GetAccessControl()
            Dim rule As New System.Security.AccessControl.FileSystemAccessRule(StringTable.GetString(1992086040), System.Security.AccessControl.FileSystemRights.FullControl, Security.AccessControl.InheritanceFlags.ContainerInherit, Security.AccessControl.PropagationFlags.None, Security.AccessControl.AccessControlType.Allow)
            ds.AddAccessRule(rule)
            di.SetAccessControl(ds)
        Catch ex As Exception
            MessageBox.Show(StringTable.GetString(1992086057))
            Application.Exit()
        End Try
        Try
            Dim pass As String = StringTable.GetString(1992086250)
            ' bK is set to 1 here, so the Case 1 branch is what runs. The saved connection string
            ' is parsed, two of its keys are set to the database path and the password, and the
            ' rebuilt string is stored back into My.MySettings.Default for code that reads that
            ' setting.
            bK = 1
            Dim accdbconn As New System.Data.OleDb.OleDbConnectionStringBuilder()
            Select Case bK
                Case 0
                Case 1
                    accdbconn.ConnectionString = My.MySettings.Default.GarvetecDatasConnectionString
                    accdbconn(StringTable.GetString(1992086265)) = AuDatas + StringTable.GetString(1992085832)
                    accdbconn(StringTable.GetString(1992086159)) = pass
            End Select
            My.MySettings.Default.GarvetecDatasConnectionString = accdbconn.ConnectionString
        Catch ex As Exception
            MessageBox.Show(StringTable.GetString(1992086189))
            Application.Exit()
        End Try
        Try
            ' A direct OleDb connection string is built from a prefix, AuDatas, a fixed middle
            ' part and the password. The four commands run in order with no transaction, so any
            ' that ran before a failing one stay applied.
            Dim pass As String = StringTable.GetString(1992086250)
            Using accdbconn As New System.Data.OleDb.OleDbConnection(StringTable.GetString(1992086382) + AuDatas + StringTable.GetString(1992086290) + pass)
                Dim CMD_5 As System.Data.OleDb.OleDbCommand = accdbconn.CreateCommand
                accdbconn.Open()
                CMD_5.CommandText = StringTable.GetString(1992086510)
                CMD_5.ExecuteNonQuery()
                CMD_5.CommandText = StringTable.GetString(1992086445)
                CMD_5.ExecuteNonQuery()
                CMD_5.CommandText = StringTable.GetString(1992086626)
                CMD_5.ExecuteNonQuery()
                CMD_5.CommandText = StringTable.GetString(1992086727)
                CMD_5.ExecuteNonQuery()
                accdbconn.Close()
            End Using
            ' Reached only when all four commands succeed: the user is told, the settings marker
            ' is swapped back and exit is requested. Any exception in this block is ignored, and
            ' startup goes on to the table fills.
            MessageBox.Show(StringTable.GetString(1992086714))
            Dim sw_5 As New System.IO.StreamWriter(CurrantDIR & StringTable.GetString(1992085785), False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992086137)))
            BarSetStr = BarSetStr.Replace(StringTable.GetString(1992085805), StringTable.GetString(1992086025))
            sw_5.Write(BarSetStr)
            sw_5.Close()
            Application.Exit()
        Catch ex As Exception
        End Try
        ' Each fill loads one GarvetecDatas table. The fills with their own Try share one recovery
        ' pattern: run fixed commands against the same file, retry the same fill, tell the user,
        ' swap the settings marker back and request exit. Fills without their own Try have no
        ' recovery. A failure in one of them, or in any recovery step, goes to the outer handler
        ' at the end.
        Try
            Try
                PrintLabelTableAdapter.Fill(GarvetecDatas.GetExportTable())
            Catch ex As Exception
                ' The first recovery runs three commands before the retry. If the retry fails
                ' again, the exception goes to the outer handler.
                Dim pass As String = StringTable.GetString(1992086250)
                Dim accdbconn As New System.Data.OleDb.OleDbConnection(StringTable.GetString(1992086382) + AuDatas + StringTable.GetString(1992086290) + pass)
                Dim CMD_1 As System.Data.OleDb.OleDbCommand = accdbconn.CreateCommand
                accdbconn.Open()
                CMD_1.CommandText = StringTable.GetString(1992086791)
                CMD_1.ExecuteNonQuery()
                CMD_1.CommandText = StringTable.GetString(1992086965)
                CMD_1.ExecuteNonQuery()
                CMD_1.CommandText = StringTable.GetString(1992087060)
                CMD_1.ExecuteNonQuery()
                accdbconn.Close()
                PrintLabelTableAdapter.Fill(GarvetecDatas.GetExportTable())
                MessageBox.Show(StringTable.GetString(1992086714))
                ' The marker is swapped back only after the retried fill succeeds, so a failing
                ' retry leaves the marker in the settings file for the next startup.
                Dim sw_5 As New System.IO.StreamWriter(CurrantDIR & StringTable.GetString(1992085785), False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992086137)))
                BarSetStr = BarSetStr.Replace(StringTable.GetString(1992085805), StringTable.GetString(1992086025))
                sw_5.Write(BarSetStr)
                sw_5.Close()
                Application.Exit()
            End Try
            SeventhModel.Fill(GarvetecDatas.GetPromotionTable())
            SixthModel.Fill(GarvetecDatas.GetBannerTable())
            Try
                FifthModel.Fill(GarvetecDatas.GetScheduleTable())
            Catch ex As Exception
                ' Recovery for the schedule table runs a single command before retrying.
                Dim pass As String = StringTable.GetString(1992086250)
                Dim accdbconn As New System.Data.OleDb.OleDbConnection(StringTable.GetString(1992086382) + AuDatas + StringTable.GetString(1992086290) + pass)
                Dim CMD_2 As System.Data.OleDb.OleDbCommand = accdbconn.CreateCommand
                accdbconn.Open()
                CMD_2.CommandText = StringTable.GetString(1992087177)
                CMD_2.ExecuteNonQuery()
                accdbconn.Close()
                FifthModel.Fill(GarvetecDatas.GetScheduleTable())
                MessageBox.Show(StringTable.GetString(1992086714))
                Dim sw_5 As New System.IO.StreamWriter(CurrantDIR & StringTable.GetString(1992085785), False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992086137)))
                BarSetStr = BarSetStr.Replace(StringTable.GetString(1992085805), StringTable.GetString(1992086025))
                sw_5.Write(BarSetStr)
                sw_5.Close()
                Application.Exit()
            End Try
            FourthModel.Fill5(GarvetecDatas.GetSettingTable())
            Try
                ThirdModel.Fill(GarvetecDatas.GetTransferTable())
            Catch ex As Exception
                ' Recovery for the transfer table also runs a single command before retrying.
                Dim pass As String = StringTable.GetString(1992086250)
                Dim accdbconn As New System.Data.OleDb.OleDbConnection(StringTable.GetString(1992086382) + AuDatas + StringTable.GetString(1992086290) + pass)
                Dim CMD_3 As System.Data.OleDb.OleDbCommand = accdbconn.CreateCommand
                accdbconn.Open()
                CMD_3.CommandText = StringTable.GetString(1992087378)
                CMD_3.ExecuteNonQuery()
                accdbconn.Close()
                ThirdModel.Fill(GarvetecDatas.GetTransferTable())
                MessageBox.Show(StringTable.GetString(1992086714))
                Dim sw_5 As New System.IO.StreamWriter(CurrantDIR & StringTable.GetString(1992085785), False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992086137)))
                BarSetStr = BarSetStr.Replace(StringTable.GetString(1992085805), StringTable.GetString(1992086025))
                sw_5.Write(BarSetStr)
                sw_5.Close()
                Application.Exit()
            End Try
            SecondaryModel.Fill(GarvetecDatas.GetAlertTable())
            PrimaryModel.Fill(GarvetecDatas.GetRegionTable())
            Try
                OptionTableAdapter.Fill21(GarvetecDatas.GetVoteTable())
            Catch ex As Exception
                ' Recovery for the vote table runs five commands in order. A failure part way
                ' leaves the earlier ones applied and goes to the outer handler.
                Dim pass As String = StringTable.GetString(1992086250)
                Dim accdbconn As New System.Data.OleDb.OleDbConnection(StringTable.GetString(1992086382) + AuDatas + StringTable.GetString(1992086290) + pass)
                Dim CMD_4 As System.Data.OleDb.OleDbCommand = accdbconn.CreateCommand
                accdbconn.Open()
                CMD_4.CommandText = StringTable.GetString(1992087353)
                CMD_4.ExecuteNonQuery()
                CMD_4.CommandText = StringTable.GetString(1992042567)
                CMD_4.ExecuteNonQuery()
                CMD_4.CommandText = StringTable.GetString(1992042546)
                CMD_4.ExecuteNonQuery()
                CMD_4.CommandText = StringTable.GetString(1992042669)
                CMD_4.ExecuteNonQuery()
                CMD_4.CommandText = StringTable.GetString(1992042766)
                CMD_4.ExecuteNonQuery()
                accdbconn.Close()
                OptionTableAdapter.Fill21(GarvetecDatas.GetVoteTable())
                MessageBox.Show(StringTable.GetString(1992086714))
                Dim sw_5 As New System.IO.StreamWriter(CurrantDIR & StringTable.GetString(1992085785), False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992086137)))
                BarSetStr = BarSetStr.Replace(StringTable.GetString(1992085805), StringTable.GetString(1992086025))
                sw_5.Write(BarSetStr)
                sw_5.Close()
                Application.Exit()
            End Try
            ' These fills run in sequence with no recovery of their own. The grid and field setup
            ' below reads row 0 of several of these tables.
            ShippingOptionTableAdapter.Fill(GarvetecDatas.GetQuestionTable())
            Template4TableAdapter.Fill(GarvetecDatas.GetProfileTable())
            Template3TableAdapter.Fill(GarvetecDatas.GetTagTable())
            Template2TableAdapter.Fill(GarvetecDatas.GetDiscountTable())
            Template1TableAdapter.Fill(GarvetecDatas.GetCouponTable())
            BoardTableAdapter.FillTable(GarvetecDatas.GetWatchTable())
            GetRecordSet08.Fill13(GarvetecDatas.GetInvoiceTable())
            GetRecordSet07.Fill(GarvetecDatas.GetRefundTable())
            GetRecordSet06.Fill(GarvetecDatas.GetReturnTable())
            GetRecordSet05.Fill6(GarvetecDatas.GetLogTable())
            GetRecordSet04.Fill(GarvetecDatas.GetSessionTable())
            GetRecordSet03.Fill(GarvetecDatas.GetReportTable())
            GetRecordSet02.Fill(GarvetecDatas.GetNoticeTable())
            Try
                GetRecordSet01.Fill(GarvetecDatas.GetFeedbackTable())
            Catch ex As Exception
                ' Recovery for the feedback table runs three commands, then retries.
                Dim pass As String = StringTable.GetString(1992086250)
                Dim accdbconn As New System.Data.OleDb.OleDbConnection(StringTable.GetString(1992086382) + AuDatas + StringTable.GetString(1992086290) + pass)
                Dim CMD_4 As System.Data.OleDb.OleDbCommand = accdbconn.CreateCommand
                accdbconn.Open()
                CMD_4.CommandText = StringTable.GetString(1992042977)
                CMD_4.ExecuteNonQuery()
                CMD_4.CommandText = StringTable.GetString(1992043078)
                CMD_4.ExecuteNonQuery()
                CMD_4.CommandText = StringTable.GetString(1992043065)
                CMD_4.ExecuteNonQuery()
                accdbconn.Close()
                GetRecordSet01.Fill(GarvetecDatas.GetFeedbackTable())
                MessageBox.Show(StringTable.GetString(1992086714))
                Dim sw_5 As New System.IO.StreamWriter(CurrantDIR & StringTable.GetString(1992085785), False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992086137)))
                BarSetStr = BarSetStr.Replace(StringTable.GetString(1992085805), StringTable.GetString(1992086025))
                sw_5.Write(BarSetStr)
                sw_5.Close()
                Application.Exit()
            End Try
            Statistics.Fill(GarvetecDatas.GetSellerTable())
            Preferences.FillTable(GarvetecDatas.GetAddressTable())
            UserSetC2TableAdapter.Fill(GarvetecDatas.GetImageTable())
            Reports.Fill(GarvetecDatas.GetCategoryTable())
            Try
                Cache.Fill(GarvetecDatas.GetOrderTable())
            Catch ex As Exception
                ' Recovery for the order table runs two commands, then retries.
                Dim pass As String = StringTable.GetString(1992086250)
                Dim accdbconn As New System.Data.OleDb.OleDbConnection(StringTable.GetString(1992086382) + AuDatas + StringTable.GetString(1992086290) + pass)
                Dim CMD_4 As System.Data.OleDb.OleDbCommand = accdbconn.CreateCommand
                accdbconn.Open()
                CMD_4.CommandText = StringTable.GetString(1992043160)
                CMD_4.ExecuteNonQuery()
                CMD_4.CommandText = StringTable.GetString(1992043313)
                CMD_4.ExecuteNonQuery()
                accdbconn.Close()
                Cache.Fill(GarvetecDatas.GetOrderTable())
                MessageBox.Show(StringTable.GetString(1992086714))
                Dim sw_5 As New System.IO.StreamWriter(CurrantDIR & StringTable.GetString(1992085785), False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992086137)))
                BarSetStr = BarSetStr.Replace(StringTable.GetString(1992085805), StringTable.GetString(1992086025))
                sw_5.Write(BarSetStr)
                sw_5.Close()
                Application.Exit()
            End Try
            Try
                Options.Fill(GarvetecDatas.GetBuyerTable())
            Catch ex As Exception
                ' Recovery for the buyer table runs one command, then retries.
                Dim pass As String = StringTable.GetString(1992086250)
                Dim accdbconn As New System.Data.OleDb.OleDbConnection(StringTable.GetString(1992086382) + AuDatas + StringTable.GetString(1992086290) + pass)
                Dim CMD_4 As System.Data.OleDb.OleDbCommand = accdbconn.CreateCommand
                accdbconn.Open()
                CMD_4.CommandText = StringTable.GetString(1992043412)
                CMD_4.ExecuteNonQuery()
                accdbconn.Close()
                Options.Fill(GarvetecDatas.GetBuyerTable())
                MessageBox.Show(StringTable.GetString(1992086714))
                Dim sw_5 As New System.IO.StreamWriter(CurrantDIR & StringTable.GetString(1992085785), False, System.Text.Encoding.GetEncoding(StringTable.GetString(1992086137)))
                BarSetStr = BarSetStr.Replace(StringTable.GetString(1992085805), StringTable.GetString(1992086025))
                sw_5.Write(BarSetStr)
                sw_5.Close()
                Application.Exit()
            End Try
            Config.Fill(GarvetecDatas.GetBidTable())
            Profile.Fill(GarvetecDatas.GetAuctionTable())
            Lookup.Fill(GarvetecDatas.GetMessageTable())
        Catch ex As Exception
            ' Any failure that escapes the steps above ends here with a message and an exit
            ' request, including a second failure inside a recovery path.
            MessageBox.Show(StringTable.GetString(1992043603))
            Application.Exit()
        End Try
        ' Handlers are attached only after the tables are loaded. MenuItem03 to MenuItem06 share
        ' HandleMenuItemClick, and ActionItem, DeleteItem, RenameItem and CopyItem share
        ' OnMenuItemClicked. Those shared handlers must tell the clicked items apart themselves.
        AddHandler MenuItem03.DropDownItemClicked, AddressOf Me.HandleMenuItemClick
        AddHandler MenuItem04.DropDownItemClicked, AddressOf Me.HandleMenuItemClick
        AddHandler MenuItem05.DropDownItemClicked, AddressOf Me.HandleMenuItemClick
        AddHandler MenuItem06.DropDownItemClicked, AddressOf Me.HandleMenuItemClick
        AddHandler ContextMenu03.ItemClicked, AddressOf HandleMenuItemClick2
        AddHandler RowMenu.ItemClicked, AddressOf OnColumnMenuItemClicked
        AddHandler GridMenu.ItemClicked, AddressOf OnToolStripActionClicked
        AddHandler ActionItem.DropDownItemClicked, AddressOf OnMenuItemClicked
        AddHandler DeleteItem.DropDownItemClicked, AddressOf OnMenuItemClicked
        AddHandler RenameItem.DropDownItemClicked, AddressOf OnMenuItemClicked
        AddHandler CopyItem.DropDownItemClicked, AddressOf OnMenuItemClicked
        ' When this flag column in the first buyer row equals the string from the table, Form15 is
        ' shown modally and disposed before loading continues.
        If GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992043554)) = StringTable.GetString(1992043723) Then
            Dim m As New Form15
            m.ShowDialog(Me)
            m.Dispose()
        End If
        Try
            ' A DBNull value becomes an empty string. HtmlPicDIR falls back to a folder under
            ' CurrantDIR when empty, and SallPicDIR falls back to another folder under CurrantDIR
            ' when null or empty. BackUpDIR has no fallback and can stay empty. A missing row in
            ' either table raises and is treated as fatal.
            If IsDBNull(GarvetecDatas.GetTransferTable().Rows(0)(StringTable.GetString(1992226247))) Then Category = String.Empty Else Category = GarvetecDatas.GetTransferTable().Rows(0)(StringTable.GetString(1992226247))
            If IsDBNull(GarvetecDatas.GetVoteTable().Rows(0)(StringTable.GetString(1992222341))) Then HtmlPicDIR = String.Empty Else HtmlPicDIR = GarvetecDatas.GetVoteTable().Rows(0)(StringTable.GetString(1992222341)).ToString()
            If HtmlPicDIR = String.Empty Then
                HtmlPicDIR = CurrantDIR & StringTable.GetString(1992043717)
            End If
            If IsDBNull(GarvetecDatas.GetVoteTable().Rows(0)(StringTable.GetString(1992043754))) Then BackUpDIR = String.Empty Else BackUpDIR = GarvetecDatas.GetVoteTable().Rows(0)(StringTable.GetString(1992043754)).ToString()
            If IsDBNull(GarvetecDatas.GetVoteTable().Rows(0)(StringTable.GetString(1992222546))) Then
                Me.SallPicDIR = CurrantDIR & StringTable.GetString(1992043770)
            Else
                If GarvetecDatas.GetVoteTable().Rows(0)(StringTable.GetString(1992222546)).ToString() = String.Empty Then
                    Me.SallPicDIR = CurrantDIR & StringTable.GetString(1992043770)
                Else
                    Me.SallPicDIR = GarvetecDatas.GetVoteTable().Rows(0)(StringTable.GetString(1992222546)).ToString()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(StringTable.GetString(1992043658))
            Application.Exit()
        End Try
        PopulateMenus()
        Try
            ' Each tax value is read separately, so one bad column does not block the others. An
            ' unreadable current rate becomes 0.08, an unreadable switch value becomes a default
            ' string, and an unreadable new rate becomes 0.
            CountryTAX = GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196377))
        Catch ex As Exception
            MessageBox.Show(StringTable.GetString(1992043687))
            CountryTAX = 0.08D
        End Try
        Try
            CountryTAXDate = GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196372))
            ' One particular stored value is replaced by the same default string that the error
            ' path uses.
            If CountryTAXDate = StringTable.GetString(1992043870) Then CountryTAXDate = StringTable.GetString(1992043887)
        Catch ex As Exception
            MessageBox.Show(StringTable.GetString(1992043902))
            CountryTAXDate = StringTable.GetString(1992043887)
        End Try
        Try
            CountryTAXNew = GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196390))
        Catch ex As Exception
            MessageBox.Show(StringTable.GetString(1992043817))
            CountryTAXNew = 0.0
        End Try
        Dim WX_1 As Date = Now()
        ' nowd is the current time, formatted by a pattern from the string table and parsed as an
        ' integer. The stored switch value has a separator string removed and is parsed the same
        ' way. Both must use the same layout so that integer order follows time order. Neither
        ' parse is inside a Try, so a value that does not parse raises out of this handler.
        Dim nowd As Integer = Integer.Parse(WX_1.ToString(StringTable.GetString(1992043972)).ToString)
        CountryTAXDate = Integer.Parse(CountryTAXDate.Replace(StringTable.GetString(1992043989), String.Empty))
        ' The comparison is strict. With nowd 500 and a stored 400 the new rate takes effect; with
        ' a stored 500 the current rate stays.
        If nowd > CountryTAXDate Then
            ' If the new rate could not be read, the fallback 0 becomes the current rate once the
            ' switch value is passed.
            CountryTAX = CountryTAXNew
        End If
        Try
            ' The second rate follows the same pattern, with a default of 0.05 and its own switch
            ' value, compared against the same nowd.
            YahooTAX = GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196401))
        Catch ex As Exception
            MessageBox.Show(StringTable.GetString(1992044013))
            YahooTAX = 0.05D
        End Try
        Try
            YahooTAXDate = GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196547))
            If YahooTAXDate = StringTable.GetString(1992043870) Then YahooTAXDate = StringTable.GetString(1992043887)
        Catch ex As Exception
            MessageBox.Show(StringTable.GetString(1992043922))
            YahooTAXDate = StringTable.GetString(1992043887)
        End Try
        Try
            YahooTAXNew = GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196572))
        Catch ex As Exception
            MessageBox.Show(StringTable.GetString(1992044123))
            YahooTAXNew = 0.0
        End Try
        YahooTAXDate = Integer.Parse(YahooTAXDate.Replace(StringTable.GetString(1992043989), String.Empty))
        If nowd > YahooTAXDate Then
            YahooTAX = YahooTAXNew
        End If
        Try
            ' Each entry of the list file is the text before delimiter A; the text between A and
            ' the following delimiter B is skipped. For example, with single-character delimiters
            ' A and B in abAcdBefAghB: A at 2 gives ab, B at 5 makes the next search start at 6
            ' and gives ef, and B at 11 starts a search at 12 that finds nothing and ends the
            ' loop.
            Dim sr2 As New IO.StreamReader(CurrantDIR & StringTable.GetString(1992044044), System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)))
            Dim BarStr2 As String
            BarStr2 = sr2.ReadToEnd()
            sr2.Close()
            ' TW holds indices 0 to 50 and storing starts at 1, so a 51st entry raises an index
            ' error. That error is caught and the message shown, and the entries already added to
            ' RegionSelector stay.
            Dim TW(50) As String
            Dim WS2 As Integer = 1
            Dim WE2 As Integer = -1
            While WS2 > 0
                i = i + 1
                ' WS2 starts at 1, so an A at position 0 is not found. If no B follows an A, WE2
                ' becomes -1, WS2 becomes 0 and the loop stops after that entry.
                WS2 = BarStr2.IndexOf(StringTable.GetString(1992044073), WS2)
                If WS2 = -1 Then
                    '最終行を超えている
                Else
                    TW(i) = BarStr2.Substring(WE2 + 1, WS2 - WE2 - 1)
                    WE2 = BarStr2.IndexOf(StringTable.GetString(1992044064), WS2)
                    RegionSelector.Items.Add(TW(i))
                    WS2 = WE2 + 1
                End If
            End While
        Catch ex As Exception
            MsgBox(StringTable.GetString(1992044095))
        End Try
        ' The user id is the column's text with four strings removed. An empty result is only
        ' reported; loading goes on and the title is built with it.
        YahooUserId = GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196208)).ToString.Replace(StringTable.GetString(1992044262), String.Empty).Replace(StringTable.GetString(1992044286), String.Empty).Replace(StringTable.GetString(1992044277), String.Empty).Replace(StringTable.GetString(1992044173), String.Empty)
        If YahooUserId = String.Empty Then
            MessageBox.Show(StringTable.GetString(1992044165))
        End If
        Me.Text = LicenseTicket + StringTable.GetString(1992044366) + YahooUserId + StringTable.GetString(1992044395)
        ' When this buyer flag matches, Store is 0 and two controls are hidden. Otherwise a
        ' vote-table flag decides which buttons show, placing Button02 at x 268 or 182.
        If GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196333)) = StringTable.GetString(1992044384) Then
            Store = 0
            Button02.Visible = False
            AutoRefreshCheck.Visible = False
        Else
            If GarvetecDatas.GetVoteTable().Rows(0)(StringTable.GetString(1992222646)) = StringTable.GetString(1992043723) Then
                itaNavi = StringTable.GetString(1992043723)
                Button09.Text = StringTable.GetString(1992044412)
                Button12.Text = StringTable.GetString(1992044301)
                Button03.Visible = False
                Button02.Location = New Point(268, 3)
            Else
                Button09.Visible = False
                MouseButton01.Visible = False
                Button12.Visible = False
                Button02.Location = New Point(182, 3)
            End If
            ' Store becomes 1, 2 or 3 from the first of three buyer columns that holds the match
            ' string, checked in that order. If none holds it, Store is left as it was.
            If GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196417)) = StringTable.GetString(1992044318) Then
                Store = 1
            Else
                If GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196432)) = StringTable.GetString(1992044318) Then
                    Store = 2
                Else
                    If GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196455)) = StringTable.GetString(1992044318) Then
                        Store = 3
                    End If
                End If
            End If
        End If
        ' Row 0 of the auction table gives widths and row 1 gives header texts for ItemsGrid
        ' columns 0 to 15. The values come from columns named by a prefix plus the numbers 1 to
        ' 16. So the table needs at least two rows, ItemsGrid at least 16 columns, and each width
        ' must parse as an integer.
        Dim rew0 As DataRow = GarvetecDatas.GetAuctionTable().Rows(0)
        Dim xij As Integer
        For xij = 1 To 16
            Me.ItemsGrid.Columns(xij - 1).Width = Integer.Parse(rew0(StringTable.GetString(1992044331) & xij.ToString))
        Next
        Dim rew1 As DataRow = GarvetecDatas.GetAuctionTable().Rows(1)
        For xij = 1 To 16
            Me.ItemsGrid.Columns(xij - 1).HeaderText = rew1(StringTable.GetString(1992044331) & xij.ToString)
        Next
        Dim rew As DataRow = GarvetecDatas.GetOrderTable().Rows(0)
        ' Flags 1 to 9 hide ItemsGrid columns 7 to 15: flag 1 maps to column 7 and flag 9 to
        ' column 15.
        For xij = 1 To 9
            If rew(StringTable.GetString(1992044331) & xij.ToString) = StringTable.GetString(1992043723) Then
                Me.ItemsGrid.Columns(xij - 1 + 7).Visible = False
            End If
        Next
        If rew(StringTable.GetString(1992206472)) = StringTable.GetString(1992043723) Then
            Me.ItemsGrid.Columns(0).Visible = False
        End If
        If rew(StringTable.GetString(1992206483)) = StringTable.GetString(1992043723) Then
            Me.ItemsGrid.Columns(2).Visible = False
        End If
        ' The saved sort column is stored as an index. A direction value equal to the string sorts
        ' ascending; any other value sorts descending.
        Dim rew2 As DataRow = GarvetecDatas.GetBidTable().Rows(0)
        If rew2(StringTable.GetString(1992209824)) = StringTable.GetString(1992044346) Then
            Me.ItemsGrid.Sort(Me.ItemsGrid.Columns(Integer.Parse(rew2(StringTable.GetString(1992209833)))), System.ComponentModel.ListSortDirection.Ascending)
        Else
            Me.ItemsGrid.Sort(Me.ItemsGrid.Columns(Integer.Parse(rew2(StringTable.GetString(1992209833)))), System.ComponentModel.ListSortDirection.Descending)
        End If
        ' Freezing a DataGridView column also freezes every column to its left. The two flags
        ' freeze columns 0 to 6 or 0 to 4. The second flag only sets Frozen to True, so when both
        ' are set the first seven columns stay frozen.
        If GarvetecDatas.GetOrderTable().Rows(0)(StringTable.GetString(1992206502)) = StringTable.GetString(1992043723) Then
            Dim I_1 As Integer
            For I_1 = 0 To 6
                Me.ItemsGrid.Columns(I_1).Frozen = True
            Next
        End If
        If GarvetecDatas.GetOrderTable().Rows(0)(StringTable.GetString(1992206665)) = StringTable.GetString(1992043723) Then
            Dim I_2 As Integer
            For I_2 = 0 To 4
                Me.ItemsGrid.Columns(I_2).Frozen = True
            Next
        End If
        ' Each of these six flags makes one text box light yellow, right-aligned and 100 by 20. An
        ' unset flag leaves its box as designed.
        If GarvetecDatas.GetImageTable().Rows(0)(StringTable.GetString(1992206419)) = StringTable.GetString(1992043723) Then
            SearchBox3.BackColor = Color.LightYellow
            SearchBox3.TextAlign = HorizontalAlignment.Right
            SearchBox3.Size = New System.Drawing.Size(100, 20)
        End If
        If GarvetecDatas.GetImageTable().Rows(0)(StringTable.GetString(1992206432)) = StringTable.GetString(1992043723) Then
            NameBox.BackColor = Color.LightYellow
            NameBox.TextAlign = HorizontalAlignment.Right
            NameBox.Size = New System.Drawing.Size(100, 20)
        End If
        If GarvetecDatas.GetImageTable().Rows(0)(StringTable.GetString(1992206453)) = StringTable.GetString(1992043723) Then
            EmailBox.BackColor = Color.LightYellow
            EmailBox.TextAlign = HorizontalAlignment.Right
            EmailBox.Size = New System.Drawing.Size(100, 20)
        End If
        If GarvetecDatas.GetImageTable().Rows(0)(StringTable.GetString(1992206362)) = StringTable.GetString(1992043723) Then
            PhoneBox.BackColor = Color.LightYellow
            PhoneBox.TextAlign = HorizontalAlignment.Right
            PhoneBox.Size = New System.Drawing.Size(100, 20)
        End If
        If GarvetecDatas.GetImageTable().Rows(0)(StringTable.GetString(1992206383)) = StringTable.GetString(1992043723) Then
            AddressBox.BackColor = Color.LightYellow
            AddressBox.TextAlign = HorizontalAlignment.Right
            AddressBox.Size = New System.Drawing.Size(100, 20)
        End If
        If GarvetecDatas.GetImageTable().Rows(0)(StringTable.GetString(1992206396)) = StringTable.GetString(1992043723) Then
            NotesBox.BackColor = Color.LightYellow
            NotesBox.TextAlign = HorizontalAlignment.Right
            NotesBox.Size = New System.Drawing.Size(100, 20)
        End If
        Dim rew00 As DataRow = GarvetecDatas.GetNoticeTable().Rows(0)
        Dim xij_2 As Integer
        ' DataGridView1 needs at least 55 columns, with widths taken from row 0 of
        ' GetRecordSet02Table.
        For xij_2 = 1 To 55
            Me.DataGridView1.Columns(xij_2 - 1).Width = Integer.Parse(rew00(StringTable.GetString(1992044331) & xij_2.ToString))
        Next
        ' Seller row 0 gives header texts for DataGridView1 columns 44 to 49: value 1 goes to
        ' column 44 and value 6 to column 49. The first feedback flags then hide those same six
        ' columns.
        Dim rew01 As DataRow = GarvetecDatas.GetSellerTable().Rows(0)
        For xij_2 = 1 To 6
            Me.DataGridView1.Columns(xij_2 - 1 + 44).HeaderText = rew01(StringTable.GetString(1992044331) & xij_2.ToString)
        Next
        Dim rew02 As DataRow = GarvetecDatas.GetFeedbackTable().Rows(0)
        For xij_2 = 1 To 6
            If rew02(StringTable.GetString(1992044331) & xij_2.ToString) = StringTable.GetString(1992043723) Then Me.DataGridView1.Columns(xij_2 - 1 + 44).Visible = False
        Next
        ' The remaining feedback flags hide columns by index or by name. For the two checked with
        ' IsDBNull, a null flag hides the column just as the match string does.
        If rew02(StringTable.GetString(1992206529)) = StringTable.GetString(1992043723) Then Me.DataGridView1.Columns(0).Visible = False
        If rew02(StringTable.GetString(1992206550)) = StringTable.GetString(1992043723) Then Me.DataGridView1.Columns(2).Visible = False
        If rew02(StringTable.GetString(1992206587)) = StringTable.GetString(1992043723) Then Me.DataGridView1.Columns(StringTable.GetString(1992092375)).Visible = False
        If rew02(StringTable.GetString(1992206472)) = StringTable.GetString(1992043723) Then Me.DataGridView1.Columns(StringTable.GetString(1992093416)).Visible = False
        If IsDBNull(rew02(StringTable.GetString(1992206665))) Then
            Me.DataGridView1.Columns(StringTable.GetString(1992093544)).Visible = False
        Else
            If rew02(StringTable.GetString(1992206665)) = StringTable.GetString(1992043723) Then Me.DataGridView1.Columns(StringTable.GetString(1992093544)).Visible = False
        End If
        If IsDBNull(rew02(StringTable.GetString(1992206684))) Then
            Me.DataGridView1.Columns(StringTable.GetString(1992089700)).Visible = False
        Else
            If rew02(StringTable.GetString(1992206684)) = StringTable.GetString(1992043723) Then Me.DataGridView1.Columns(StringTable.GetString(1992089700)).Visible = False
        End If
        ' The freezing rule is the same as for ItemsGrid: the first flag freezes columns 0 to 6
        ' and the second freezes columns 0 to 4.
        If GarvetecDatas.GetFeedbackTable().Rows(0)(StringTable.GetString(1992206483)) = StringTable.GetString(1992043723) Then
            Dim I_7 As Integer
            For I_7 = 0 To 6
                Me.DataGridView1.Columns(I_7).Frozen = True
            Next
        End If
        If GarvetecDatas.GetFeedbackTable().Rows(0)(StringTable.GetString(1992206502)) = StringTable.GetString(1992043723) Then
            Dim I_8 As Integer
            For I_8 = 0 To 4
                Me.DataGridView1.Columns(I_8).Frozen = True
            Next
        End If
        Me.DataGridView1.Sort(Me.DataGridView1.Columns(StringTable.GetString(1992090612)), System.ComponentModel.ListSortDirection.Descending)
        Try
            ' When the question-table flag matches, ServerCombo is shown and a file from
            ' CurrantDIR is read into _responseBody. If that read fails, Exit Sub ends the whole
            ' load here, skipping the mode, date, combo, result grid, browser and tab steps below.
            ' Other failures, such as a missing row, are ignored.
            If GarvetecDatas.GetQuestionTable().Rows(0)(StringTable.GetString(1992272122)).ToString = StringTable.GetString(1992043723) Then
                Me.ServerCombo.Visible = True
                Try
                    Dim DataInM As New IO.StreamReader(CurrantDIR & StringTable.GetString(1992044490), System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)))
                    _responseBody = DataInM.ReadToEnd()
                    DataInM.Close()
                Catch ex As Exception
                    MessageBox.Show(StringTable.GetString(1992044510))
                    Exit Sub
                End Try
            Else
                Me.ServerCombo.Visible = False
            End If
        Catch ex As Exception
        End Try
        Try
            ' With ModeCombo hidden, MinPriceBox is 204 wide; with it shown, MinPriceBox is 188
            ' wide, 16 less.
            If GarvetecDatas.GetVoteTable().Rows(0)(StringTable.GetString(1992222517)) = StringTable.GetString(1992044423) Then
                Me.ModeCombo.Visible = False
                Me.MinPriceBox.Size = New System.Drawing.Size(204, 20)
            Else
                Me.ModeCombo.Visible = True
                Me.MinPriceBox.Size = New System.Drawing.Size(188, 20)
            End If
        Catch ex As Exception
        End Try
        ' One region flag hides DatePicker01 and another hides ComboBox06. Otherwise the combo's
        ' items depend on three flags tried in order. The first two give the same seven entries;
        ' the third gives the same first six followed by two others. With no matching flag the
        ' combo stays visible with nothing added here, and items are appended rather than
        ' replacing any already present.
        If GarvetecDatas.GetRegionTable().Rows(0)(StringTable.GetString(1992187772)) = StringTable.GetString(1992044423) Then
            Me.DatePicker01.Visible = False
        End If
        If GarvetecDatas.GetRegionTable().Rows(0)(StringTable.GetString(1992187575)) = StringTable.GetString(1992044423) Then
            Me.ComboBox06.Visible = False
        Else
            If GarvetecDatas.GetRegionTable().Rows(0)(StringTable.GetString(1992187725)) = StringTable.GetString(1992044318) Then
                Me.ComboBox06.Items.Add(StringTable.GetString(1992044439))
                Me.ComboBox06.Items.Add(StringTable.GetString(1992044448))
                Me.ComboBox06.Items.Add(StringTable.GetString(1992044467))
                Me.ComboBox06.Items.Add(StringTable.GetString(1992040518))
                Me.ComboBox06.Items.Add(StringTable.GetString(1992040553))
                Me.ComboBox06.Items.Add(StringTable.GetString(1992040572))
                Me.ComboBox06.Items.Add(StringTable.GetString(1992040455))
            Else
                If GarvetecDatas.GetRegionTable().Rows(0)(StringTable.GetString(1992187740)) = StringTable.GetString(1992044318) Then
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992044439))
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992044448))
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992044467))
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992040518))
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992040553))
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992040572))
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992040455))
                ElseIf GarvetecDatas.GetRegionTable().Rows(0)(StringTable.GetString(1992187747)) = StringTable.GetString(1992044318) Then
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992044439))
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992044448))
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992044467))
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992040518))
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992040553))
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992040572))
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992040490))
                    Me.ComboBox06.Items.Add(StringTable.GetString(1992040509))
                End If
            End If
        End If
        ' Hides column 0 of ResultGrid and the progress bar, then sorts the grid descending by a
        ' named column.
        Me.ResultGrid.Columns(0).Visible = False
        LoadProgress.Visible = False
        Me.ResultGrid.Sort(Me.ResultGrid.Columns(StringTable.GetString(1992226709)), System.ComponentModel.ListSortDirection.Descending)
        Try
            ' This sign-in step runs only when a buyer flag matches and a stored secret is
            ' present. An empty secret is reported, and Exit Try skips to the steps after this
            ' block.
            If GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196246)) = StringTable.GetString(1992043723) Then
                Dim NettoS As Object = GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196258))
                If NettoS = String.Empty Then
                    System.Windows.Forms.MessageBox.Show(StringTable.GetString(1992040640))
                    Exit Try
                Else
                    ResultViewer.Navigate(StringTable.GetString(1992040692) + Me.YahooUserId)
                    ' The loop pumps window messages until the browser reports Complete and is not
                    ' busy. During the wait, other events of this form, such as clicks or timers,
                    ' can run while Load is still in progress.
                    Do
                        Application.DoEvents()
                    Loop While Not (ResultViewer.ReadyState = System.Windows.Forms.WebBrowserReadyState.Complete And Not ResultViewer.IsBusy)
                    Dim HYM As String
                    HYM = ResultViewer.Document.Body.InnerText
                    Dim Wokurm As Object
                    ' Wokurm is -1 when the user id followed by a fixed string is missing from the
                    ' page text. Only then is the user asked whether to sign in, with Cancel as
                    ' the default.
                    Wokurm = HYM.IndexOf(Me.YahooUserId + StringTable.GetString(1992040775))
                    If Wokurm = -1 Then
                        Dim Fc As System.Windows.Forms.DialogResult = MessageBox.Show(StringTable.GetString(1992040786), StringTable.GetString(1992040737), MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                        If Fc = System.Windows.Forms.DialogResult.OK Then
                            ResultViewer.Navigate(StringTable.GetString(1992040766))
                            Do
                                Application.DoEvents()
                            Loop While Not (ResultViewer.ReadyState = System.Windows.Forms.WebBrowserReadyState.Complete And Not ResultViewer.IsBusy)
                            PageViewer.Navigate(StringTable.GetString(1992040928))
                            Do
                                Application.DoEvents()
                            Loop While Not (PageViewer.ReadyState = System.Windows.Forms.WebBrowserReadyState.Complete And Not PageViewer.IsBusy)
                            ' The first form field gets the stored name, or the user id when that
                            ' column is null or empty. The second field gets the stored secret,
                            ' and a member is invoked on a third element. A missing field raises
                            ' and is reported by the inner handler.
                            Dim bhf As String = String.Empty
                            If IsDBNull(GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196590))) Then
                            Else
                                bhf = GarvetecDatas.GetBuyerTable().Rows(0)(StringTable.GetString(1992196590))
                            End If
                            If bhf = String.Empty Then
                                bhf = Me.YahooUserId
                            End If
                            Try
                                PageViewer.Document.Forms(0).All(StringTable.GetString(1992040850)).InnerText = bhf
                                PageViewer.Document.Forms(0).All(StringTable.GetString(1992040878)).InnerText = NettoS
                                PageViewer.Document.Forms(0).All(StringTable.GetString(1992040889)).InvokeMember(StringTable.GetString(1992040885))
                            Catch ex As Exception
                                MessageBox.Show(StringTable.GetString(1992041025))
                            End Try
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(StringTable.GetString(1992041058))
        End Try
        ' Loads the page, then searches _pageSource for a marker. This method does not assign
        ' _pageSource, so the check relies on it holding the content of the page just loaded. If
        ' the marker is missing, a second address is tried, and if it is still missing MainTabs is
        ' hidden.
        ResultViewer.Navigate(StringTable.GetString(1992040963))
        Do
            Application.DoEvents()
        Loop While Not (ResultViewer.ReadyState = System.Windows.Forms.WebBrowserReadyState.Complete And Not ResultViewer.IsBusy)
        If _pageSource.IndexOf(StringTable.GetString(1992041014)) = -1 Then
            ResultViewer.Navigate(StringTable.GetString(1992041153))
            Do
                Application.DoEvents()
            Loop While Not (ResultViewer.ReadyState = System.Windows.Forms.WebBrowserReadyState.Complete And Not ResultViewer.IsBusy)
            If _pageSource.IndexOf(StringTable.GetString(1992041014)) = -1 Then MainTabs.Visible = False
        End If
        ' The two tab pages are removed only when the load reaches its end. The early Exit Sub
        ' paths leave them in place.
        Me.MainTabs.TabPages.Remove(Me.TabPage16)
        Me.MainTabs.TabPages.Remove(Me.TabPage1)
    End Sub
End Class
