Imports System.Text

Partial Public Class Form5
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Does nothing while _lastIndex is 1. Otherwise the focused item's index plus one is the
    ''' column name in each table, so item 0 reads column "1". Any failure in the steps below ends
    ''' in the one message box in the Catch.
    ''' </summary>
    Private Sub HandleItemSelected(ByVal e As Object, ByVal ee As EventArgs) Handles ListView1.Click
        If _lastIndex = 1 Then

        Else
            Try
                Dim clickedList = DirectCast(e, ListView)
                Dim itemIndex = clickedList.FocusedItem.Index
                Dim image = ListView1.SelectedItems(0).ImageIndex


                Dim methodName = StringTable.GetString(1992040629)
                Dim pageMarkup = GarvetecDatasDataSet.GetInvoiceTable().Rows(CInt(_itemRowIndex))((itemIndex + 1).ToString())
                Dim detailText = GarvetecDatasDataSet.GetRefundTable().Rows(CInt(_detailRowIndex))((itemIndex + 1).ToString())
                Dim separatorIndex = CallByName(detailText, methodName, CallType.Method, StringTable.GetString(1992033494), 0)
                detailText = CallByName(detailText, StringTable.GetString(1992044784), CallType.Method, 0, separatorIndex)

                pageMarkup = CallByName(pageMarkup, StringTable.GetString(1992047730), CallType.Method, StringTable.GetString(1992044173), StringTable.GetString(1992085681))

                ' An item still showing image 2 is switched to image 1 and a Cornsilk background,
                ' and a marker is written to its column in the TradeNavC row so the change is
                ' kept.
                If ListView1.SelectedItems(0).ImageIndex = 2 Then
                    Dim item = New ListViewItem
                    ListView1.Items(itemIndex).ImageIndex = 1
                    ListView1.Items(itemIndex).BackColor = Color.Cornsilk
                    GarvetecDatasDataSet.GetReturnTable().Rows(CInt(_fourthValue))((itemIndex + 1).ToString()) = StringTable.GetString(1992047164)

                End If


                ' Navigating first gives the browser a document before OpenNew and the write below
                ' use it. Navigate returns at once, so messages are pumped until it is there.
                If WebBrowser2.Document = Nothing Then
                    WebBrowser2.Navigate(StringTable.GetString(1992041916))
                    Do
                        Application.DoEvents()
                    Loop While WebBrowser2.Document = Nothing
                End If

                WebBrowser2.Document.OpenNew(True) 'wbcleaning,nes kitaip neversdavo record daugiau
                ' The page text is changed again and placed between a fixed prefix and suffix
                ' before it is written into the emptied document.
                pageMarkup = StringTable.GetString(1992033460) + CallByName(pageMarkup, StringTable.GetString(1992047730), CallType.Method, StringTable.GetString(1992085681), StringTable.GetString(1992033597)) + StringTable.GetString(1992033738)

                CallByName(WebBrowser2.Document.DomDocument, StringTable.GetString(1992033757), CallType.Method, pageMarkup)
                TextBox3.Text = CStr(detailText)
            Catch
                MessageBox.Show(StringTable.GetString(1992055058))


            End Try
        End If
    End Sub


    Private Sub HandleFormClosing(ByVal e As Object, ByVal ee As FormClosingEventArgs) Handles Me.FormClosing

        ' The close is cancelled here, but the save and refresh below still run.
        If (_lastIndex = 1) Then
            System.Media.SystemSounds.Hand.Play() 'jei neivyko siunciam pranesima ir uzdrausiam uzdaryma
            ee.Cancel = True
        End If

        Dim otherBidderFound As Integer = 0
        Try
            ' Columns "1" to "30" are checked. Any error, such as a missing row, ends the loop and
            ' keeps whatever was found so far.
            For i = 1 To 30
                If GarvetecDatasDataSet.GetReturnTable().Rows(CInt(_fourthValue))(i.ToString()) = StringTable.GetString(1992219768) Then
                    otherBidderFound = 1
                End If
            Next i
        Catch ex As Exception

        End Try

        If otherBidderFound = 1 Then
            My.Forms.Form1.Button15.Visible = True
        Else
            My.Forms.Form1.Button15.Visible = False
        End If
        My.Forms.Form1.Button09.Enabled = True

        Try
            ' Validate commits a pending cell edit before EndEdit, so the Update calls see it.
            Me.Validate()
            TradeNavCBindingSource.EndEdit() 'Daroma tam kad istrynimas isoreje patvirtintu i duombaze
            ' The tables save in the order C, D, M. The first failure skips the rest and shows a
            ' single message.
            TradeNavCTableAdapter.Update(GarvetecDatasDataSet.GetReturnTable())
            TradeNavDBindingSource.EndEdit()
            TradeNavDTableAdapter.Update(GarvetecDatasDataSet.GetRefundTable())
            TradeNavMBindingSource.EndEdit()
            TradeNavMTableAdapter.UpdateTable(GarvetecDatasDataSet.GetInvoiceTable())


        Catch ex As Exception
            MessageBox.Show(StringTable.GetString(1992055233))
        End Try
        ' The main window reloads even when the save failed.
        My.Forms.Form1.GetRecordSet08.Fill13(My.Forms.Form1.GarvetecDatas.GetInvoiceTable())
        My.Forms.Form1.GetRecordSet07.Fill(My.Forms.Form1.GarvetecDatas.GetRefundTable())
        My.Forms.Form1.GetRecordSet06.Fill(My.Forms.Form1.GarvetecDatas.GetReturnTable())


    End Sub

    Private Sub HandleDocumentCompleted(ByVal e As Object, ByVal ee As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' A VB array bound is the last index, so a length of 10 gives buffer(9), which holds 10
        ' bytes.
        Dim buffer(CInt(WebBrowser1.DocumentStream.Length - 1)) As Byte
        WebBrowser1.DocumentStream.Read(buffer, 0, CInt(WebBrowser1.DocumentStream.Length))
        _pageContent = Encoding.GetEncoding(WebBrowser1.Document.Encoding).GetString(buffer) 'Dekodavimas naudojamas, kad lietuviskos raides pasiektu lentele
    End Sub

    Private Sub SubmitLoginForm()
        Dim promptText = StringTable.GetString(1992057736)
        Dim info As HtmlElementCollection
        ' Answering No leaves the page untouched.
        If MessageBox.Show(promptText, StringTable.GetString(1992057925), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        WebBrowser1.Navigate(StringTable.GetString(1992057940))
        ' DoEvents keeps the window responsive until the page is complete and the browser is no
        ' longer busy.
        Do
            Application.DoEvents()
        Loop Until (WebBrowser1.ReadyState = WebBrowserReadyState.Complete) And (Not WebBrowser1.IsBusy)
        Dim els = WebBrowser1.Document.All
        info = els.GetElementsByName(StringTable.GetString(1992186507))
        info(0).InnerText = CStr(_inputValue)
        WebBrowser1.Document.Forms(0).InvokeMember(StringTable.GetString(1992047209))
        Do
            Application.DoEvents()
        Loop Until (WebBrowser1.ReadyState = WebBrowserReadyState.Complete) And (Not WebBrowser1.IsBusy)
        ' The first form is submitted again on the page that loaded after the first submit.
        WebBrowser1.Document.Forms(0).InvokeMember(StringTable.GetString(1992047209))

    End Sub


End Class
