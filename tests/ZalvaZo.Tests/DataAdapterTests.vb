Imports ZalvaZo

Public Class DataAdapterTests

    ' Fills the table through the adapter, adds one row through the typed table, saves it with the
    ' adapter's update method and checks that a fresh fill brings the row's values back.
    Private Shared Sub RoundTrip(ByVal adapter As Object, ByVal fill As String, ByVal update As String, ByVal table As Func(Of GarvetecDatasDataSet, DataTable))
        Dim first As DataTable = table(New GarvetecDatasDataSet())
        Assert.Equal(0, CInt(CallByName(adapter, fill, CallType.Method, first)))
        Dim row As DataRow = first.NewRow()
        For i As Integer = 0 To first.Columns.Count - 1
            Dim column As DataColumn = first.Columns(i)
            If column.AutoIncrement Then Continue For
            If column.DataType Is GetType(Integer) Then
                row(i) = 40 + i
            ElseIf column.DataType Is GetType(Decimal) Then
                row(i) = 1000D + i
            Else
                row(i) = "v" & i.ToString()
            End If
        Next
        first.Rows.Add(row)
        Assert.Equal(1, CInt(CallByName(adapter, update, CallType.Method, first)))
        Dim second As DataTable = table(New GarvetecDatasDataSet())
        Assert.Equal(1, CInt(CallByName(adapter, fill, CallType.Method, second)))
        For i As Integer = 0 To first.Columns.Count - 1
            If Not first.Columns(i).AutoIncrement Then
                Assert.Equal(row(i), second.Rows(0)(i))
            End If
        Next
    End Sub

    <Fact>
    Public Sub PresentAdaptersWithVisibleSqlFillAndSave()
        Using New TestDatabase()
            RoundTrip(New GarvetecDatasTableAdapter3(), "Fill5", "UpdateTable", Function(ds) ds.GetSettingTable())
            RoundTrip(New GarvetecDatasTableAdapter9(), "FillTable", "UpdateTable", Function(ds) ds.GetWatchTable())
        End Using
    End Sub

    <Fact>
    Public Sub FirstHalfAdaptersFillAndSave()
        Using New TestDatabase()
            RoundTrip(New Dgv1TableAdapter(), "Fill", "Update", Function(ds) ds.GetAuctionTable())
            RoundTrip(New AppConfig(), "Fill", "Update", Function(ds) ds.GetBidTable())
            RoundTrip(New UserInfoTableAdapter(), "Fill", "Update", Function(ds) ds.GetBuyerTable())
            RoundTrip(New UserItemSetTableAdapter(), "Fill", "Update", Function(ds) ds.GetSellerTable())
            RoundTrip(New WebOrgSetTableAdapter(), "Fill20", "Update", Function(ds) ds.GetItemTable())
            RoundTrip(New UserSetC1TableAdapter(), "Fill", "Update", Function(ds) ds.GetCategoryTable())
            RoundTrip(New UserSetC2TableAdapter(), "Fill", "Update", Function(ds) ds.GetImageTable())
            RoundTrip(New UserSetC3TableAdapter(), "Fill", "Update", Function(ds) ds.GetOrderTable())
            RoundTrip(New AcquireToolCTableAdapter(), "Fill18", "Update", Function(ds) ds.GetPaymentTable())
            RoundTrip(New AcquireToolFTableAdapter(), "Fill16", "Update", Function(ds) ds.GetShippingTable())
            RoundTrip(New AcquireToolRTableAdapter(), "Fill19", "Update", Function(ds) ds.GetReviewTable())
            RoundTrip(New RecordSet02(), "Fill", "Update", Function(ds) ds.GetNoticeTable())
            RoundTrip(New UserSetC4TableAdapter(), "Fill", "Update", Function(ds) ds.GetFeedbackTable())
            RoundTrip(New GarvetecDatasTableAdapter23(), "Fill", "Update", Function(ds) ds.GetReportTable())
            RoundTrip(New GarvetecDatasTableAdapter(), "Fill", "Update", Function(ds) ds.GetSessionTable())
        End Using
    End Sub

    <Fact>
    Public Sub SecondHalfAdaptersFillAndSave()
        Using New TestDatabase()
            RoundTrip(New TradeNavCTableAdapter(), "Fill", "Update", Function(ds) ds.GetReturnTable())
            RoundTrip(New TradeNavDTableAdapter(), "Fill", "Update", Function(ds) ds.GetRefundTable())
            RoundTrip(New FixedPhrase1TableAdapter(), "Fill", "Update", Function(ds) ds.GetCouponTable())
            RoundTrip(New FixedPhrase2TableAdapter(), "Fill", "Update", Function(ds) ds.GetDiscountTable())
            RoundTrip(New FixedPhrase3TableAdapter(), "Fill", "Update", Function(ds) ds.GetTagTable())
            RoundTrip(New FixedPhrase4TableAdapter(), "Fill", "Update", Function(ds) ds.GetProfileTable())
            RoundTrip(New ReviewTextTableAdapter(), "Fill", "Update", Function(ds) ds.GetAlertTable())
            RoundTrip(New ShippingOptionTableAdapter(), "Fill", "Update", Function(ds) ds.GetQuestionTable())
            RoundTrip(New ShipmentTypeTableAdapter(), "Fill", "Update", Function(ds) ds.GetAnswerTable())
            RoundTrip(New OptionTableAdapter(), "Fill21", "UpdateData", Function(ds) ds.GetVoteTable())
            RoundTrip(New OtherSettingsTableAdapter(), "Fill", "Update", Function(ds) ds.GetTransferTable())
            RoundTrip(New RecordTableAdapter(), "Fill3", "UpdateRecords", Function(ds) ds.GetCurrencyTable())
            RoundTrip(New TimeSpecTableAdapter(), "Fill", "Update", Function(ds) ds.GetRegionTable())
            RoundTrip(New GiTableAdapter(), "Fill23", "UpdateTable", Function(ds) ds.GetCountryTable())
            RoundTrip(New FifthRecord(), "Fill", "Update", Function(ds) ds.GetScheduleTable())
            RoundTrip(New AccountRegistrationTableAdapter(), "Fill", "Update", Function(ds) ds.GetPromotionTable())
            RoundTrip(New PrintLabelTableAdapter(), "Fill", "Update", Function(ds) ds.GetExportTable())
            RoundTrip(New OleDbAuxTableAdapter(), "Fill", "Update", Function(ds) ds.GetAccountTable())
            RoundTrip(New OleDbTableAdapter2(), "Fill", "Update", Function(ds) ds.GetContractTable())
        End Using
    End Sub
End Class
