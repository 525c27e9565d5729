Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Each menu block sets the combo box's SelectedIndex for every row and reads back the
    ''' displayed text, so menu order follows the combo's order. All five sources get the same sort
    ''' expression first, before any reading starts. Any exception inside a block ends only that
    ''' block's loop, and the method moves on to the next block.
    ''' </summary>
    Private Sub PopulateMenus()
        DataSource10().Sort = StringTable.GetString(1992219517)
        DataSource11().Sort = StringTable.GetString(1992219517)
        DataSource12().Sort = StringTable.GetString(1992219517)
        DataSource13().Sort = StringTable.GetString(1992219517)
        DataSource14().Sort = StringTable.GetString(1992219517)

        Dim counterPeriod = 0

        Dim counterInterestRate = 0

        Dim counterAnticipationRate = 0

        Dim counterCommissionRate = 0
        Dim counterGender = 0

        ' These row counts set each loop's upper bound as count minus one. A count of 0 gives a
        ' bound of -1, so that loop adds nothing.
        counterPeriod = GarvetecDatas().GetCouponTable().GetRowCount()
        counterInterestRate = GarvetecDatas().GetDiscountTable().GetRowCount()

        counterAnticipationRate = GarvetecDatas().GetTagTable().GetRowCount()

        counterCommissionRate = GarvetecDatas().GetProfileTable().GetRowCount()

        counterGender = GarvetecDatas().GetQuestionTable().GetRowCount()

        Try
            Dim ii = 0


            For ii = 0 To Integer.Parse(CStr(counterPeriod - 1))
                ' Setting SelectedIndex past the combo's item count throws
                ' ArgumentOutOfRangeException. The catch then keeps whatever items were already
                ' added to the menus.
                ComboBox01().SelectedIndex = ii


                Dim contextMenu As ContextMenuStrip = ContextMenu02()

                Dim contextMenu2 As ContextMenuStrip = TrayMenu()
                ' Two separate items are created because a ToolStripItem can have only one owner.
                ' Adding the same instance to a second dropdown would remove it from the first.
                Dim item As New ToolStripMenuItem
                Dim item2 As New ToolStripMenuItem
                ' For the first row the text comes from column 1 of the source's current item.
                ' Later rows take the combo's displayed text instead.
                If ii = 0 Then
                    item.Text = DataSource10().Current(1)
                    item2.Text = DataSource10().Current(1)
                Else
                    item.Text = ComboBox01().Text
                    item2.Text = ComboBox01().Text
                End If

                item.DisplayStyle = ToolStripItemDisplayStyle.Text
                item2.DisplayStyle = ToolStripItemDisplayStyle.Text


                MenuItem03().DropDownItems.Add(item)
                ' Hiding the image margin removes the empty icon column beside the text-only
                ' items. Repeating it on each pass has no further effect.
                CType(MenuItem03().DropDown, ToolStripDropDownMenu).ShowImageMargin = False

                ContextMenu02 = contextMenu


                ActionItem().DropDownItems.Add(item2)
                CType(ActionItem().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                TrayMenu = contextMenu2
            Next
        Catch ex As Exception

        End Try


        Try
            Dim ii = 0

            For ii = 0 To Integer.Parse(CStr(counterInterestRate - 1))
                ComboBox05().SelectedIndex = ii


                Dim contextMenu6 As ContextMenuStrip = ContextMenu02()

                Dim contextMenu7 As ContextMenuStrip = TrayMenu()
                Dim item4 As New ToolStripMenuItem
                Dim item5 As New ToolStripMenuItem
                If ii = 0 Then
                    item4.Text = DataSource11().Current(1)
                    item5.Text = DataSource11().Current(1)
                Else
                    item4.Text = ComboBox05().Text
                    item5.Text = ComboBox05().Text
                End If

                item4.DisplayStyle = ToolStripItemDisplayStyle.Text
                item5.DisplayStyle = ToolStripItemDisplayStyle.Text


                ' The same pattern as the first loop, using a different table and combo box. Each
                ' entry is placed in two dropdowns.
                MenuItem04().DropDownItems.Add(item4)
                DeleteItem().DropDownItems.Add(item5)
                CType(MenuItem04().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                CType(DeleteItem().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                ContextMenu02 = contextMenu6
                TrayMenu = contextMenu7

            Next
        Catch ex As Exception

        End Try


        Try
            Dim ii = 0
            For ii = 0 To Integer.Parse(CStr(counterAnticipationRate - 1))
                ComboBox04().SelectedIndex = ii


                Dim contextMenu3 As ContextMenuStrip = ContextMenu02()

                Dim contextMenu4 As ContextMenuStrip = TrayMenu()
                Dim item5 As New ToolStripMenuItem
                Dim item6 As New ToolStripMenuItem
                If ii = 0 Then
                    item5.Text = DataSource12().Current(1)
                    item6.Text = DataSource12().Current(1)
                Else
                    item5.Text = ComboBox04().Text
                    item6.Text = ComboBox04().Text
                End If

                item5.DisplayStyle = ToolStripItemDisplayStyle.Text
                item6.DisplayStyle = ToolStripItemDisplayStyle.Text


                ' Same pattern again, with a different table and combo box, feeding two further
                ' dropdowns.
                MenuItem05().DropDownItems.Add(item5)
                RenameItem().DropDownItems.Add(item6)
                CType(MenuItem05().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                CType(RenameItem().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                ContextMenu02 = contextMenu3
                TrayMenu = contextMenu4

            Next
        Catch ex As Exception

        End Try


        Try
            Dim ii = 0
            For ii = 0 To Integer.Parse(CStr(counterCommissionRate - 1))
                ComboBox03().SelectedIndex = ii


                Dim contextMenu5 As ContextMenuStrip = ContextMenu02()

                Dim contextMenu6 As ContextMenuStrip = TrayMenu()
                Dim item6 As New ToolStripMenuItem
                Dim item7 As New ToolStripMenuItem
                If ii = 0 Then
                    item6.Text = DataSource13().Current(1)
                    item7.Text = DataSource13().Current(1)
                Else
                    item6.Text = ComboBox03().Text
                    item7.Text = ComboBox03().Text
                End If

                item6.DisplayStyle = ToolStripItemDisplayStyle.Text
                item7.DisplayStyle = ToolStripItemDisplayStyle.Text


                ' Same pattern for the fourth table and combo box.
                MenuItem06().DropDownItems.Add(item6)
                CopyItem().DropDownItems.Add(item7)
                CType(MenuItem06().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                CType(CopyItem().DropDown, ToolStripDropDownMenu).ShowImageMargin = False
                ContextMenu02 = contextMenu5
                TrayMenu = contextMenu6

            Next
        Catch ex As Exception

        End Try

        Try
            Dim iii = 0
            ' This last table feeds a single context menu, so only one item is built per row.
            For iii = 0 To Integer.Parse(CStr(counterGender - 1))


                ComboBox02().SelectedIndex = iii


                Dim item = New ToolStripMenuItem
                If iii = 0 Then
                    item.Text = DataSource14().Current(1)
                Else
                    item.Text = ComboBox02().Text
                End If

                ' The Tag holds the row index as a string, so row 2 gets "2". It records each
                ' entry's position, since the item's text may repeat.
                item.Tag = iii.ToString
                ContextMenu03().Items.Add(item)

            Next

        Catch ex As Exception

        End Try


        Dim k As Integer
        Dim j As Integer
        Try

            ' Four items are read from the first row of the alert table. The column name is built
            ' from a prefix, the number k and a suffix, and Tags run "1" to "4". If the table has
            ' no rows or a column is missing, the message box is shown and the remaining items are
            ' skipped.
            For k = 1 To 4 Step 1

                Dim item2 As New ToolStripMenuItem
                item2.Text = GarvetecDatas().GetAlertTable().Rows(0).Item(StringTable.GetString(1992048427) & CStr(k) & StringTable.GetString(1992219517))

                item2.Tag = k.ToString
                RowMenu().Items.Add(item2)

            Next
        Catch ex As Exception
            MessageBox.Show(StringTable.GetString(1992048416))

        End Try
        Try

            ' Reads rows 0 through 30, which is 31 items, each tagged with its row index. A
            ' settings table with fewer rows raises an exception at the first missing row. The
            ' menu then keeps the items added before that row.
            For j = 0 To 30 Step 1

                Dim item3 As New ToolStripMenuItem
                item3.Text = GarvetecDatas().GetSettingTable().Rows(j).Item(StringTable.GetString(1992219517))

                item3.Tag = j.ToString
                GridMenu().Items.Add(item3)

            Next


        Catch ex As Exception

        End Try
        ' Two fixed entries are appended after the numbered settings items. They have no Tag.
        GridMenu().Items.Add(StringTable.GetString(1992048446))
        GridMenu().Items.Add(StringTable.GetString(1992048583))


    End Sub

End Class
