Option Explicit On
Option Strict Off
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    Private Sub RunScan(ByVal e As System.Object, ByVal Saisei As System.EventArgs) Handles Me.Shown

        ' _lastIndex stays 1 while the scan runs, and every exit path, including each early Exit
        ' Sub, sets it back to 0.
        _lastIndex = 1

        '小画面なら
        If My.Forms.Form1.NavimationSize = 1 Then
            ' Compact mode: the form shrinks to 272x94 and closes itself when the scan ends.
            Me.MinimumSize = New Size(272, 94)
            Me.Size = New Size(272, 94)
            Panel4.Location = New Point(3, 3)
        End If


        Dim taitoru As String
        Dim MakerID As String
        Dim Meyahoo As Object
        Dim aito As Integer
        Dim inetti As String = String.Empty
        Dim razor221 As Object
        Dim quaestio As Object
        Dim kks As Object
        Dim happyou3 As String
        Dim quaestio1 As String
        Dim chk As Integer


        taitoru = My.Forms.Form1.TextBox7.Text
        Meyahoo = My.Forms.Form1.YahooUserId
        MakerID = My.Forms.Form1.TextBox2.Text
        ' This branch builds the listing URL from the selected grid row. The other branch builds
        ' it from a template file.
        If My.Forms.Form1.itaNavi = StringTable.GetString(1992043723) And My.Forms.Form1.Store <> 0 Then
            quaestio1 = String.Empty
            Try
                ' Any failure here, such as no selected row, shows a message and stops the scan.
                quaestio1 = My.Forms.Form1.ItemsGrid.Item(StringTable.GetString(1992066969), My.Forms.Form1.Dgv1RowSelecetIndex).Value
            Catch r0 As Exception
                MessageBox.Show(StringTable.GetString(1992050344))
                _lastIndex = 0
                Exit Sub
            End Try

            aito = 0
            chk = 0
            aito = quaestio1.IndexOf(StringTable.GetString(1992044771), 0)
            chk = quaestio1.IndexOf(StringTable.GetString(1992044792), 0)
            If aito = -1 OrElse chk < aito + 4 Then
                MessageBox.Show(StringTable.GetString(1992050344))
                _lastIndex = 0
                Exit Sub
            End If
            ' Both markers must be present, with the end marker after the start. The 4 skips the
            ' start marker. Example: start at 10 and end at 30 gives 16 characters from index 14.
            ' This runs outside any Try.
            quaestio1 = quaestio1.Substring(aito + 4, (chk - aito - 4))
            inetti = _
                StringTable.GetString(1992044672) & quaestio1 & StringTable.GetString(1992044714) & _
                My.Forms.Form1.TextBox7.Text & StringTable.GetString(1992044894)
        Else
            Dim pair3 As New System.IO.StreamReader(StringTable.GetString(1992044911), _
                System.Text.Encoding.GetEncoding(StringTable.GetString(1992085648)))

            Dim katz As String = pair3.ReadToEnd()
            _thirdValue = katz.IndexOf(StringTable.GetString(1992044919))
            _secondValue = katz.IndexOf(StringTable.GetString(1992044064), _thirdValue)
            ' The template is the text between two markers, with 3 characters skipped after the
            ' first. The placeholders are then replaced with the title, own ID and maker ID.
            inetti = katz.Substring(_thirdValue + 3, _secondValue - _thirdValue - 3)
            pair3.Close()

            inetti = inetti.Replace(StringTable.GetString(1992044802), taitoru).Replace(StringTable.GetString(1992044825), Meyahoo).Replace(StringTable.GetString(1992044816), MakerID)
        End If
        _lastSelectedItem = My.Forms.Form1.TextBox8.Text
        _searchText = inetti
        WebBrowser1.Navigate(_searchText)

        ' This pumps messages until the page is complete and its HTML holds the marker past index
        ' 0. There is no timeout, so a page without the marker keeps the loop running.
        Do
            Application.DoEvents()
            If WebBrowser1.ReadyState = WebBrowserReadyState.Complete And Not WebBrowser1.IsBusy Then
                Application.DoEvents()
                kks = WebBrowser1.Document.Body.InnerHtml
                quaestio = kks.IndexOf(StringTable.GetString(1992050026))
                If quaestio > 0 Then Exit Do
            End If
        Loop

        happyou3 = WebBrowser1.Document.Body.InnerText
        razor221 = happyou3.IndexOf(Meyahoo)
        ' If the page text lacks the user's own ID, a Hand sound plays and the scan stops.
        If razor221 = -1 Then
            System.Media.SystemSounds.Hand.Play()
            MessageBox.Show(StringTable.GetString(1992044847))
            _lastIndex = 0
            Exit Sub
        End If

        If _selectedIndex = 0 Then

            ' Entries are counted and parsed from _pageContent, not from the browser document.
            Dim taisyou As String = _pageContent

            '************************************************************
            '* [3178]ID検索して、一致するもの数を取得する。            *
            '************************************************************

            Dim jkl As Integer = 0
            Dim kjhg As Integer = 0
            Dim asdf As Integer = 0
            Dim sdfg As Integer = 0
            Dim fdsas As Integer = 0
            Dim b As Integer = 0

            If My.Forms.Form1.itaNavi = StringTable.GetString(1992043723) And My.Forms.Form1.Store <> 0 Then
                ' Counts entry markers. Each search resumes 10 characters past the last hit (9 in
                ' the other branch), and a hit at index 0 is not counted. Example: hits at 100 and
                ' 250 give jkl = 2.
                Do While sdfg <> -1
                    sdfg = taisyou.IndexOf(StringTable.GetString(1992050543), fdsas)
                    fdsas = sdfg + 10
                    If sdfg > 0 Then jkl += 1
                Loop
            Else
                Do While sdfg <> -1
                    sdfg = taisyou.IndexOf(StringTable.GetString(1992050558), fdsas)
                    fdsas = sdfg + 9
                    If sdfg > 0 Then jkl += 1
                Loop
            End If

            ' kjhg keeps the original count because jkl is decremented in the loop below.
            kjhg = jkl

            '************************************************************
            '* [3296]ID検索して、一致するもの行を指し示す氏名　クラス  *
            '* 名を取得。及び　時間と、名前　を取得                    *
            '************************************************************

            Try

                Dim r1() As System.Data.DataRow
                ' Each of the three tables must hold a row keyed by _lastSelectedItem. If any
                ' lookup finds nothing, r1(0) throws, the item is treated as new and asdf flags a
                ' first sighting for the alert below.
                r1 = GarvetecDatasDataSet.GetReturnTable().Select(StringTable.GetString(1992041660) & _lastSelectedItem.ToString & "")
                _fourthValue = GarvetecDatasDataSet.GetReturnTable().Rows.IndexOf(r1(0))

                r1 = GarvetecDatasDataSet.GetRefundTable().Select(StringTable.GetString(1992041660) & _lastSelectedItem.ToString & "")
                _detailRowIndex = GarvetecDatasDataSet.GetRefundTable().Rows.IndexOf(r1(0))

                r1 = GarvetecDatasDataSet.GetInvoiceTable().Select(StringTable.GetString(1992041660) & _lastSelectedItem.ToString & "")
                _itemRowIndex = GarvetecDatasDataSet.GetInvoiceTable().Rows.IndexOf(r1(0))

            Catch r3 As Exception
                _fourthValue = -1
                asdf = 1
            End Try


            If _fourthValue = -1 Then

                Try

                    ' New rows are keyed by Integer.Parse, so a non-numeric item key shows a
                    ' message and stops the scan.
                    Dim a As System.Data.DataRow
                    a = GarvetecDatasDataSet.GetReturnTable().NewRow
                    a.Item(StringTable.GetString(1992206404)) = Integer.Parse(_lastSelectedItem)
                    GarvetecDatasDataSet.GetReturnTable().Rows.Add(a)

                    a = GarvetecDatasDataSet.GetRefundTable().NewRow
                    a.Item(StringTable.GetString(1992206404)) = Integer.Parse(_lastSelectedItem)
                    GarvetecDatasDataSet.GetRefundTable().Rows.Add(a)

                    a = GarvetecDatasDataSet.GetInvoiceTable().NewRow
                    a.Item(StringTable.GetString(1992206404)) = Integer.Parse(_lastSelectedItem)
                    GarvetecDatasDataSet.GetInvoiceTable().Rows.Add(a)

                    ' The rows are looked up again because the indices are taken from the tables
                    ' after the adds.
                    Dim r1() As System.Data.DataRow
                    r1 = GarvetecDatasDataSet.GetReturnTable().Select(StringTable.GetString(1992041660) & _lastSelectedItem.ToString & "")
                    _fourthValue = GarvetecDatasDataSet.GetReturnTable().Rows.IndexOf(r1(0))

                    r1 = GarvetecDatasDataSet.GetRefundTable().Select(StringTable.GetString(1992041660) & _lastSelectedItem.ToString & "")
                    _detailRowIndex = GarvetecDatasDataSet.GetRefundTable().Rows.IndexOf(r1(0))

                    r1 = GarvetecDatasDataSet.GetInvoiceTable().Select(StringTable.GetString(1992041660) & _lastSelectedItem.ToString & "")
                    _itemRowIndex = GarvetecDatasDataSet.GetInvoiceTable().Rows.IndexOf(r1(0))

                Catch r4 As Exception
                    MessageBox.Show(StringTable.GetString(1992050446))
                    _lastIndex = 0
                    Exit Sub
                End Try

            Else
                ' Counts the filled status columns "1" to "30", stopping at the first empty one.
                ' An exception ends the count at the value reached so far.
                Try
                    Dim inc As Integer = 1
                    Dim cpgzp As String
                    Do
                        cpgzp = GarvetecDatasDataSet.GetReturnTable().Rows(_fourthValue).Item(inc.ToString)
                        If cpgzp = String.Empty Then
                            Exit Do
                        End If
                        _rowCount += 1
                        inc += 1
                    Loop While inc <= 30
                Catch r5 As Exception
                End Try
            End If

            Dim spitake As String = String.Empty
            Dim obie As String = String.Empty
            Dim asddj As Integer = 0
            Dim igabe As Integer = 0
            Dim spitake2 As Object
            Dim spitake3 As Object
            Dim bamba As Object
            Dim haba As Object

            ' More stored entries than on the page stops the scan.
            If _rowCount > jkl Then
                MessageBox.Show(StringTable.GetString(1992050491))
                _lastIndex = 0
                Exit Sub
            End If
            b = 0
            ' Only entries beyond those already stored are parsed, one per pass. Example: 5 on the
            ' page and 3 stored gives 2 passes.
            Do Until jkl = _rowCount

                Try


                    If My.Forms.Form1.itaNavi = StringTable.GetString(1992043723) And My.Forms.Form1.Store <> 0 Then

                        ' igabe numbers the columns 1, 2, ... in page order. asddj moves the
                        ' search start past each parsed entry.
                        igabe += 1
                        spitake2 = _pageContent.IndexOf(StringTable.GetString(1992050543), asddj)
                        spitake2 = _pageContent.IndexOf(StringTable.GetString(1992050680), spitake2 + 10) + 2
                        spitake3 = _pageContent.IndexOf(StringTable.GetString(1992050679), spitake2)
                        bamba = _pageContent.Substring(spitake2, spitake3 - spitake2)
                        bamba = bamba.Replace(StringTable.GetString(1992050572), String.Empty)

                        spitake2 = _pageContent.IndexOf(StringTable.GetString(1992050585), spitake3 + 4) + 5
                        spitake2 = _pageContent.IndexOf(StringTable.GetString(1992042092), spitake2 + 5) + 1
                        spitake3 = _pageContent.IndexOf(StringTable.GetString(1992042079), spitake2)
                        obie = _pageContent.Substring(spitake2, spitake3 - spitake2)

                        spitake2 = _pageContent.IndexOf(StringTable.GetString(1992050581), spitake3 + 1) + 8
                        spitake3 = _pageContent.IndexOf(StringTable.GetString(1992042079), spitake2)
                        spitake = _pageContent.Substring(spitake2, spitake3 - spitake2)

                        spitake = spitake.Replace(StringTable.GetString(1992044262), String.Empty)
                        ' Stored format is mark, name and time, each followed by the separator.
                        ' The listing below splits on exactly these three separators.
                        spitake = bamba + StringTable.GetString(1992033494) + obie + StringTable.GetString(1992033494) + spitake + StringTable.GetString(1992033494)

                        haba = bamba.IndexOf(StringTable.GetString(1992050598))
                        ' The offset past the marker depends on whether the mark contains the
                        ' tested text: 12 if it does, 10 if not.
                        If haba = -1 Then
                            haba = 10
                        Else
                            haba = 12
                        End If
                        spitake2 = _pageContent.IndexOf(StringTable.GetString(1992050621), spitake3 + 1) + haba
                        spitake3 = _pageContent.IndexOf(StringTable.GetString(1992054862), spitake2)
                        _firstValue = _pageContent.Substring(spitake2, spitake3 - spitake2)
                        _firstValue = _firstValue.Replace(StringTable.GetString(1992033597), StringTable.GetString(1992085681)).Replace(StringTable.GetString(1992042011), StringTable.GetString(1992054877)).Replace(StringTable.GetString(1992086016), StringTable.GetString(1992054868))
                        asddj = spitake3 + 10

                    Else

                        ' In this branch each entry's link is taken from position b onward, and
                        ' the browser opens it before the fields are read. b ends 3 past the end
                        ' marker, so the next pass finds the next link.
                        fdsas = b
                        fdsas = taisyou.IndexOf(StringTable.GetString(1992054883), fdsas)
                        fdsas = taisyou.IndexOf(StringTable.GetString(1992054901), fdsas + 15)
                        b = taisyou.IndexOf(StringTable.GetString(1992054791), fdsas) + 3
                        Dim kass As String = taisyou.Substring(fdsas, b - fdsas)
                        _searchText = StringTable.GetString(1992054812) + kass
                        WebBrowser1.Navigate(_searchText)

                        Do
                            Application.DoEvents()
                            If WebBrowser1.ReadyState = WebBrowserReadyState.Complete And Not WebBrowser1.IsBusy Then
                                Application.DoEvents()
                                kks = WebBrowser1.Document.Body.InnerHtml
                                quaestio = kks.IndexOf(StringTable.GetString(1992054985))
                                If quaestio > 0 Then Exit Do
                            End If
                        Loop

                        spitake2 = _pageContent.IndexOf(StringTable.GetString(1992054992), 0) + 3
                        spitake3 = _pageContent.IndexOf(StringTable.GetString(1992042079), spitake2)
                        bamba = _pageContent.Substring(spitake2, spitake3 - spitake2)

                        spitake2 = _pageContent.IndexOf(StringTable.GetString(1992055022), 0) + 4
                        spitake3 = _pageContent.IndexOf(StringTable.GetString(1992057455), spitake2)
                        obie = _pageContent.Substring(spitake2, spitake3 - spitake2)

                        spitake2 = _pageContent.IndexOf(StringTable.GetString(1992055039), 0) + 8
                        spitake3 = _pageContent.IndexOf(StringTable.GetString(1992042079), spitake2)
                        spitake = _pageContent.Substring(spitake2, spitake3 - spitake2)
                        spitake = bamba + StringTable.GetString(1992033494) + obie + StringTable.GetString(1992033494) + spitake + StringTable.GetString(1992033494)

                        spitake2 = _pageContent.IndexOf(StringTable.GetString(1992054922), 0) + 14
                        spitake2 = _pageContent.IndexOf(StringTable.GetString(1992054941), spitake2) + 4
                        spitake3 = _pageContent.IndexOf(StringTable.GetString(1992042079), spitake2)
                        _firstValue = _pageContent.Substring(spitake2, spitake3 - spitake2)
                        _firstValue = _firstValue.Replace(StringTable.GetString(1992086016), String.Empty).Replace(StringTable.GetString(1992042011), StringTable.GetString(1992054877)).Replace(StringTable.GetString(1992086016), StringTable.GetString(1992054868))

                    End If

                Catch r6 As Exception
                    ' On a parse failure the message plus the page content go to _inputValue
                    ' before SubmitLoginForm runs, then the scan stops.
                    Dim ToDo As String = StringTable.GetString(1992054955)
                    MessageBox.Show(ToDo)
                    _inputValue = ToDo + _pageContent
                    SubmitLoginForm()
                    _lastIndex = 0
                    Exit Sub
                End Try

                Try
                    If My.Forms.Form1.itaNavi = StringTable.GetString(1992043723) And My.Forms.Form1.Store <> 0 Then

                        ' The status column marks whether the entry's name equals the user's own
                        ' ID.
                        If obie = Meyahoo Then
                            GarvetecDatasDataSet.GetReturnTable().Rows(_fourthValue).Item(igabe.ToString) = StringTable.GetString(1992047164)

                        Else
                            GarvetecDatasDataSet.GetReturnTable().Rows(_fourthValue).Item(igabe.ToString) = StringTable.GetString(1992219768)
                        End If

                        GarvetecDatasDataSet.GetRefundTable().Rows(_detailRowIndex).Item(igabe.ToString) = spitake
                        GarvetecDatasDataSet.GetInvoiceTable().Rows(_itemRowIndex).Item(igabe.ToString) = _firstValue
                    Else

                        If obie = Meyahoo Then
                            ' In this branch the column is jkl before its decrement. Example: 5 on
                            ' the page and 3 stored writes columns 5 and then 4.
                            GarvetecDatasDataSet.GetReturnTable().Rows(_fourthValue).Item(jkl.ToString) = StringTable.GetString(1992047164)
                        Else
                            GarvetecDatasDataSet.GetReturnTable().Rows(_fourthValue).Item(jkl.ToString) = StringTable.GetString(1992219768)
                        End If

                        GarvetecDatasDataSet.GetRefundTable().Rows(_detailRowIndex).Item(jkl.ToString) = spitake
                        GarvetecDatasDataSet.GetInvoiceTable().Rows(_itemRowIndex).Item(jkl.ToString) = _firstValue
                    End If


                Catch r7 As Exception
                    MessageBox.Show(StringTable.GetString(1992055106))
                    _lastIndex = 0
                    Exit Sub
                End Try

                ' This must come after the writes above, which use jkl as the column number. It
                ' also ends the loop when jkl reaches _rowCount.
                jkl -= 1

                ' ApplyListingChanges runs once for each parsed entry not by the user.
                If obie <> Meyahoo Then
                    ApplyListingChanges()
                End If

            Loop

            ' An extra alert plays when the count changed and entries were already stored. Play
            ' returns at once in Background mode, and the 500 ms sleeps space the sounds, blocking
            ' the form meanwhile.
            If kjhg <> _rowCount And _rowCount <> 0 Then
                My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR & StringTable.GetString(1992041203), AudioPlayMode.Background)
                System.Threading.Thread.Sleep(500)
            End If

            My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR & StringTable.GetString(1992041203), AudioPlayMode.Background)
            System.Threading.Thread.Sleep(500)

            ' The list is rebuilt from detail columns 1 to kjhg. A value without three separators
            ' makes Substring throw, which shows a message and stops the scan.
            If Not kjhg = 0 Then
                Try
                    For i As Integer = 1 To kjhg
                        _pageContent = GarvetecDatasDataSet.GetRefundTable().Rows(_detailRowIndex).Item(i.ToString)
                        fdsas = _pageContent.IndexOf(StringTable.GetString(1992033494), 0)
                        bamba = _pageContent.Substring(0, fdsas)
                        b = _pageContent.IndexOf(StringTable.GetString(1992033494), (fdsas + 1))
                        obie = _pageContent.Substring(fdsas + 1, b - fdsas - 1)
                        fdsas = _pageContent.IndexOf(StringTable.GetString(1992033494), (b + 1))
                        spitake = _pageContent.Substring(b + 1, fdsas - b - 1)

                        Dim lyo1 As Object = bamba.Substring(0, 1)
                        Dim ado As New ListViewItem
                        Dim kommu As String = StringTable.GetString(1992047164)
                        If obie = Meyahoo Then
                            ado.ImageIndex = 0
                        Else
                            ado.ImageIndex = 1
                            kommu = StringTable.GetString(1992219768)
                            ' Another bidder's entry gets icon 2 and a yellow row when its status
                            ' column holds the other-bidder value. Otherwise it gets icon 1, and
                            ' own entries get icon 0.
                            Dim runble As Object = GarvetecDatasDataSet.GetReturnTable().Rows(_fourthValue).Item(i.ToString)
                            If runble = StringTable.GetString(1992219768) Then
                                ado.ImageIndex = 2
                            End If
                            ' asdf is set only when the rows were just created, so this sound
                            ' plays at most once per scan.
                            If asdf <> 0 Then
                                My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR & StringTable.GetString(1992041203), AudioPlayMode.Background)
                                asdf = 0
                            End If
                        End If
                        ' Only the first character of the mark is mapped. One mark maps
                        ' differently depending on whether the entry is the user's own.
                        If lyo1 = StringTable.GetString(1992033509) Then
                            lyo1 = StringTable.GetString(1992033532)
                        ElseIf lyo1 = StringTable.GetString(1992033419) Then
                            lyo1 = StringTable.GetString(1992033410)
                        ElseIf lyo1 = StringTable.GetString(1992033433) And obie <> Meyahoo Then
                            lyo1 = StringTable.GetString(1992033424)
                        ElseIf lyo1 = StringTable.GetString(1992033433) And obie = Meyahoo Then
                            lyo1 = StringTable.GetString(1992033455)
                        ElseIf lyo1 = StringTable.GetString(1992033446) Then
                            lyo1 = StringTable.GetString(1992033469)
                        End If

                        ado.SubItems.Add(spitake)
                        ado.SubItems.Add(lyo1)

                        If ado.ImageIndex = 2 Then
                            ListView1.Items.Add(ado).BackColor = Color.Yellow
                        Else
                            ListView1.Items.Add(ado)
                        End If
                    Next
                Catch r8 As Exception
                    MessageBox.Show(StringTable.GetString(1992055155))
                    _lastIndex = 0
                    Exit Sub
                End Try
            End If

            Panel4.Visible = False

        End If
        _lastIndex = 0

        ' In compact mode the window closes as soon as the scan finishes.
        If My.Forms.Form1.NavimationSize = 1 Then Me.Close()


    End Sub



End Class
