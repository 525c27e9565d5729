' Fills a web form shown in the PageViewer browser from the current ItemsGrid row, the first row
' of GarvetecDatas.GetVoteTable() and several text boxes. It also cleans text dropped onto those
' text boxes. The button handler navigates, then polls with DoEvents until the page is ready. It
' then writes the address, key, comment, mail, phone and name fields, checks option elements by
' index, and clicks images inside two named forms. A second browser, ResultViewer, is used only to
' fetch text from which the "meadd" value is derived. The shared row index dgvid must point at a
' valid grid row before the button is pressed.
Imports System.Text.RegularExpressions

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Functions"


    ''' <summary>
    ''' Runs on Button15.Click. Every later step reads PageViewer.Document, so the wait loop must
    ''' finish before any field is touched. Each field is found by its name attribute, and only the
    ''' first match in each returned collection is written.
    ''' </summary>
    Private Sub FillBrowserForm(ByVal e As Object, ByVal [as] As System.EventArgs) Handles Button15.Click

        ' With no grid rows there is no "内容" cell to search for, so nothing happens.
        If ItemsGrid.RowCount = 0 Then Exit Sub

        ' Switches to the tab holding PageViewer so the page loading and filling can be seen.
        MainTabs.SelectedTab = TabPage2

        ' The search text is the "内容" cell of row dgvid, appended to the query without encoding.
        PageViewer.Navigate("http://www.google.co.jp/search?q=" & ItemsGrid.Item("内容", dgvid).Value.ToString)

        '　読み込み完了を待つ

        Dim i As Integer = 0

        ' This loop ends only when the marker text appears, when the search-box prompt appears
        ' (leaving the form unfilled), or on the pass that sees "sbtn" with no stored search or
        ' after the stored search was submitted. DoEvents keeps the UI and browser processing
        ' messages while it polls.
        Do

            '　ちゃんと画面描画処理を行う
            Application.DoEvents()

            ' ReadyState 4 is WebBrowserReadyState.Complete. Until the page is complete and not
            ' busy, the pass skips all content checks and polls again.
            If PageViewer.ReadyState <> 4 Or PageViewer.IsBusy Then

                Continue Do

            End If

            Dim myhtml As String = PageViewer.Document.Body.InnerHtml



            ' The prompt text means the page is not the expected one. The user is told to press
            ' the button again, and no field is filled.
            If myhtml.IndexOf("単語を入力して") > -1 Then

                MessageBox.Show("もう一度作成ボタンを押してください")

                Exit Sub

            End If

            ' The check uses > 0, so a marker found at position 0 would not end the wait.
            If myhtml.IndexOf("PAGE_DONE_MARKER") > 0 Then

                Exit Do

            End If

            If myhtml.IndexOf("document.write") > 0 Then

                For Each element In PageViewer.Document.GetElementsByTagName("SCRIPT")

                    If element.GetAttribute = "document.write" Then

                        element.RemoveChild("googleOV.show()")
                        Exit For

                    End If

                Next


            End If

            If myhtml.IndexOf("sbtn") > 0 Then

                ' When the stored search text is empty, there is nothing to submit, so the page
                ' holding "sbtn" ends the wait.
                If GarvetecDatas.GetVoteTable().Rows(0).Item("検索") <> String.Empty Then

                    ' i records that the stored search was already typed into field "q" and
                    ' submitted. Without it, every poll pass that sees "sbtn" would submit again.
                    If i = 0 Then
                        PageViewer.Document.Forms(0).All("q").InnerText = GarvetecDatas.GetVoteTable().Rows(0).Item("検索")
                        PageViewer.Document.Forms(0).InvokeMember("submit")
                        i = 1
                    Else
                        Exit Do
                    End If
                Else
                    Exit Do
                End If


            End If

        Loop

        '　検索文字列取得

        TextBox5.Text = TextBox5.Text.Replace("　", " ")

        ' addr defaults to the whole TextBox5 text, and title defaults to empty, when no "(" is
        ' found after the first character.
        Dim addr As String = TextBox5.Text
        Dim title As String = String.Empty

        '　htmlへのリンクを所得
        Dim allElements = PageViewer.Document.All

        Dim textLength As Integer = TextBox5.Text.Length

        ' Full-width spaces were converted to ASCII spaces just above, before this split. Example:
        ' "abc(def)" gives k = 3, addr = "abc", and title = Substring(4, 4) = "def)", which keeps
        ' any closing parenthesis.
        Dim k = TextBox5.Text.IndexOf("(", 0)

        If k > 0 Then
            addr = TextBox5.Text.Substring(0, k)
            title = TextBox5.Text.Substring(k + 1, textLength - k - 1)
        End If


        Dim result = allElements.GetElementsByName("addr")
        result(0).InnerText = addr

        Dim result1 = allElements.GetElementsByName("key")
        result1(0).InnerText = title

        Dim result2 = allElements.GetElementsByName("comm")
        result2(0).InnerText = TextBox185.Text


        '　携帯メールを登録する

        Dim mobileMail = TextBox1.Text

        ' An empty TextBox1 jumps to label 10. The lookup below is skipped, "meadd" is left as the
        ' page had it, and filling resumes with the phone fields.
        If mobileMail = String.Empty Then
            GoTo 10
        End If

        ' The second browser is used so the lookup does not replace the form page in PageViewer.
        ' The loop below waits only for the load to complete and does not inspect the content.
        ResultViewer.Navigate("http://www.google.co.jp/search?q=" + TextBox1.Text)

        Do
            Application.DoEvents()
            If ResultViewer.ReadyState <> 4 Or ResultViewer.IsBusy Then
                Continue Do
            End If
            Exit Do
        Loop
        '☆☆☆このサイトが持つ採用しているメール文字列を取得

        Dim WebMail As String = ResultViewer.Document.Body.InnerText

        ' Spaces are removed before any offsets are measured, so every position below refers to
        ' the space-free text.
        WebMail = WebMail.Replace("　", String.Empty).Replace(" ", String.Empty.Replace("(", String.Empty))

        '　myid@で始まりIDの終わり<までの文字列を所得するコード

        Dim markid As String = "myid@"

        Dim measuredLength As Integer = markid.Length

        Dim endIndex As Integer

        'myid@で始まる文字列があるか

        Dim foundIndex As Integer = WebMail.IndexOf(markid, 0)
        If foundIndex > 0 Then

            ' <がありその終わり<までの文字列を取得


            Dim endMark As String = "<"


            ' Both positions must be above 0. Otherwise mobileMail stays the raw text box value.
            endIndex = WebMail.IndexOf(endMark, foundIndex + measuredLength)

            If endIndex > 0 Then


                ' Mid is 1-based, so the start foundIndex + 6 is 0-based foundIndex + 5. That
                ' makes headText the four characters directly after "myid@".
                Dim headText As String = Mid(WebMail, foundIndex + measuredLength + 1, 4)

                ' If either header string follows the marker, or the text from 8 characters past
                ' the marker up to "<" is shorter than 6, the text box value is kept unchanged.
                If headText = ">管理人" Or headText = "ンペ管理" Then

                ElseIf endIndex - foundIndex - 8 - measuredLength >= 6 Then
                    ' The id text starts 8 characters past the end of "myid@" and stops just
                    ' before "<".
                    Dim idText As String = WebMail.Substring(foundIndex + 8 + measuredLength, endIndex - foundIndex - 8 - measuredLength)

                    measuredLength = idText.Length

                    ' Takes the four characters that start six from the end of idText. Example:
                    ' idText "abcdefgh" (length 8) gives Substring(2, 4) = "cdef".
                    mobileMail = idText.Substring(measuredLength - 6, 4)

                    ' If those four characters occur in TextBox1 after position 0, the value
                    ' becomes everything after them. Example: "xxcdefyy" matches at 2 and yields
                    ' Substring(6, 2) = "yy". A match at 0 or no match keeps "cdef".
                    foundIndex = TextBox1.Text.IndexOf(mobileMail, 0)

                    If foundIndex > 0 Then

                        measuredLength = TextBox1.Text.Length

                        mobileMail = TextBox1.Text.Substring(foundIndex + 4, measuredLength - foundIndex - 4)

                    End If


                End If

            End If

        End If

        Dim result12 = allElements.GetElementsByName("meadd")
        ' Writes either the derived text or, when any check above failed, the raw TextBox1 value.
        result12(0).InnerText = mobileMail

10:


        Dim telPart1 As String = String.Empty
        Dim telPart2 As String = String.Empty
        Dim telPart3 As String = String.Empty

        ' Hyphens and spaces are stripped first, so "090-1234-5678" becomes the 11 digits split
        ' 3-4-4 into "090", "1234" and "5678".
        Dim telstr = TextBox7.Text.Replace("-", String.Empty).Replace(" ", String.Empty)

        textLength = telstr.Length

        If textLength = 11 Then
            telPart1 = telstr.Substring(0, 3)
            telPart2 = telstr.Substring(3, 4)
            telPart3 = telstr.Substring(7, 4)

        End If
        ' Ten digits split 3-3-4: "0312345678" gives "031", "234" and "5678".
        If textLength = 10 Then
            telPart1 = telstr.Substring(0, 3)
            telPart2 = telstr.Substring(3, 3)
            telPart3 = telstr.Substring(6, 4)

        End If

        ' Only lengths other than 10 and 11 reach here. Twelve or more digits keep the last two
        ' groups of four and put the rest first: "123456789012" gives "1234", "5678" and "9012".
        ' Nine or fewer digits, including none, all go into tel1, leaving tel2 and tel3 empty.
        If textLength <> 11 Then
            If textLength <> 10 Then
                If textLength > 9 Then
                    telPart3 = telstr.Substring(textLength - 4, 4)
                    telPart2 = telstr.Substring(textLength - 8, 4)
                    telPart1 = telstr.Substring(0, textLength - 8)

                Else

                    telPart3 = String.Empty
                    telPart2 = String.Empty
                    telPart1 = telstr


                End If
            End If
        End If






        Dim result3 = allElements.GetElementsByName("tel1")
        result3(0).InnerText = telPart1
        Dim result4 = allElements.GetElementsByName("tel2")
        result4(0).InnerText = telPart2
        Dim result5 = allElements.GetElementsByName("tel3")
        result5(0).InnerText = telPart3

        '　名前とか
        Dim result6 = allElements.GetElementsByName("name")
        result6(0).InnerText = TextBox92.Text


        Dim result7 = allElements.GetElementsByName("name")
        result7(0).InnerText = TextBox92.Text


        Dim result9 = allElements.GetElementsByName("mail")
        result9(0).InnerText = TextBox2.Text

        Dim rankText As String = String.Empty


        Dim rowContent = ItemsGrid.Item("内容", dgvid).Value.ToString


        '　ランクを調べる

        If rowContent.IndexOf("http:") > -1 Then

            ' k is reused here, so its earlier value (the "(" position) no longer matters. It now
            ' holds the index of the "rank" element to check: 1 for content containing "http:",
            ' and otherwise 2 to 6 for A1, A2, B1, B2 and C1, or 0 for anything else.
            k = 1

        Else

            ' 1041 is the Japanese locale ID. Narrow conversion turns full-width letters and
            ' digits such as "Ａ１" into "A1" so the comparisons below can match.
            rankText = StrConv(rowContent, VbStrConv.Narrow, 1041)

            rankText = Regex.Replace(rankText, "ｈｔｔｐ:.*\s", String.Empty)

            If rankText = "A1" Then

                k = 2

            ElseIf rankText = "A2" Then
                k = 3

            ElseIf rankText = "B1" Then
                k = 4

            ElseIf rankText = "B2" Then
                k = 5

            ElseIf rankText = "C1" Then
                k = 6

            Else
                k = 0

            End If

        End If


        Dim result8 = allElements.GetElementsByName("rank")
        ' The matching elements are indexed in document order, so k picks the option by position,
        ' not by value.
        Dim rankOption = result8.Item(k)
        rankOption.SetAttribute("checked", "true")

        'ドキュメント内にあるフォームの中に格納されている

        Dim formTagsA = PageViewer.Document.GetElementsByTagName("FORM")

        Dim rankAForm = formTagsA.Item("FORM_NAME_1")

        Dim rankAImages = rankAForm.GetElementsByTagName("IMG")

        ' Resolves the code for the first image form. "-" is left as is and falls through to image
        ' 0. "中古" takes the grid's "山田" cell for the current row. Any other value names a grid
        ' column built from the prefix and suffix, whose cell is then narrowed and stripped.
        Dim ranka = GarvetecDatas.GetVoteTable().Rows(0).Item("山田")

        If ranka = "-" Then

        ElseIf ranka = "中古" Then

            ranka = ItemsGrid.Item("山田", dgvid).Value

        Else

            ranka = Regex.Replace(ranka, "ｈｔｔｐ:.*\s", String.Empty)
            ranka = ItemsGrid.Item("COLUMN_PREFIX" + ranka + "COLUMN_SUFFIX", dgvid).Value
            ranka = StrConv(ranka, VbStrConv.Narrow, 1041)
            ranka = Regex.Replace(ranka, "ｈｔｔｐ:.*\s", String.Empty)

        End If

        ' Several codes share one image: B1/B2 map to 1; C1/D1/D2 to 2; E2/F1/F2/G1 to 3; H1/H2/I2
        ' to 4; K1/L2 to 5. A1 and any unlisted code map to 0.
        If ranka = "A1" Then

            Dim element3 = rankAImages.Item(0)
            element3.InvokeMember("click")

        ElseIf ranka = "B2" Then

            Dim element3 = rankAImages.Item(1)
            element3.InvokeMember("click")

        ElseIf ranka = "B1" Then

            Dim element3 = rankAImages.Item(1)
            element3.InvokeMember("click")

        ElseIf ranka = "C1" Then

            Dim element3 = rankAImages.Item(2)
            element3.InvokeMember("click")

        ElseIf ranka = "D1" Then

            Dim element3 = rankAImages.Item(2)
            element3.InvokeMember("click")

        ElseIf ranka = "D2" Then

            Dim element3 = rankAImages.Item(2)
            element3.InvokeMember("click")

        ElseIf ranka = "E2" Then

            Dim element3 = rankAImages.Item(3)
            element3.InvokeMember("click")

        ElseIf ranka = "F1" Then

            Dim element3 = rankAImages.Item(3)
            element3.InvokeMember("click")

        ElseIf ranka = "F2" Then

            Dim element3 = rankAImages.Item(3)
            element3.InvokeMember("click")

        ElseIf ranka = "G1" Then

            Dim element3 = rankAImages.Item(3)
            element3.InvokeMember("click")

        ElseIf ranka = "H1" Then

            Dim element3 = rankAImages.Item(4)
            element3.InvokeMember("click")

        ElseIf ranka = "H2" Then

            Dim element3 = rankAImages.Item(4)
            element3.InvokeMember("click")

        ElseIf ranka = "I2" Then

            Dim element3 = rankAImages.Item(4)
            element3.InvokeMember("click")

        ElseIf ranka = "K1" Then

            Dim element3 = rankAImages.Item(5)
            element3.InvokeMember("click")

        ElseIf ranka = "L2" Then

            Dim element3 = rankAImages.Item(5)
            element3.InvokeMember("click")

        Else

            Dim element3 = rankAImages.Item(0)
            element3.InvokeMember("click")

        End If

        Dim formTagsB = PageViewer.Document.GetElementsByTagName("FORM")

        Dim rankBForm = formTagsB.Item("FORM_NAME_2")

        Dim rankBImages = rankBForm.GetElementsByTagName("IMG")

        ' Resolves the code for the second image form the same way as the first, but from the "田中"
        ' columns.
        Dim rankb = GarvetecDatas.GetVoteTable().Rows(0).Item("田中")

        If rankb = "-" Then

        ElseIf rankb = "中古" Then

            rankb = ItemsGrid.Item("田中", dgvid).Value

        Else

            rankb = Regex.Replace(rankb, "ｈｔｔｐ:.*\s", String.Empty)
            rankb = ItemsGrid.Item("COLUMN_PREFIX" + rankb + "COLUMN_SUFFIX", dgvid).Value
            rankb = StrConv(rankb, VbStrConv.Narrow, 1041)
            rankb = Regex.Replace(rankb, "ｈｔｔｐ:.*\s", String.Empty)

        End If

        ' This mapping differs from the first form: B1/B2 map to 1; C1 to 2; D1 to 3; F2/G1 to 4;
        ' H1 to 5. A1 and any unlisted code map to 0.
        If rankb = "A1" Then

            Dim element4 = rankBImages.Item(0)
            element4.InvokeMember("click")

        ElseIf rankb = "B1" Then

            Dim element4 = rankBImages.Item(1)
            element4.InvokeMember("click")

        ElseIf rankb = "B2" Then

            Dim element4 = rankBImages.Item(1)
            element4.InvokeMember("click")


        ElseIf rankb = "C1" Then

            Dim element4 = rankBImages.Item(2)
            element4.InvokeMember("click")


        ElseIf rankb = "D1" Then

            Dim element4 = rankBImages.Item(3)
            element4.InvokeMember("click")

        ElseIf rankb = "F2" Then

            Dim element4 = rankBImages.Item(4)
            element4.InvokeMember("click")

        ElseIf rankb = "G1" Then

            Dim element4 = rankBImages.Item(4)
            element4.InvokeMember("click")

        ElseIf rankb = "H1" Then

            Dim element4 = rankBImages.Item(5)
            element4.InvokeMember("click")


        Else

            Dim element4 = rankBImages.Item(0)
            element4.InvokeMember("click")

        End If


        Dim m As Integer = 0

        Dim m2 As Integer = 0

        ' The option index is 0 only when the stored "新品" value is exactly the circle mark. Any
        ' other value, including empty, selects index 1. The "中古" check below works the same way
        ' for m2.
        If GarvetecDatas.GetVoteTable().Rows(0).Item("新品") <> "⃝" Then
            m = 1


        End If
        If GarvetecDatas.GetVoteTable().Rows(0).Item("中古") <> "⃝" Then
            m2 = 1

        End If


        Dim result13 = allElements.GetElementsByName("paj")
        Dim pajOption = result13.Item(m)
        pajOption.SetAttribute("checked", "true")

        Dim result14 = allElements.GetElementsByName("pad")
        Dim padOption = result14.Item(m2)
        padOption.SetAttribute("checked", "true")

        ' Background mode returns at once, so the sound plays after the form is filled without
        ' blocking the UI.
        My.Computer.Audio.Play(CurrantDIR & "\hoge.wav", AudioPlayMode.Background)

    End Sub


    ''' <summary>
    ''' Offers a copy effect only for string data. For other data the effect stays None, and the
    ''' drop is refused.
    ''' </summary>
    Private Sub OnSourceTextDragEnter(ByVal e As Object, ByVal as1 As DragEventArgs) Handles TextBox7.DragEnter

        If as1.Data.GetDataPresent(GetType(String)) Then
            as1.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub OnSourceTextDragDrop(ByVal ass As Object, ByVal as2 As DragEventArgs) Handles TextBox7.DragDrop
        Dim droppedText As String = CType(as2.Data.GetData(GetType(String)), String)


        ' Narrowing full-width digits first lets them pass the digit filter. For example,
        ' "０９０－１２３４" becomes "0901234".
        droppedText = StrConv(droppedText, VbStrConv.Narrow, 0)


        droppedText = Regex.Replace(droppedText, "[^0-9]", String.Empty)

        ' The dropped digits replace the box's content rather than being appended.
        TextBox7.Text = droppedText
        ' WriteValue pushes the new text to the bound data source at once, instead of waiting for
        ' the box to lose focus.
        TextBox7.DataBindings.Item("Text").WriteValue()

    End Sub


    Private Sub OnPlainTextDragEnter(ByVal e As Object, ByVal as1 As DragEventArgs) Handles TextBox5.DragEnter

        If as1.Data.GetDataPresent(GetType(String)) Then
            as1.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub OnPlainTextDragDrop(ByVal ass As Object, ByVal as2 As DragEventArgs) Handles TextBox5.DragDrop
        Dim droppedText As String = CType(as2.Data.GetData(GetType(String)), String)

        ' Appends the dropped text with full-width and ASCII spaces removed, and keeps what was
        ' already in the box.
        TextBox5.Text = TextBox5.Text + droppedText.Replace("　", String.Empty).Replace(" ", String.Empty)
        TextBox5.DataBindings.Item("Text").WriteValue()

    End Sub

    Private Sub OnNoteTextDragEnter(ByVal e As Object, ByVal as1 As DragEventArgs) Handles TextBox3.DragEnter

        If as1.Data.GetDataPresent(GetType(String)) Then
            as1.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub OnNoteTextDragDrop(ByVal ass As Object, ByVal as2 As DragEventArgs) Handles TextBox3.DragDrop
        Dim droppedText As String = CType(as2.Data.GetData(GetType(String)), String)

        ' Same append-and-strip rule as TextBox5, applied to TextBox3, then written to its
        ' binding.
        TextBox3.Text = TextBox3.Text + droppedText.Replace("　", String.Empty).Replace(" ", String.Empty)
        TextBox3.DataBindings.Item("Text").WriteValue()

    End Sub


    Private Sub OnCodeTextDragEnter(ByVal e As Object, ByVal as1 As DragEventArgs) Handles TextBox185.DragEnter

        If as1.Data.GetDataPresent(GetType(String)) Then
            as1.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub OnCodeTextDragDrop(ByVal ass As Object, ByVal as2 As DragEventArgs) Handles TextBox185.DragDrop
        Dim droppedText As String = CType(as2.Data.GetData(GetType(String)), String)

        ' Keeps only digits, after narrowing full-width characters, and replaces the TextBox185
        ' content with them. This value later fills the "comm" field.
        droppedText = StrConv(droppedText, VbStrConv.Narrow, 0)


        droppedText = Regex.Replace(droppedText, "[^0-9]", String.Empty)

        TextBox185.Text = droppedText

        TextBox185.DataBindings.Item("Text").WriteValue()

    End Sub


    ''' <summary>
    ''' Accepts string drags onto TextBox4 with a copy effect. Other data types are refused.
    ''' </summary>
    Private Sub OnTailTextDragEnter(ByVal e As Object, ByVal as1 As DragEventArgs) Handles TextBox4.DragEnter

        If as1.Data.GetDataPresent(GetType(String)) Then
            as1.Effect = DragDropEffects.Copy
        End If
    End Sub


#End Region




End Class
