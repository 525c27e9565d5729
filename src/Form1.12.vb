Partial Public Class Form1
    Inherits Form

    Private Sub PopulateMenus()
        ' All five sources are sorted before the loops, so the combo rows and the Current rows
        ' follow the same order as the menu entries.
        GetDataSource10().Sort = StringTable.GetString(1992219517)
        GetDataSource11().Sort = StringTable.GetString(1992219517)
        GetDataSource12().Sort = StringTable.GetString(1992219517)
        GetDataSource13().Sort = StringTable.GetString(1992219517)
        GetDataSource14().Sort = StringTable.GetString(1992219517)

        Dim counterPeriod = 0

        Dim counterInterestRate = 0

        Dim counterAnticipationRate = 0

        Dim counterCommissionRate = 0
        Dim counterGender = 0

        counterPeriod = GarvetecDatas().GetPeriodTable01().GetCount()
        counterInterestRate = GarvetecDatas().GetPeriodTable02().GetCount()

        counterAnticipationRate = GarvetecDatas().GetPeriodTable03().GetCount()

        counterCommissionRate = GarvetecDatas().GetPeriodTable04().GetCount()

        counterGender = GarvetecDatas().GetPayPeriodTable().GetCount()

        Try
            Dim ii = 0


            ' With a count of zero the bound is -1, so no items are added. Any exception ends only
            ' this set; items already added stay and the next set still runs.
            For ii = 0 To Integer.Parse(CStr(counterPeriod - 1))
                GetComboBox01().SelectedIndex = ii


                Dim contextMenu As ContextMenuStrip = GetContextMenu01()

                Dim contextMenu2 As ContextMenuStrip = TrayMenu()
                ' Two separate items are needed because a ToolStripItem has only one owner, and
                ' adding one instance to a second menu would take it out of the first.
                Dim item As New ToolStripMenuItem
                Dim item2 As New ToolStripMenuItem
                ' The first entry takes column 1 of the data source's current row, and later
                ' entries take the combo's text after SelectedIndex moves to that row.
                If ii = 0 Then
                    item.Text = GetDataSource10().Current(1)
                    item2.Text = GetDataSource10().Current(1)
                Else
                    item.Text = GetComboBox01().Text
                    item2.Text = GetComboBox01().Text
                End If

                item.DisplayStyle = ToolStripItemDisplayStyle.Text
                item2.DisplayStyle = ToolStripItemDisplayStyle.Text


                GetMenuItem03().DropDownItems.Add(item)
                CType(GetMenuItem03().DropDown, ToolStripDropDownMenu).ShowImageMargin = False

                SetContextMenu02(contextMenu)


                GetMenuItem04().DropDownItems.Add(item2)
                CType(GetMenuItem04().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                SetContextMenu01(contextMenu2)
            Next
        Catch ex As Exception

        End Try


        Try
            Dim ii = 0

            For ii = 0 To Integer.Parse(CStr(counterInterestRate - 1))
                GetComboBox05().SelectedIndex = ii


                Dim contextMenu6 As ContextMenuStrip = GetContextMenu01()

                Dim contextMenu7 As ContextMenuStrip = TrayMenu()
                Dim item4 As New ToolStripMenuItem
                Dim item5 As New ToolStripMenuItem
                If ii = 0 Then
                    item4.Text = GetDataSource11().Current(1)
                    item5.Text = GetDataSource11().Current(1)
                Else
                    item4.Text = GetComboBox05().Text
                    item5.Text = GetComboBox05().Text
                End If

                item4.DisplayStyle = ToolStripItemDisplayStyle.Text
                item5.DisplayStyle = ToolStripItemDisplayStyle.Text


                GetMenuItem07().DropDownItems.Add(item4)
                DeleteItem().DropDownItems.Add(item5)
                CType(GetMenuItem07().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                CType(DeleteItem().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                SetContextMenu02(contextMenu6)
                SetContextMenu01(contextMenu7)

            Next
        Catch ex As Exception

        End Try


        Try
            Dim ii = 0
            For ii = 0 To Integer.Parse(CStr(counterAnticipationRate - 1))
                GetComboBox04().SelectedIndex = ii


                Dim contextMenu3 As ContextMenuStrip = GetContextMenu01()

                Dim contextMenu4 As ContextMenuStrip = TrayMenu()
                Dim item5 As New ToolStripMenuItem
                Dim item6 As New ToolStripMenuItem
                If ii = 0 Then
                    item5.Text = GetDataSource12().Current(1)
                    item6.Text = GetDataSource12().Current(1)
                Else
                    item5.Text = GetComboBox04().Text
                    item6.Text = GetComboBox04().Text
                End If

                item5.DisplayStyle = ToolStripItemDisplayStyle.Text
                item6.DisplayStyle = ToolStripItemDisplayStyle.Text


                GetMenuItem05().DropDownItems.Add(item5)
                RenameItem().DropDownItems.Add(item6)
                CType(GetMenuItem05().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                CType(RenameItem().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                SetContextMenu02(contextMenu3)
                SetContextMenu01(contextMenu4)

            Next
        Catch ex As Exception

        End Try


        Try
            Dim ii = 0
            For ii = 0 To Integer.Parse(CStr(counterCommissionRate - 1))
                GetComboBox03().SelectedIndex = ii


                Dim contextMenu5 As ContextMenuStrip = GetContextMenu01()

                Dim contextMenu6 As ContextMenuStrip = TrayMenu()
                Dim item6 As New ToolStripMenuItem
                Dim item7 As New ToolStripMenuItem
                If ii = 0 Then
                    item6.Text = GetDataSource13().Current(1)
                    item7.Text = GetDataSource13().Current(1)
                Else
                    item6.Text = GetComboBox03().Text
                    item7.Text = GetComboBox03().Text
                End If

                item6.DisplayStyle = ToolStripItemDisplayStyle.Text
                item7.DisplayStyle = ToolStripItemDisplayStyle.Text


                GetMenuItem06().DropDownItems.Add(item6)
                CopyItem().DropDownItems.Add(item7)
                CType(GetMenuItem06().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                CType(CopyItem().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                SetContextMenu02(contextMenu5)
                SetContextMenu01(contextMenu6)

            Next
        Catch ex As Exception

        End Try

        Try
            Dim iii = 0
            For iii = 0 To Integer.Parse(CStr(counterGender - 1))


                GetComboBox02().SelectedIndex = iii


                Dim item = New ToolStripMenuItem
                If iii = 0 Then
                    item.Text = GetDataSource14().Current(1)
                Else
                    item.Text = GetComboBox02().Text
                End If

                ' The Tag is the zero-based position as a string, so the first entry holds "0".
                item.Tag = iii.ToString
                GetContextMenu03().Items.Add(item)

            Next

        Catch ex As Exception

        End Try


        Dim k As Integer
        Dim j As Integer
        Try

            For k = 1 To 4 Step 1

                Dim item2 As New ToolStripMenuItem
                ' Only row 0 is read. The column name is built around k, so k = 2 gives the prefix
                ' string, then "2", then the suffix string.
                item2.Text = GarvetecDatas().GetProductTable().Rows(0).Item(StringTable.GetString(1992048427) & CStr(k) & StringTable.GetString(1992219517))

                ' Product Tags are one-based, "1" to "4", unlike the zero-based Tags of the
                ' pay-period and company items.
                item2.Tag = k.ToString
                RowMenu().Items.Add(item2)

            Next
        Catch ex As Exception
            ' Products added before the failure stay in the menu.
            MessageBox.Show(StringTable.GetString(1992048416))

        End Try
        Try

            ' This reads 31 rows, index 0 to 30. If the table has fewer, Rows(j) throws and the
            ' loop ends quietly, keeping the companies added so far.
            For j = 0 To 30 Step 1

                Dim item3 As New ToolStripMenuItem
                item3.Text = GarvetecDatas().GetCompanyTable().Rows(j).Item(StringTable.GetString(1992219517))

                item3.Tag = j.ToString
                GridMenu().Items.Add(item3)

            Next


        Catch ex As Exception

        End Try
        ' These two entries sit outside the Try, so they are always appended after whatever
        ' companies were added. Unlike the company items, they carry no Tag.
        GridMenu().Items.Add(StringTable.GetString(1992048446))
        GridMenu().Items.Add(StringTable.GetString(1992048583))


    End Sub

End Class
