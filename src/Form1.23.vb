' Exports selected grid rows into an Excel template and clears stored data from the form's menus.
' Both export methods read a cell layout from row 0 of GetSettingTable and open a template through
' Excel interop. They write each selected ItemsGrid row as a vertical block of cells, save the
' result as Mounth\Обработка.xls under CurrantDIR, and then pass that file to ExcelWorkbookWriter.
' The reset handlers empty fixed tables in Staff.mdb under AuDatas and reload the in-memory
' tables. The grid handlers remove every grid row and write the removals back through their table
' adapters.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.IO
Imports System
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the first sheet of the template with the selected ItemsGrid rows. Each record takes
    ''' four rows in one column: number, surname, address, and an optional fourth line. Layout
    ''' numbers come from row 0 of GetSettingTable. If that table is empty or a value is blank, the
    ''' outer Catch shows one generic message.
    ''' </summary>
    Private Sub ExportSelectedRowsWorkbookOne()
        Dim xlApp As Excel.Application = Nothing

        Try
            Dim Sh As Excel.Workbook
            Dim ShW As Excel.Worksheet

            xlApp = New Excel.Application
            xlApp.Visible = False
            ' Alerts are turned off so the hidden instance raises no dialog when the workbook is
            ' saved under an existing name or closed.
            xlApp.Application.DisplayAlerts = False

            Dim CulumRecName As Integer
            Dim CurRec As Integer
            Dim IncCul As Integer
            Dim IncRec As Integer
            Dim AddLines As Integer
            Dim TypeListINTs As String

            ' A null OpenFileName falls back to the default template in CurrantDIR; any other
            ' value is used as the full template path.
            If IsDBNull(GarvetecDatas.GetSettingTable.Rows(0).Item("OpenFileName")) = True Then
                Sh = xlApp.Workbooks.Open(CurrantDIR & "\ОбработкаПереч.xls")
            Else
                Sh = xlApp.Workbooks.Open(GarvetecDatas.GetSettingTable.Rows(0).Item("OpenFileName"))
            End If


            ShW = Sh.Worksheets(1)

            ' Integer.Parse throws on a blank or non-numeric value, which jumps to the outer Catch
            ' before any row is written.
            CulumRecName = Integer.Parse(GarvetecDatas.GetSettingTable.Rows(0).Item("CulumRecName").ToString)
            CurRec = Integer.Parse(GarvetecDatas.GetSettingTable.Rows(0).Item("CurRec").ToString)
            IncCul = Integer.Parse(GarvetecDatas.GetSettingTable.Rows(0).Item("IncCul").ToString)
            IncRec = Integer.Parse(GarvetecDatas.GetSettingTable.Rows(0).Item("IncRec").ToString)
            AddLines = Integer.Parse(GarvetecDatas.GetSettingTable.Rows(0).Item("AddLines").ToString)
            TypeListINTs = GarvetecDatas.GetSettingTable.Rows(0).Item("TypeListINTs").ToString

            Dim sdelka As String

            Dim NPASP As String
            Dim LastName As String
            Dim FirstName As String
            Dim Addreses As String
            Dim C As Integer
            Dim NotPlusNum As Object
            Dim BubletNum1 As String
            Dim BubletNum2 As String

            ' Records are placed in the order of SelectedRows, which need not match the order
            ' shown in the grid.
            For Each row As DataGridViewRow In ItemsGrid.SelectedRows

                NPASP = ItemsGrid.Item("NPASP", row.Index).Value.ToString

                ' Removes colons, spaces, slashes and hyphens, so "123-4567" becomes "1234567".
                NPASP = System.Text.RegularExpressions.Regex.Replace(NPASP, "[: \/:-]+", String.Empty).ToString
                C = NPASP.Length
                ' Only a 7-character result is reshaped. Because spaces were just stripped,
                ' IndexOf finds none, and "1234567" becomes "0123 4567". Other lengths are written
                ' as stripped.
                If C = 7 Then

                    NotPlusNum = NPASP.IndexOf(" ", 0)

                    If NotPlusNum = -1 Then
                        BubletNum1 = NPASP.Substring(0, 3)
                        BubletNum2 = NPASP.Substring(3, 4)
                        NPASP = "0" + BubletNum1 + " " + BubletNum2
                    End If
                End If

                ' Double and single quotes are dropped from the surname; FirstName gets the same
                ' treatment below.
                LastName = ItemsGrid.Item("LastName", row.Index).Value.ToString.Replace("""", String.Empty).Replace("'", String.Empty)

                Addreses = ItemsGrid.Item("Addreses", row.Index).Value.ToString + " тел "

                ' Built for every row but written only when the fourth line is set to use it.
                sdelka = ItemsGrid.Item("typeProdSTR", row.Index).Value.ToString + "-" + ItemsGrid.Item("typeProdTP", row.Index).Value.ToString + " н/о "

                FirstName = ItemsGrid.Item("FirstName", row.Index).Value.ToString.Replace("""", String.Empty).Replace("'", String.Empty)

                ShW.Cells(CurRec, CulumRecName).Value = NPASP


                ShW.Cells(CurRec + 1, CulumRecName).Value = LastName

                ShW.Cells(CurRec + 2, CulumRecName).Value = Addreses

                ' TypeListINTs decides the fourth row. The first value skips it, and the next two
                ' write sdelka or FirstName with a prefix. Any other value names a grid column.
                If TypeListINTs <> "Неакция" Then

                    If TypeListINTs = "Мегафон" Then
                        ShW.Cells(CurRec + 3, CulumRecName).Value = sdelka
                    Else

                        If TypeListINTs = "ЕЛК" Then
                            ShW.Cells(CurRec + 3, CulumRecName).Value = "тп " + FirstName
                        Else

                            ' The stripped value is stored back into TypeListINTs, so later rows
                            ' compare against it. A setting of "A-B" becomes "AB" and reads column
                            ' "NameListABSTR", which must exist in ItemsGrid or the outer Catch
                            ' fires.
                            TypeListINTs = Regex.Replace(TypeListINTs, "[: \/:-]+", String.Empty).ToString

                            ShW.Cells(CurRec + 3, CulumRecName).Value = ItemsGrid.Item("NameList" + TypeListINTs + "STR", row.Index).Value.ToString
                        End If
                    End If
                End If

                ' Moves to the next block across. The row resets only when the column exactly
                ' equals AddLines*IncCul+IncCul. With start 2, IncCul 2 and AddLines 3, the target
                ' is 8: records go to columns 2, 4 and 6, then the column returns to 2 and CurRec
                ' grows by IncRec.
                CulumRecName = CulumRecName + IncCul

                If CulumRecName = ((AddLines * IncCul) + IncCul) Then
                    CulumRecName = 2
                    CurRec = CurRec + IncRec
                End If
            Next

            ' The old output is deleted first so the save below writes a new file. A failure here
            ' is only shown, and the export goes on.
            Try
                System.IO.File.Delete(CurrantDIR + "\Mounth\Обработка.xls")
            Catch ex As Exception
                MessageBox.Show(ex.ToString(), "Ошибка №5")
            End Try

            ' Short pause between the delete and the save.
            Threading.Thread.Sleep(500)

            Try
                ' Close with True saves the workbook under the given path instead of the template
                ' path, so the template itself stays unchanged.
                Sh.Close(True, CurrantDIR + "\Mounth\Обработка.xls")
            Catch ex As Exception
                MessageBox.Show(ex.ToString(), "Ошибка №6")
            End Try

            ' Excel is quit and every interop reference dropped before the saved file is reopened
            ' by ExcelWorkbookWriter.
            xlApp.Quit()
            ShW = Nothing
            Sh = Nothing
            xlApp = Nothing

            Dim Rep As New ExcelWorkbookWriter

            Rep.FilePath = CurrantDIR + "\Mounth\Обработка.xls"

            ' SheetText is assigned only when row 0 of GetTransferTable has a non-empty NameList;
            ' otherwise the writer keeps its own value.
            Dim NameListINT As Object = GarvetecDatas.GetTransferTable.Rows(0).Item("NameList")
            If NameListINT = String.Empty Then
            Else
                Rep.SheetText = NameListINT
            End If

            Rep.UpdateWorkbook()
            Rep = Nothing
            ' Forces a collection so the released interop objects are finalized after Excel has
            ' been told to quit.
            GC.Collect()

        Catch ex As Exception
            ' On any failure the hidden Excel instance is quit so it does not stay running; the
            ' opened workbook is not saved.
            If xlApp IsNot Nothing Then xlApp.Quit()
            xlApp = Nothing

            MessageBox.Show("Ошибка в обработке детальной выгрузки")
        End Try
    End Sub

    ''' <summary>
    ''' Repeats ExportSelectedRowsWorkbookOne step for step, reading the VolgaEng setting columns
    ''' and the ВЕ default template, and saving to the same output path, so each run replaces the
    ''' other's file.
    ''' </summary>
    Private Sub ExportSelectedRowsWorkbookTwo()
        Dim xlApp As Excel.Application = Nothing
        Try
            Dim Sh As Excel.Workbook
            Dim ShW As Excel.Worksheet

            xlApp = New Excel.Application
            xlApp.Visible = False
            xlApp.Application.DisplayAlerts = False

            If IsDBNull(GarvetecDatas.GetSettingTable.Rows(0).Item("OpenFileNameVolgaEng")) = True Then
                Sh = xlApp.Workbooks.Open(CurrantDIR + "\ОбработкаПеречВЕ.xls")
            Else
                Sh = xlApp.Workbooks.Open(GarvetecDatas.GetSettingTable.Rows(0).Item("OpenFileNameVolgaEng"))
            End If

            ShW = Sh.Worksheets(1)

            Dim CulumRecName As Integer
            Dim CurRec As Integer
            Dim IncCul As Integer
            Dim IncRec As Integer
            Dim AddLines As Integer
            Dim TypeListINTs As String

            CulumRecName = Integer.Parse(GarvetecDatas.GetSettingTable.Rows(0).Item("CulumRecNameVolgaEng").ToString)
            CurRec = Integer.Parse(GarvetecDatas.GetSettingTable.Rows(0).Item("CurRecVolgaEng").ToString)
            IncCul = Integer.Parse(GarvetecDatas.GetSettingTable.Rows(0).Item("IncCulVolgaEng").ToString)
            IncRec = Integer.Parse(GarvetecDatas.GetSettingTable.Rows(0).Item("IncRecVolgaEng").ToString)
            AddLines = Integer.Parse(GarvetecDatas.GetSettingTable.Rows(0).Item("AddLinesVolgaEng").ToString)
            TypeListINTs = GarvetecDatas.GetSettingTable.Rows(0).Item("TypeListINTsVolgaEng").ToString

            Dim sdelka As String

            Dim NPASP As String
            Dim LastName As String
            Dim FirstName As String
            Dim Addreses As String
            Dim C As Integer
            Dim NotPlusNum As Object
            Dim BubletNum1 As String
            Dim BubletNum2 As String

            For Each row As DataGridViewRow In ItemsGrid.SelectedRows

                NPASP = ItemsGrid.Item("NPASP", row.Index).Value.ToString

                NPASP = System.Text.RegularExpressions.Regex.Replace(NPASP, "[: \/:-]+", String.Empty).ToString
                C = NPASP.Length
                If C = 7 Then

                    NotPlusNum = NPASP.IndexOf(" ", 0)

                    If NotPlusNum = -1 Then
                        BubletNum1 = NPASP.Substring(0, 3)
                        BubletNum2 = NPASP.Substring(3, 4)
                        NPASP = "0" + BubletNum1 + " " + BubletNum2
                    End If
                End If

                LastName = ItemsGrid.Item("LastName", row.Index).Value.ToString.Replace("""", String.Empty).Replace("'", String.Empty)

                Addreses = ItemsGrid.Item("Addreses", row.Index).Value.ToString + " тел "

                sdelka = ItemsGrid.Item("typeProdSTR", row.Index).Value.ToString + "-" + ItemsGrid.Item("typeProdTP", row.Index).Value.ToString + " н/о "

                FirstName = ItemsGrid.Item("FirstName", row.Index).Value.ToString.Replace("""", String.Empty).Replace("'", String.Empty)

                ShW.Cells(CurRec, CulumRecName).Value = NPASP


                ShW.Cells(CurRec + 1, CulumRecName).Value = LastName

                ShW.Cells(CurRec + 2, CulumRecName).Value = Addreses

                If TypeListINTs <> "Неакция" Then

                    If TypeListINTs = "Мегафон" Then
                        ShW.Cells(CurRec + 3, CulumRecName).Value = sdelka
                    Else

                        If TypeListINTs = "ЕЛК" Then
                            ShW.Cells(CurRec + 3, CulumRecName).Value = "тп " + FirstName
                        Else

                            ' As in the first export, the stripped list type is kept for the
                            ' remaining rows and picks the NameList…STR column.
                            TypeListINTs = Regex.Replace(TypeListINTs, "[: \/:-]+", String.Empty).ToString

                            ShW.Cells(CurRec + 3, CulumRecName).Value = ItemsGrid.Item("NameList" + TypeListINTs + "STR", row.Index).Value.ToString
                        End If
                    End If
                End If

                CulumRecName = CulumRecName + IncCul

                ' Same wrap rule: the column returns to 2 only on an exact match with
                ' AddLines*IncCul+IncCul.
                If CulumRecName = ((AddLines * IncCul) + IncCul) Then
                    CulumRecName = 2
                    CurRec = CurRec + IncRec
                End If
            Next

            Try
                System.IO.File.Delete(CurrantDIR + "\Mounth\Обработка.xls")
            Catch ex As Exception
                MessageBox.Show(ex.ToString(), "Ошибка №5")
            End Try

            Threading.Thread.Sleep(500)

            Try
                Sh.Close(True, CurrantDIR + "\Mounth\Обработка.xls")
            Catch ex As Exception
                MessageBox.Show(ex.ToString(), "Ошибка №6")
            End Try

            xlApp.Quit()
            ShW = Nothing
            Sh = Nothing
            xlApp = Nothing

            Dim Rep As New ExcelWorkbookWriter

            Rep.FilePath = CurrantDIR + "\Mounth\Обработка.xls"

            Dim NameListINT As Object = GarvetecDatas.GetTransferTable.Rows(0).Item("NameList")
            If NameListINT = String.Empty Then
            Else
                Rep.SheetText = NameListINT
            End If

            Rep.UpdateWorkbook()
            Rep = Nothing
            GC.Collect()

        Catch ex As Exception
            If xlApp IsNot Nothing Then xlApp.Quit()
            xlApp = Nothing
            ' Uses its own message so the user can tell which export failed.
            MessageBox.Show("Ошибка в обработке Английских файлов")
        End Try
    End Sub

    ''' <summary>
    ''' Empties three tables in Staff.mdb, then reloads three DataSet tables and the list.
    ''' </summary>
    Private Sub RunFirstDatabaseReset(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 取引中ナビデーター全消去ToolStripMenuItem.Click

        Dim QueryString As String
        Dim SQLNames As String = ";Persist Security Info = False"

        QueryString = "provider=Microsoft.ACE.OLEDB.12.0;Data Source=ОбработкаПерч.mdb"

        Dim Connection As New OleDbConnection 'Создаем подключение к БД
        Dim DS As New OleDbCommand

        ' The placeholder data source is replaced with AuDatas+"Staff.mdb", and Persist Security
        ' Info is appended to the result.
        Connection.ConnectionString = QueryString.Replace("ОбработкаПерч.mdb", AuDatas + "Staff.mdb") + SQLNames

        DS.Connection = Connection
        Connection.Open()


        ' The deletes run in order with no transaction, so a failure can leave earlier tables
        ' already emptied. The connection is closed and the error rethrown, which skips the
        ' reloads and the confirmation.
        Try
            DS.CommandText = "delete from NOT_ACTIVE"
            DS.ExecuteNonQuery()
            DS.CommandText = "delete from ВохРаботники"
            DS.ExecuteNonQuery()
            DS.CommandText = "delete from Face"
            DS.ExecuteNonQuery()
        Catch
            Connection.Close()
            Throw
        End Try

        ' The in-memory tables are reloaded through their adapters after the deletes.
        GetRecordSet08.Fill13(GarvetecDatas.GetInvoiceTable)
        GetRecordSet07.Fill(GarvetecDatas.GetRefundTable)
        GetRecordSet06.Fill(GarvetecDatas.GetReturnTable)

        ItemList.Items.Clear()

        Browser.Navigate("http://reestr.rpn.gov.ru/RPN/")
        Connection.Close()
        System.Media.SystemSounds.Asterisk.Play()
        MessageBox.Show("Готово")
    End Sub

    ''' <summary>
    ''' Same pattern as RunFirstDatabaseReset, but the third table emptied is Service. This handler
    ''' reloads a different set of tables and does not navigate the browser.
    ''' </summary>
    Private Sub RunSecondDatabaseReset(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 取引完了ToolStripMenuItem.Click

        Dim QueryString As String
        Dim SQLNames As String = ";Persist Security Info = False"

        QueryString = "provider=Microsoft.ACE.OLEDB.12.0;Data Source=ОбработкаПерч.mdb"

        Dim Connection As New OleDbConnection 'Создаем подключение к БД
        Dim DS As New OleDbCommand

        Connection.ConnectionString = QueryString.Replace("ОбработкаПерч.mdb", AuDatas + "Staff.mdb") + SQLNames

        DS.Connection = Connection
        Connection.Open()

        ' As above, the first failing delete closes the connection and rethrows, leaving the
        ' tables before it already emptied.
        Try
            DS.CommandText = "delete from NOT_ACTIVE"
            DS.ExecuteNonQuery()
            DS.CommandText = "delete from Face"
            DS.ExecuteNonQuery()
            DS.CommandText = "delete from Service"
            DS.ExecuteNonQuery()
        Catch
            Connection.Close()
            Throw
        End Try

        GetRecordSet05.Fill6(GarvetecDatas.GetLogTable)
        GetRecordSet04.Fill(GarvetecDatas.GetSessionTable)
        GetRecordSet03.Fill(GarvetecDatas.GetReportTable)

        ItemList.Items.Clear()

        Connection.Close()
        System.Media.SystemSounds.Asterisk.Play()
        MessageBox.Show("Готово")
    End Sub

    Private Sub ClearAndSaveFirstGrid(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 取引中リスト全消去ToolStripMenuItem.Click

        If ItemsGrid.Rows.Count > 0 Then
            ' The upper bound is evaluated once, so the loop runs the starting row count times,
            ' each time removing the current first row until the grid is empty.
            For i As Integer = 0 To ItemsGrid.Rows.Count - 1
                ItemsGrid.Rows.RemoveAt(0)
            Next
        End If

        ' Validate and EndEdit commit pending edits to the bound table before UpdateTable sends
        ' the removed rows to the database. Fill then reloads the table from what was stored.
        Me.Validate()
        GridBindingSource.EndEdit()
        Lookup.UpdateTable(GarvetecDatas.GetMessageTable)
        Lookup.Fill(GarvetecDatas.GetMessageTable)
        System.Media.SystemSounds.Asterisk.Play()
        MessageBox.Show("Готово")
    End Sub

    ''' <summary>
    ''' Same steps as ClearAndSaveFirstGrid, for DataGridView1 and GetAddressTable.
    ''' </summary>
    Private Sub ClearAndSaveSecondGrid(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 取引完了リスト全消去ToolStripMenuItem.Click

        If DataGridView1.Rows.Count > 0 Then
            ' Removes index 0 once per starting row, which empties DataGridView1.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows.RemoveAt(0)
            Next
        End If

        Me.Validate()
        RulesBindingSource.EndEdit()
        ' Saves the removals for GetAddressTable and then reloads it from the database.
        Preferences.UpdateTable(GarvetecDatas.GetAddressTable)
        Preferences.FillTable(GarvetecDatas.GetAddressTable)
        System.Media.SystemSounds.Asterisk.Play()
        MessageBox.Show("Готово")
    End Sub

End Class
