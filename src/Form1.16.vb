Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For each selected grid row, fills a spreadsheet template with form, table and session
    ''' values, saves it to one fixed path, then passes that file to the workbook writer.
    ''' </summary>
    Private Sub DeleteSelectedRows(sender As Object, e As EventArgs) Handles Button11.Click

        ' With no grid rows, nothing is opened or written.
        If ItemsGrid.RowCount = 0 Then
            Exit Sub
        End If


        ' Read once from the first GetTransferTable row, so every row in this run gets the same sheet text.
        Dim listid = GarvetecDatas.GetTransferTable.Rows(0).Item(StringTable.GetString(1992226102))
        Dim ainfo As String = String.Empty
        Dim aluid As String = String.Empty
        ' A SelectedIndex of -1 takes the template path from the first GetTransferTable row. Any other
        ' value takes it from that row of GetSettingTable.
        If SelectedIndex = -1 Then
            aluid = GarvetecDatas.GetTransferTable.Rows(0).Item(StringTable.GetString(1992226089))
        Else

            aluid = GarvetecDatas.GetSettingTable.Rows(SelectedIndex).Item(StringTable.GetString(1992219401)).ToString
        End If
        ' Reset here so the next call falls back to GetTransferTable unless an index is set again before
        ' it.
        SelectedIndex = -1
        Dim path As String = CurrantDIR & StringTable.GetString(1992035068)
        For Each dgvrw As DataGridViewRow In ItemsGrid.SelectedRows
            ' All rows share one output path. The old copy is deleted first, so each save
            ' writes a fresh file. Each row's copy replaces the previous one, so the writer
            ' must handle it within the same pass.
            If IO.File.Exists(path) Then IO.File.Delete(path)
            ' Moves the grid's current cell to the row being processed.
            ItemsGrid.CurrentCell = ItemsGrid.Rows(dgvrw.Index).Cells(0)
            Dim pic As Object
            Dim exported As Object
            ' A missing template ends the whole method. Rows already written stay as they are,
            ' and the remaining selected rows are skipped.
            If IO.File.Exists(aluid) Then
                pic = CreateObject(StringTable.GetString(1992034951))
                exported = CallByName(pic, StringTable.GetString(1992034991), CallType.Get).ExportData(aluid)
            Else
                My.Computer.Audio.Play(CurrantDIR + StringTable.GetString(1992042490), AudioPlayMode.Background)
                MessageBox.Show(aluid + StringTable.GetString(1992034996))
                Exit Sub
            End If
            ' Both flags are switched off before any placeholder is filled.
            CallByName(pic, StringTable.GetString(1992035173), CallType.Get).Authentication = False
            CallByName(pic, StringTable.GetString(1992035173), CallType.Get).change = False
            ' If one placeholder fails, the rest of this block is skipped and a message is
            ' shown. The file is still saved, with the later placeholders left unfilled.
            Try
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992045784), FieldBox01.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992045805), MaskedTextBox01.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992045820), TextBox04.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992045734), TextBox03.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992045751), FieldBox02.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992045892), ItemsGrid(StringTable.GetString(1992066969), CInt(dgvid)).Value.ToString(), False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992045935), FieldBox03.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992045948), FieldBox04.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992045837), FieldBox05.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046080), ItemIdBox.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046209), MaxPriceBox.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046230), FieldBox06.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046267), FieldBox07.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046408), FieldBox08.Text, False, False)
                ' When the GetVoteTable flag matches, one placeholder gets the first value alone and
                ' another gets all three values joined by the separator. Otherwise that second
                ' placeholder gets the minimum price instead.
                If GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992222517)) = StringTable.GetString(1992043723) Then
                    Dim space1 = GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992222522))
                    Dim space2 = GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992222682))
                    Dim space3 = GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992222677))
                    CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046136), space1.ToString, False, False)
                    CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046319), space1 + StringTable.GetString(1992044286) + space2 + StringTable.GetString(1992044286) + space3, False, False)
                Else
                    CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046319), MinPriceBox.Text, False, False)
                End If

                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046429), FieldBox09.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046432), FieldBox10.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046449), FieldBox11.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046342), FieldBox12.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046359), FieldBox13.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046475), FieldBox14.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046490), FieldBox15.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046507), TextBox07.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046500), SearchBox3.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992034371), NameBox.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992034410), EmailBox.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992034417), PhoneBox.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992034328), AddressBox.Text, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992034343), NotesBox.Text, False, False)
                ' The time is read on each pass, so copies made in one run can carry different
                ' stamps.
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992034510), Now.ToString(StringTable.GetString(1992035323)))
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992034548), YahooUserId, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992034458), GarvetecDatas.GetBuyerTable.Rows(0).Item(StringTable.GetString(1992196142)).ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992034475), GarvetecDatas.GetBuyerTable.Rows(0).Item(StringTable.GetString(1992196096)).ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992034469), GarvetecDatas.GetBuyerTable.Rows(0).Item(StringTable.GetString(1992196113)).ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992034484), GarvetecDatas.GetBuyerTable.Rows(0).Item(StringTable.GetString(1992196148)).ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992034630), GarvetecDatas.GetBuyerTable.Rows(0).Item(StringTable.GetString(1992196295)).ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992034647), GarvetecDatas.GetBuyerTable.Rows(0).Item(StringTable.GetString(1992196306)).ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992045852), ProxyPort.ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992045863), _firstTotal.ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046024), ItemTitle.ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046045), _fourthTotal.ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046048), LogText.ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046071), _secondTotal.ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992045956), StatusMessage.ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992045995), _thirdTotal.ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046008), ItemUrl.ToString, False, False)
                CallByName(pic, StringTable.GetString(1992035113), CallType.Get).ChangeFeild(StringTable.GetString(1992046147), _fifthTotal.ToString, False, False)
            Catch ex As Exception
                MessageBox.Show(ex.ToString, StringTable.GetString(1992035206))
            End Try

            ' A save failure ends the method. The writer never runs for this row, and later
            ' rows are not processed.
            Try
                exported.SaveFile(True, path)
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
                Exit Sub
            End Try

            ' The template objects are released before the writer opens the saved copy.
            pic.Dispose()
            exported = Nothing
            pic = Nothing

            Dim displayupd As New ExcelWorkbookWriter
            displayupd.FilePath = path
            ' An empty list id leaves the writer's sheet text unset.
            If listid <> String.Empty Then
                displayupd.SheetText = listid
            End If
            displayupd.UpdateWorkbook()
            displayupd = Nothing

            ' Forces a collection after each row, so the references set to Nothing above are
            ' reclaimed before the next row opens the template again.
            GC.Collect()
        Next
    End Sub
End Class
