' Handles a click on an item in one of four drop-down menus: the clicked item's position selects
' the same entry in the matching combo box, and that entry's value becomes the text to send. When
' ComboBox1 shows a text other than a fixed one, the user must confirm before anything else
' happens. Depending on a setting, the handler either only copies the text to the clipboard, or
' loads a page in PageViewer and waits for it to finish loading. The page address is built from a
' grid cell or from a template file. It then checks the page text, writes the value into a named
' element and clicks elements according to flags read from row 0 of GarvetecDatas.GetVoteTable();
' the field _selectedValue and the local menuNumber carry the choice through these steps.
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Media
Imports System.Data.OleDb
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The code casts sender to ToolStripMenuItem and looks up the clicked item in its
    ''' DropDownItems, so it must be wired where the sender is the menu item that owns the clicked
    ''' entry.
    ''' </summary>
    Private Sub HandleMenuItemClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

        ' With no grid rows nothing is sent, and later steps read ItemsGrid rows by index.
        If Me.ItemsGrid.RowCount = 0 Then
            Exit Sub
        End If
        ' Runs before any prompt, so it still happens when the user cancels below.
        UpdateTotalFromRows(TextBox19, EventArgs.Empty)
        Dim warningText As String = String.Empty
        ' Only this case asks for confirmation; when ComboBox1 shows the fixed text the handler
        ' goes straight on.
        If Me.ComboBox1.Text <> StringTable.GetString(1992219768) Then
            warningText = StringTable.GetString(1992048616)
            warningText += StringTable.GetString(1992048569)
            ' Button2 (Cancel) is the default, so pressing Enter on this first box ends the
            ' handler.
            Dim dr = MessageBox.Show( _
                       warningText, _
                        StringTable.GetString(1992040737), _
                        MessageBoxButtons.OKCancel, _
                        MessageBoxIcon.Warning, _
                        MessageBoxDefaultButton.Button2)
            If dr = DialogResult.OK Then
                warningText = StringTable.GetString(1992044630)
                warningText += StringTable.GetString(1992044561)
                Dim result = MessageBox.Show(warningText, _
                StringTable.GetString(1992044758), _
                MessageBoxButtons.OKCancel, _
                MessageBoxIcon.Warning, _
                MessageBoxDefaultButton.Button2)
                ' Cancelling this second box does not stop the handler; it only sets ResultCount
                ' to 1 and the rest goes on.
                If result = DialogResult.OK Then
                Else
                    ResultCount = 1
                End If
            Else
                Exit Sub
            End If
        End If

        ' The item's position is used as the combo box index, so menu and combo box must list
        ' entries in the same order; an index beyond the combo box's items throws when assigned to
        ' SelectedIndex.
        Dim index = DirectCast(sender, System.Windows.Forms.ToolStripMenuItem). _
                        DropDownItems.IndexOf(e.ClickedItem)
        ' A property of the menu item, read by name through late binding, decides which combo box
        ' the index applies to.
        Dim MailKey = CallByName(sender, StringTable.GetString(1992072426), CallType.Get)
        ' If MailKey matches no case, menuNumber stays 0 and the first combo box is used.
        Dim menuNumber As Integer = 0
        Select Case MailKey

            Case StringTable.GetString(1992091410)
                menuNumber = 0
            Case StringTable.GetString(1992091640)
                menuNumber = 1
            Case StringTable.GetString(1992095820)
                menuNumber = 2
            Case StringTable.GetString(1992095748)
                menuNumber = 3
        End Select
        If menuNumber = 0 Then
            Me.ComboBox01.SelectedIndex = index
            _selectedValue = ComboBox01.SelectedValue
        ElseIf menuNumber = 1 Then
            Me.ComboBox05.SelectedIndex = index
            _selectedValue = ComboBox05.SelectedValue
        ElseIf menuNumber = 2 Then
            Me.ComboBox04.SelectedIndex = index
            _selectedValue = ComboBox04.SelectedValue
        ElseIf menuNumber = 3 Then
            Me.ComboBox03.SelectedIndex = index
            _selectedValue = ComboBox03.SelectedValue
        End If
        Tbcflg()
        ' When this row 0 setting matches the fixed value, the text is only copied and no page is
        ' loaded. The table needs at least one row, or Rows(0) throws.
        If GarvetecDatas.GetVoteTable().Rows(0).Item(StringTable.GetString(1992226849)) = StringTable.GetString(1992044318) Then
            Clipboard.SetText(_selectedValue)
            System.Media.SystemSounds.Asterisk.Play()
            Exit Sub
        End If
        Me.MainTabs.SelectedTab = Me.TabPage5
        Dim pageUrl = String.Empty
        If itaNavi = StringTable.GetString(1992043723) Then
            Dim cellValue = Me.ItemsGrid(StringTable.GetString(1992066969), CInt(Dgv1RowSelecetIndex)).Value
            Dim markerStart As Integer = 0
            Dim markerEnd As Integer = 0
            markerStart = CallByName(cellValue, StringTable.GetString(1992040629), CallType.Get, StringTable.GetString(1992044771), 0)
            markerEnd = CallByName(cellValue, StringTable.GetString(1992040629), CallType.Get, StringTable.GetString(1992044792), 0)
            ' The value is cut out between the two markers, skipping four characters after the
            ' first. For example, markerStart = 10 and markerEnd = 30 give the 16 characters starting at 14.
            cellValue = CallByName(cellValue, StringTable.GetString(1992044784), CallType.Get, markerStart + 4, markerEnd - markerStart - 4)
            ' The address joins a fixed prefix, the text cut from the cell, TextBox7's text and a
            ' fixed suffix, in that order.
            pageUrl = StringTable.GetString(1992044672) + cellValue + StringTable.GetString(1992044714) + Me.TextBox7.Text + StringTable.GetString(1992044894)
        Else
            Dim sreader As StreamReader
            ' Otherwise the address is a template held in a file, read whole with a named
            ' encoding.
            sreader = New StreamReader(StringTable.GetString(1992044911), Encoding.GetEncoding(StringTable.GetString(1992085648)))
            Dim htmlSource As String
            htmlSource = sreader.ReadToEnd()

            Dim i As Integer
            Dim templateEnd As Integer
            i = htmlSource.IndexOf(StringTable.GetString(1992044919))
            templateEnd = htmlSource.IndexOf(StringTable.GetString(1992044064), i)
            ' The template starts three characters after the start marker and ends at the next end
            ' marker found from there; for example i = 5 and templateEnd = 40 give the 32
            ' characters from index 8. If the start marker is missing, i is -1 and the IndexOf
            ' call above throws.
            pageUrl = htmlSource.Substring(i + 3, templateEnd - i - 3)
            sreader.Close()
            Dim a1 = Me.TextBox7.Text
            Dim userId = YahooUserId
            Dim b1 = Me.Textbox2.Text
            Dim d1 = Me.ItemsGrid.Rows(dgvid).Cells(0).Value
            ' Three placeholders in the template are replaced by TextBox7's text, the stored user
            ' id and Textbox2's text.
            pageUrl = pageUrl.Replace(StringTable.GetString(1992044802), a1).Replace(StringTable.GetString(1992044825), userId).Replace(StringTable.GetString(1992044816), b1)
        End If
        Me.PageViewer.Navigate(pageUrl)

        ' Pumps messages until the browser reports Complete and not busy; the loop has no limit,
        ' and other events, this handler included, can run during DoEvents.
        Do
            Application.DoEvents()
        Loop Until Me.PageViewer.ReadyState = WebBrowserReadyState.Complete And Me.PageViewer.IsBusy = False

        Dim pageText As String = String.Empty
        pageText = Me.PageViewer.Document.Body.InnerText
        ' A result of -1 from the late-bound search for the stored user id in the page text ends
        ' the handler with a message, before anything is written to the page.
        Dim matchIndex = CallByName(pageText, StringTable.GetString(1992040629), CallType.Get, YahooUserId)
        If matchIndex = -1 Then
            MessageBox.Show(StringTable.GetString(1992044847))
            Exit Sub
        End If
        ' A second guard: if a fixed text appears anywhere in the page, the handler stops with a
        ' message.
        matchIndex = pageText.IndexOf(StringTable.GetString(1992044952))
        If matchIndex > -1 Then
            MessageBox.Show(StringTable.GetString(1992044985))
            Exit Sub
        End If
        Dim allElements = Me.PageViewer.Document.All
        Dim textElements As HtmlElementCollection
        Dim textname As Object
        ' The target element's name depends on itaNavi, the same flag that chose how the address
        ' was built.
        If itaNavi = StringTable.GetString(1992043723) Then
            textname = StringTable.GetString(1992045162)
        Else
            textname = StringTable.GetString(1992045156)
        End If
        textElements = allElements.GetElementsByName(textname)
        ' In this mode the text goes to the clipboard instead of the page, and the same setting
        ' later ends the handler before any element is clicked.
        If GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992226834)) = StringTable.GetString(1992044318) Then
            Clipboard.SetText(_selectedValue)
        Else
            ' If no element has that name, textElements(0) throws. The text is then copied so it can be
            ' pasted by hand.
            Try
                textElements(0).InnerText = _selectedValue
            Catch ex As Exception
                System.Media.SystemSounds.Hand.Play()
                MessageBox.Show(StringTable.GetString(1992045169))
                Clipboard.SetText(_selectedValue)
                Exit Sub
            End Try
        End If
        If itaNavi = StringTable.GetString(1992043723) Then
            ' The container is looked up by name among elements of one tag, and an attribute is
            ' set on its first child of another tag; if no container has that name,
            ' containerElement is Nothing and the next call throws.
            Dim tagElements As HtmlElementCollection = Me.PageViewer.Document.GetElementsByTagName(StringTable.GetString(1992045208))
            Dim containerElement As HtmlElement = tagElements(StringTable.GetString(1992045227))
            Dim childElements As HtmlElementCollection = containerElement.GetElementsByTagName(StringTable.GetString(1992047392))
            Dim targetElement As HtmlElement = childElements(0)
            targetElement.SetAttribute(StringTable.GetString(1992047572), StringTable.GetString(1992047373))
            ' Same column as the clipboard check above, so in clipboard mode the handler ends here
            ' with the attribute set and nothing clicked.
            If GarvetecDatas.GetVoteTable().Rows(0).Item(StringTable.GetString(1992226834)) = StringTable.GetString(1992044318) Then

                System.Media.SystemSounds.Asterisk.Play()
                Exit Sub
            End If
            ' When this setting does not match, every element of the tag whose attribute equals a
            ' fixed value is invoked, then the code waits for the load it starts.
            If GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992226938)) = StringTable.GetString(1992044318) Then
            Else
                For Each elm As HtmlElement In PageViewer.Document.GetElementsByTagName(StringTable.GetString(1992045241))
                    If elm.GetAttribute(StringTable.GetString(1992045237)) = StringTable.GetString(1992045377) Then
                        elm.InvokeMember(StringTable.GetString(1992040885))
                    End If
                Next
                Do
                    Application.DoEvents()
                Loop Until Me.PageViewer.ReadyState = WebBrowserReadyState.Complete And Me.PageViewer.IsBusy = False
            End If
            ' An optional second click: each matching element is invoked, the page is waited on
            ' and ResultsTab is shown, once per match.
            Dim secondClickSetting = GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992222616))
            If secondClickSetting = StringTable.GetString(1992044318) Then
                For Each elm As HtmlElement In PageViewer.Document.GetElementsByTagName(StringTable.GetString(1992045241))
                    If elm.GetAttribute(StringTable.GetString(1992045237)) = StringTable.GetString(1992045394) Then
                        elm.InvokeMember(StringTable.GetString(1992040885))
                        Do
                            Application.DoEvents()
                        Loop Until Me.PageViewer.ReadyState = WebBrowserReadyState.Complete And Me.PageViewer.IsBusy = False
                        Me.MainTabs.SelectedTab = Me.ResultsTab
                    End If
                Next
            End If
        Else
            ' menuNumber selects which of the same-named elements is invoked. The page must list them in
            ' the same order as the four menus.
            If menuNumber = 0 Then
                ' If fewer than menuNumber + 1 elements carry the name, the index throws;
                ' menuNumber 3 needs four such elements.
                Dim namedElements As HtmlElementCollection = allElements.GetElementsByName(StringTable.GetString(1992045423))
                namedElements(0).InvokeMember(StringTable.GetString(1992045433))
            ElseIf menuNumber = 1 Then
                Dim namedElements As HtmlElementCollection = allElements.GetElementsByName(StringTable.GetString(1992045423))
                namedElements(1).InvokeMember(StringTable.GetString(1992045433))
            ElseIf menuNumber = 2 Then
                Dim namedElements As HtmlElementCollection = allElements.GetElementsByName(StringTable.GetString(1992045423))
                namedElements(2).InvokeMember(StringTable.GetString(1992045433))
            ElseIf menuNumber = 3 Then
                Dim namedElements As HtmlElementCollection = allElements.GetElementsByName(StringTable.GetString(1992045423))
                namedElements(3).InvokeMember(StringTable.GetString(1992045433))
            End If

            If GarvetecDatas.GetVoteTable().Rows(0).Item(StringTable.GetString(1992226834)) = StringTable.GetString(1992044318) Then
                System.Media.SystemSounds.Asterisk.Play()
                Exit Sub
            End If
            ' Mirrors the branch above, but its first click matches a different attribute value,
            ' and its second click matches the value the other branch uses for its first.
            If GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992226938)) = StringTable.GetString(1992044318) Then
            Else
                For Each elm As HtmlElement In PageViewer.Document.GetElementsByTagName(StringTable.GetString(1992045241))

                    If elm.GetAttribute(StringTable.GetString(1992045237)) = StringTable.GetString(1992045429) Then
                        elm.InvokeMember(StringTable.GetString(1992040885))
                    End If
                Next
                Do
                    Application.DoEvents()
                Loop Until Me.PageViewer.ReadyState = WebBrowserReadyState.Complete And Me.PageViewer.IsBusy = False
            End If
            Dim secondClickSetting = GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992222616))
            If secondClickSetting = StringTable.GetString(1992044318) Then
                For Each elm As HtmlElement In PageViewer.Document.GetElementsByTagName(StringTable.GetString(1992045241))
                    If elm.GetAttribute(StringTable.GetString(1992045237)) = StringTable.GetString(1992045377) Then
                        elm.InvokeMember(StringTable.GetString(1992040885))
                        Do
                            Application.DoEvents()
                        Loop Until Me.PageViewer.ReadyState = WebBrowserReadyState.Complete And Me.PageViewer.IsBusy = False
                        Me.MainTabs.SelectedTab = Me.ResultsTab
                    End If
                Next
            End If
        End If
        ' Reached only when no early exit was taken; the sound marks that the sequence finished.
        System.Media.SystemSounds.Asterisk.Play()
    End Sub

    ''' <summary>
    ''' Called once the chosen text is in _selectedValue and before it is sent. The callers pass
    ''' nothing and read nothing back, and no code shows any other work for it, so the chosen
    ''' text is sent as it is.
    ''' </summary>
    Private Sub Tbcflg()
    End Sub

End Class
