Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports System.Windows.Forms.ComponentModel
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml.XPath

Partial Public Class Form1
    Inherits Form

    Private Sub HandleMenuItemClick2(ByVal e As Object, ByVal [as] As ToolStripItemClickedEventArgs)
        If ItemsGrid.RowCount = 0 Then
        Else
            _selectedValue = String.Empty

            Dim secondClickSetting As String = String.Empty
            Try
                ' Any failure reading this setting is swallowed, and secondClickSetting keeps its initial empty
                ' value.
                secondClickSetting = CStr(GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992222690)))
            Catch ex As Exception
                'OK
            End Try
            Dim linkText = ItemsGrid(StringTable.GetString(1992066969), dgvid).Value
            If linkText = String.Empty Then
                System.Media.SystemSounds.Hand.Play()
                MessageBox.Show(StringTable.GetString(1992045318))
            Else

                Dim markerStart As Integer = 0
                Dim markerEnd As Integer = 0
                markerStart = linkText.IndexOf(StringTable.GetString(1992044771), 0)
                markerEnd = linkText.IndexOf(StringTable.GetString(1992044792), 0)
                ' Keeps the text between the two markers, skipping the 4 characters at the first
                ' one. With markerStart = 10 and markerEnd = 30 it takes 16 characters from index 14. Both
                ' markers must be present, the second after the first, or Substring throws.
                linkText = linkText.Substring(markerStart + 4, markerEnd - markerStart - 4)
                linkText = StringTable.GetString(1992044672) + linkText + StringTable.GetString(1992044714) + TextBox7.Text + StringTable.GetString(1992044894)

                Dim warningText As String = String.Empty
                If Store = 0 Then
                    warningText = StringTable.GetString(1992045537)
                    warningText += StringTable.GetString(1992048569)
                Else
                    If itaNavi = StringTable.GetString(1992043723) Then
                        warningText = StringTable.GetString(1992045478)
                        warningText += StringTable.GetString(1992048569)
                    Else
                        warningText = StringTable.GetString(1992045685)
                        warningText += StringTable.GetString(1992048569)

                    End If
                End If
                ' Button2 as default means Enter picks Cancel, so going on needs an explicit OK.
                Dim confirmAnswer = MessageBox.Show(warningText, StringTable.GetString(1992040737), MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                If confirmAnswer = DialogResult.OK Then
                Else
                    Exit Sub
                End If
                Dim secondPromptCancelled As Integer = 0
                ' Two more prompts appear only in this mode. Cancelling the first aborts;
                ' cancelling the second still goes on.
                If ComboBox1.Text <> StringTable.GetString(1992219768) Then
                    warningText = StringTable.GetString(1992048616)
                    warningText += StringTable.GetString(1992048569)
                    Dim firstModeAnswer = MessageBox.Show(warningText, StringTable.GetString(1992040737), MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                    If firstModeAnswer = DialogResult.OK Then
                        warningText = StringTable.GetString(1992044630)
                        warningText += StringTable.GetString(1992044561)
                        Dim secondModeAnswer = MessageBox.Show(warningText, StringTable.GetString(1992044758), MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                        If secondModeAnswer = DialogResult.OK Then
                        Else
                            secondPromptCancelled = 1
                        End If
                    Else
                        Exit Sub
                    End If


                End If
                Dim id_tag As Integer
                ' The clicked item's Tag must hold an integer text that is a valid index into
                ' ComboBox02, or Parse or SelectedIndex throws.
                id_tag = Integer.Parse(CStr([as].ClickedItem.Tag))
                ComboBox02.SelectedIndex = id_tag
                _selectedValue = ComboBox02.SelectedValue
                ' MaxItems is 1 only while pknew runs; if pknew throws, it stays 1.
                MaxItems = 1
                pknew()
                MaxItems = 0
                'MODE

                If GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992227030)) = StringTable.GetString(1992044318) Then
                    ' In this mode the value is only copied and no page is opened.
                    Clipboard.SetText(_selectedValue)
                    System.Media.SystemSounds.Asterisk.Play()
                Else

                    MainTabs.SelectedTab = TabPage5
                    PageViewer.Navigate(linkText)

                    ' Navigate returns before the page loads, so without this wait Document would
                    ' still hold the previous page. Both conditions must hold before the loop
                    ' ends.
                    Do
                        Application.DoEvents()
                    Loop Until PageViewer.ReadyState = System.Windows.Forms.WebBrowserReadyState.Complete And PageViewer.IsBusy = False
                    Dim allElements As HtmlElementCollection
                    allElements = PageViewer.Document.All

                    Dim textElements As HtmlElementCollection = allElements.GetElementsByName(StringTable.GetString(1992045162))

                    ' Even with the page open, this setting copies the value instead of filling
                    ' the field.
                    If GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992227015)) = StringTable.GetString(1992044318) Then
                        Clipboard.SetText(_selectedValue)
                    Else
                        ' If no element has that name, the user is told, the value is copied, and
                        ' nothing else on the page is touched.
                        Try
                            textElements(0).InnerText = _selectedValue
                        Catch ex As Exception
                            System.Media.SystemSounds.Hand.Play()
                            MessageBox.Show(StringTable.GetString(1992045169))
                            Clipboard.SetText(_selectedValue)
                            Exit Sub
                        End Try
                    End If




                    Dim tagElements As HtmlElementCollection
                    tagElements = PageViewer.Document.GetElementsByTagName(StringTable.GetString(1992045208))
                    Dim containerElement As HtmlElement
                    containerElement = tagElements(StringTable.GetString(1992045227))


                    ' With Store 0 no element is changed. Otherwise itaNavi picks the first or the
                    ' second match, so the second case needs at least two matches.
                    If Store <> 0 Then


                        If itaNavi = StringTable.GetString(1992043723) Then
                            Dim btn As HtmlElementCollection
                            btn = containerElement.GetElementsByTagName(StringTable.GetString(1992047392))


                            Dim element = btn(0)
                            element.SetAttribute(StringTable.GetString(1992047572), StringTable.GetString(1992047373))
                        Else

                            Dim btn As HtmlElementCollection
                            btn = containerElement.GetElementsByTagName(StringTable.GetString(1992047392))

                            Dim element = btn(1)
                            element.SetAttribute(StringTable.GetString(1992047572), StringTable.GetString(1992047373))
                        End If


                    End If

                    If GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992227015)) = StringTable.GetString(1992044318) Then
                        System.Media.SystemSounds.Asterisk.Play()
                    Else
                        ' With this setting the method stops before any click and only plays a
                        ' sound.
                        If GarvetecDatas.GetVoteTable.Rows(0).Item(StringTable.GetString(1992226897)) = StringTable.GetString(1992044318) Then
                            System.Media.SystemSounds.Asterisk.Play()
                        Else
                            ' Every matching element is invoked, not just the first, and then the
                            ' method waits for the page that follows.
                            For Each el As HtmlElement In PageViewer.Document.GetElementsByTagName(StringTable.GetString(1992045241))

                                If el.GetAttribute(StringTable.GetString(1992045237)) = StringTable.GetString(1992045377) Then
                                    el.InvokeMember(StringTable.GetString(1992040885))

                                End If

                            Next


                            Do : Application.DoEvents() : Loop Until PageViewer.ReadyState = System.Windows.Forms.WebBrowserReadyState.Complete And PageViewer.IsBusy = False
                        End If

                        If secondClickSetting = StringTable.GetString(1992044318) Then
                            For Each el As HtmlElement In PageViewer.Document.GetElementsByTagName(StringTable.GetString(1992045241))

                                If el.GetAttribute(StringTable.GetString(1992045237)) = StringTable.GetString(1992045394) Then
                                    el.InvokeMember(StringTable.GetString(1992040885))
                                    Do : Application.DoEvents() : Loop Until PageViewer.ReadyState = System.Windows.Forms.WebBrowserReadyState.Complete And PageViewer.IsBusy = False
                                    ' The tab switches after each matching click.
                                    MainTabs.SelectedTab = SettingsTab

                                End If

                            Next



                        Else
                            'OK
                            System.Media.SystemSounds.Asterisk.Play()
                        End If
                    End If

                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Called once the chosen text is in _selectedValue and before it is sent. The callers pass
    ''' nothing and read nothing back, and no code shows any other work for it, so the chosen
    ''' text is sent as it is.
    ''' </summary>
    Private Sub pknew()
    End Sub

End Class
