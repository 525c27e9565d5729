'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("GarvetecDatasDataSet"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Private _auctionTable As GarvetecDatasDataSet.DGV1DataTable
    
    Private _bidTable As GarvetecDatasDataSet.DGVsortDataTable
    
    Private _buyerTable As GarvetecDatasDataSet.UserInfoDataTable
    
    Private _sellerTable As GarvetecDatasDataSet.UserItemSetDataTable
    
    Private _itemTable As GarvetecDatasDataSet.ItemTable
    
    Private _categoryTable As GarvetecDatasDataSet.CategoryTable
    
    Private _imageTable As GarvetecDatasDataSet.ImageTable
    
    Private _orderTable As GarvetecDatasDataSet.OrderTable
    
    Private _paymentTable As GarvetecDatasDataSet.AcquisitionToolCTable
    
    Private _shippingTable As GarvetecDatasDataSet.AcquisitionToolFTable
    
    Private _reviewTable As GarvetecDatasDataSet.AcquisitionToolRTable
    
    Private _accountTable As GarvetecDatasDataSet.AccountTable
    
    Private _addressTable As GarvetecDatasDataSet.AddressTable
    
    Private _messageTable As GarvetecDatasDataSet.ActiveTradeTable
    
    Private _noticeTable As GarvetecDatasDataSet.DGV2DataTable
    
    Private _feedbackTable As GarvetecDatasDataSet.FeedbackTable
    
    Private _reportTable As GarvetecDatasDataSet.CompletedNaviCDataTable
    
    Private _sessionTable As GarvetecDatasDataSet.CompletionNaviDTable
    
    Private _logTable As GarvetecDatasDataSet.CompletedNaviTable
    
    Private _returnTable As GarvetecDatasDataSet.ColumnIndexes
    
    Private _refundTable As GarvetecDatasDataSet.NaviDTable
    
    Private _invoiceTable As GarvetecDatasDataSet.InvoiceTable
    
    Private _couponTable As GarvetecDatasDataSet.CouponTable
    
    Private _discountTable As GarvetecDatasDataSet.Template2DataTable
    
    Private _tagTable As GarvetecDatasDataSet.Table25
    
    Private _profileTable As GarvetecDatasDataSet.ProfileTable
    
    Private _watchTable As GarvetecDatasDataSet.BoardTable
    
    Private _alertTable As GarvetecDatasDataSet.AlertTable
    
    Private _questionTable As GarvetecDatasDataSet.ShippingOptionDataTable
    
    Private _answerTable As GarvetecDatasDataSet.ShippingTypeTable
    
    Private _voteTable As GarvetecDatasDataSet.OptionTable
    
    Private _contractTable As GarvetecDatasDataSet.From8statesDataTable
    
    Private _transferTable As GarvetecDatasDataSet.OtherSettingsTable
    
    Private _settingTable As GarvetecDatasDataSet.PrintListDataTable
    
    Private _currencyTable As GarvetecDatasDataSet.CurrencyTable
    
    Private _regionTable As GarvetecDatasDataSet.ColumnOrdinals
    
    Private _countryTable As GarvetecDatasDataSet.CompletedDataOutputDataTable
    
    Private _scheduleTable As GarvetecDatasDataSet.ListingDataTable
    
    Private _bannerTable As GarvetecDatasDataSet.ShippingOption2DataTable
    
    Private _promotionTable As GarvetecDatasDataSet.AccountRegistrationTable
    
    Private _exportTable As GarvetecDatasDataSet.PrintLabelDataTable
    
    Private _schemaMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim addrel As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
        AddHandler MyBase.Tables.CollectionChanged, addrel
        AddHandler MyBase.Relations.CollectionChanged, addrel
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVarsCore(false)
            Dim addrel1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
            AddHandler Me.GetTableCollection().CollectionChanged, addrel1
            AddHandler Me.GetRelationCollection().CollectionChanged, addrel1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue(StringTable.GetString(1992270633), GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables(StringTable.GetString(1992206415))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.DGV1DataTable(ds.Tables(StringTable.GetString(1992206415))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992209823))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.DGVsortDataTable(ds.Tables(StringTable.GetString(1992209823))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992196199))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.UserInfoDataTable(ds.Tables(StringTable.GetString(1992196199))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992224692))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.UserItemSetDataTable(ds.Tables(StringTable.GetString(1992224692))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992221378))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.ItemTable(ds.Tables(StringTable.GetString(1992221378))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992203036))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.CategoryTable(ds.Tables(StringTable.GetString(1992203036))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992203850))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.ImageTable(ds.Tables(StringTable.GetString(1992203850))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992200416))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.OrderTable(ds.Tables(StringTable.GetString(1992200416))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992190108))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.AcquisitionToolCTable(ds.Tables(StringTable.GetString(1992190108))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992190781))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.AcquisitionToolFTable(ds.Tables(StringTable.GetString(1992190781))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992191991))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.AcquisitionToolRTable(ds.Tables(StringTable.GetString(1992191991))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992210261))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.AccountTable(ds.Tables(StringTable.GetString(1992210261))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992164346))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.AddressTable(ds.Tables(StringTable.GetString(1992164346))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992178571))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.ActiveTradeTable(ds.Tables(StringTable.GetString(1992178571))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992208190))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.DGV2DataTable(ds.Tables(StringTable.GetString(1992208190))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992222886))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.FeedbackTable(ds.Tables(StringTable.GetString(1992222886))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992195482))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.CompletedNaviCDataTable(ds.Tables(StringTable.GetString(1992195482))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992193850))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.CompletionNaviDTable(ds.Tables(StringTable.GetString(1992193850))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992180058))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.CompletedNaviTable(ds.Tables(StringTable.GetString(1992180058))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992219753))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.ColumnIndexes(ds.Tables(StringTable.GetString(1992219753))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992173771))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.NaviDTable(ds.Tables(StringTable.GetString(1992173771))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992172139))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.InvoiceTable(ds.Tables(StringTable.GetString(1992172139))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992186618))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.CouponTable(ds.Tables(StringTable.GetString(1992186618))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992186839))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.Template2DataTable(ds.Tables(StringTable.GetString(1992186839))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992186941))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.Table25(ds.Tables(StringTable.GetString(1992186941))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992187163))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.ProfileTable(ds.Tables(StringTable.GetString(1992187163))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992187489))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.BoardTable(ds.Tables(StringTable.GetString(1992187489))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992273201))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.AlertTable(ds.Tables(StringTable.GetString(1992273201))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992272081))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.ShippingOptionDataTable(ds.Tables(StringTable.GetString(1992272081))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992273110))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.ShippingTypeTable(ds.Tables(StringTable.GetString(1992273110))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992222454))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.OptionTable(ds.Tables(StringTable.GetString(1992222454))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992198222))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.From8statesDataTable(ds.Tables(StringTable.GetString(1992198222))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992226057))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.OtherSettingsTable(ds.Tables(StringTable.GetString(1992226057))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992219502))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.PrintListDataTable(ds.Tables(StringTable.GetString(1992219502))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992215609))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.CurrencyTable(ds.Tables(StringTable.GetString(1992215609))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992179142))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.ColumnOrdinals(ds.Tables(StringTable.GetString(1992179142))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992189398))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.CompletedDataOutputDataTable(ds.Tables(StringTable.GetString(1992189398))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992226641))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.ListingDataTable(ds.Tables(StringTable.GetString(1992226641))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992185761))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.ShippingOption2DataTable(ds.Tables(StringTable.GetString(1992185761))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992189001))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.AccountRegistrationTable(ds.Tables(StringTable.GetString(1992189001))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992213820))) Is Nothing) Then
                MyBase.Tables.Add(New GarvetecDatasDataSet.PrintLabelDataTable(ds.Tables(StringTable.GetString(1992213820))))
            End If
            MyBase.DataSetName = ds.DataSetName
            MyBase.Prefix = ds.Prefix
            MyBase.Namespace = ds.Namespace
            MyBase.Locale = ds.Locale
            MyBase.CaseSensitive = ds.CaseSensitive
            MyBase.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim addrel As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
        AddHandler Me.Tables.CollectionChanged, addrel
        AddHandler Me.GetRelationCollection().CollectionChanged, addrel
    End Sub
    
    Public Function GetAuctionTable() As GarvetecDatasDataSet.DGV1DataTable
        Return Me._auctionTable
    End Function
    
    Public Function GetBidTable() As GarvetecDatasDataSet.DGVsortDataTable
        Return Me._bidTable
    End Function
    
    Public Function GetBuyerTable() As GarvetecDatasDataSet.UserInfoDataTable
        Return Me._buyerTable
    End Function
    
    Public Function GetSellerTable() As GarvetecDatasDataSet.UserItemSetDataTable
        Return Me._sellerTable
    End Function
    
    Public Function GetItemTable() As GarvetecDatasDataSet.ItemTable
        Return Me._itemTable
    End Function
    
    Public Function GetCategoryTable() As GarvetecDatasDataSet.CategoryTable
        Return Me._categoryTable
    End Function
    
    Public Function GetImageTable() As GarvetecDatasDataSet.ImageTable
        Return Me._imageTable
    End Function
    
    Public Function GetOrderTable() As GarvetecDatasDataSet.OrderTable
        Return Me._orderTable
    End Function
    
    Public Function GetPaymentTable() As GarvetecDatasDataSet.AcquisitionToolCTable
        Return Me._paymentTable
    End Function
    
    Public Function GetShippingTable() As GarvetecDatasDataSet.AcquisitionToolFTable
        Return Me._shippingTable
    End Function
    
    Public Function GetReviewTable() As GarvetecDatasDataSet.AcquisitionToolRTable
        Return Me._reviewTable
    End Function
    
    Public Function GetAccountTable() As GarvetecDatasDataSet.AccountTable
        Return Me._accountTable
    End Function
    
    Public Function GetAddressTable() As GarvetecDatasDataSet.AddressTable
        Return Me._addressTable
    End Function
    
    Public Function GetMessageTable() As GarvetecDatasDataSet.ActiveTradeTable
        Return Me._messageTable
    End Function
    
    Public Function GetNoticeTable() As GarvetecDatasDataSet.DGV2DataTable
        Return Me._noticeTable
    End Function
    
    Public Function GetFeedbackTable() As GarvetecDatasDataSet.FeedbackTable
        Return Me._feedbackTable
    End Function
    
    Public Function GetReportTable() As GarvetecDatasDataSet.CompletedNaviCDataTable
        Return Me._reportTable
    End Function
    
    Public Function GetSessionTable() As GarvetecDatasDataSet.CompletionNaviDTable
        Return Me._sessionTable
    End Function
    
    Public Function GetLogTable() As GarvetecDatasDataSet.CompletedNaviTable
        Return Me._logTable
    End Function
    
    Public Function GetReturnTable() As GarvetecDatasDataSet.ColumnIndexes
        Return Me._returnTable
    End Function
    
    Public Function GetRefundTable() As GarvetecDatasDataSet.NaviDTable
        Return Me._refundTable
    End Function
    
    Public Function GetInvoiceTable() As GarvetecDatasDataSet.InvoiceTable
        Return Me._invoiceTable
    End Function
    
    Public Function GetCouponTable() As GarvetecDatasDataSet.CouponTable
        Return Me._couponTable
    End Function
    
    Public Function GetDiscountTable() As GarvetecDatasDataSet.Template2DataTable
        Return Me._discountTable
    End Function
    
    Public Function GetTagTable() As GarvetecDatasDataSet.Table25
        Return Me._tagTable
    End Function
    
    Public Function GetProfileTable() As GarvetecDatasDataSet.ProfileTable
        Return Me._profileTable
    End Function
    
    Public Function GetWatchTable() As GarvetecDatasDataSet.BoardTable
        Return Me._watchTable
    End Function
    
    Public Function GetAlertTable() As GarvetecDatasDataSet.AlertTable
        Return Me._alertTable
    End Function
    
    Public Function GetQuestionTable() As GarvetecDatasDataSet.ShippingOptionDataTable
        Return Me._questionTable
    End Function
    
    Public Function GetAnswerTable() As GarvetecDatasDataSet.ShippingTypeTable
        Return Me._answerTable
    End Function
    
    Public Function GetVoteTable() As GarvetecDatasDataSet.OptionTable
        Return Me._voteTable
    End Function
    
    Public Function GetContractTable() As GarvetecDatasDataSet.From8statesDataTable
        Return Me._contractTable
    End Function
    
    Public Function GetTransferTable() As GarvetecDatasDataSet.OtherSettingsTable
        Return Me._transferTable
    End Function
    
    Public Function GetSettingTable() As GarvetecDatasDataSet.PrintListDataTable
        Return Me._settingTable
    End Function
    
    Public Function GetCurrencyTable() As GarvetecDatasDataSet.CurrencyTable
        Return Me._currencyTable
    End Function
    
    Public Function GetRegionTable() As GarvetecDatasDataSet.ColumnOrdinals
        Return Me._regionTable
    End Function
    
    Public Function GetCountryTable() As GarvetecDatasDataSet.CompletedDataOutputDataTable
        Return Me._countryTable
    End Function
    
    Public Function GetScheduleTable() As GarvetecDatasDataSet.ListingDataTable
        Return Me._scheduleTable
    End Function
    
    Public Function GetBannerTable() As GarvetecDatasDataSet.ShippingOption2DataTable
        Return Me._bannerTable
    End Function
    
    Public Function GetPromotionTable() As GarvetecDatasDataSet.AccountRegistrationTable
        Return Me._promotionTable
    End Function
    
    Public Function GetExportTable() As GarvetecDatasDataSet.PrintLabelDataTable
        Return Me._exportTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(true), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaMode
        End Get
        Set
            Me._schemaMode = value
        End Set
    End Property
    
    Public Function GetTableCollection() As Global.System.Data.DataTableCollection
        Return MyBase.Tables
    End Function
    
    Public Function GetRelationCollection() As Global.System.Data.DataRelationCollection
        Return MyBase.Relations
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As GarvetecDatasDataSet = CType(MyBase.Clone,GarvetecDatasDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DGV1RowChangeEventHandler(ByVal sender As Object, ByVal e As DGV1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DGVsortRowChangeEventHandler(ByVal sender As Object, ByVal e As DGVsortRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UserInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As UserInfoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UserItemSetTableRowChangeEventHandler(ByVal sender As Object, ByVal e As UserItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub WebOrgSetRowChangeEventHandler(ByVal sender As Object, ByVal e As WebOrgSetRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UserItemC1RowChangeEventHandler(ByVal sender As Object, ByVal e As UserItemC1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UserItemRowChangeEventHandler(ByVal sender As Object, ByVal e As UserItemRowChangeEventArgs)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UserItemSetRowChangeEventHandler(ByVal sender As Object, ByVal e As UserItemSetRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AcquisitionToolCRowChangeEventHandler(ByVal sender As Object, ByVal e As AcquisitionToolCRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AcquisitionToolFRowChangeEventHandler(ByVal sender As Object, ByVal e As AcquisitionToolFRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AcquisitionToolRRowChangeEventHandler(ByVal sender As Object, ByVal e As ToolRecordChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Form2CHKRowChangeEventHandler(ByVal sender As Object, ByVal e As Form2CHKRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CompletedTradeRowChangeEventHandler(ByVal sender As Object, ByVal e As CompletedTradeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ActiveTradeRowChangeHandler(ByVal sender As Object, ByVal e As InProgressTradeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DGV2RowChangeEventHandler(ByVal sender As Object, ByVal e As DGV2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ItemChangeHandler(ByVal sender As Object, ByVal e As ItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CompletedNaviCRowChangeHandler(ByVal sender As Object, ByVal e As CRowChangeEventArgs)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CompletionNaviDRowChangeHandler(ByVal sender As Object, ByVal e As CompletionNaviDRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CompletionNaviMRowChangeHandler(ByVal sender As Object, ByVal e As CompletedNaviRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub NaviCRowChangeEventHandler(ByVal sender As Object, ByVal e As NaviCRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub NaviDRowChangeEventHandler(ByVal sender As Object, ByVal e As RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RowChangeEventHandler2(ByVal sender As Object, ByVal e As RowChangeEvent2)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TemplateRowChangeEventHandler(ByVal sender As Object, ByVal e As TemplateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Template2RowChangeEventHandler(ByVal sender As Object, ByVal e As StandardTextRowChangeEventArgs)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TemplateText3RowChangeEventHandler(ByVal sender As Object, ByVal e As Template3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Template4RowChangeEventHandler(ByVal sender As Object, ByVal e As Template4RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub BoardRowChangeEventHandler(ByVal sender As Object, ByVal e As BulletinBoardRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EvaluationRowChangeEventHandler(ByVal sender As Object, ByVal e As ReviewRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ShippingOptionRowChangeEventHandler(ByVal sender As Object, ByVal e As ShippingOptionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ShippingTypeRowChangeHandler(ByVal sender As Object, ByVal e As ShippingTypeRowEventArgs)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub OptionRowChangeEventHandler(ByVal sender As Object, ByVal e As OptionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RowChangeEventHandler(ByVal sender As Object, ByVal e As FromStatesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub OtherSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As OtherSettingsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PrintListRowChangeEventHandler(ByVal sender As Object, ByVal e As PrintListRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListingOutputRowChangeEventHandler(ByVal sender As Object, ByVal e As ListingOutputRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TimeRowChangeEventHandler(ByVal sender As Object, ByVal e As TimeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CompletedDataOutputRowChangeHandler(ByVal sender As Object, ByVal e As CompletedDataOutputRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListingRowChangeEventHandler(ByVal sender As Object, ByVal e As ListingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ShippingOption2RowChangeEventHandler(ByVal sender As Object, ByVal e As ShippingOption2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountRegistrationChangeEventHandler(ByVal sender As Object, ByVal e As AccountRegistrationChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PrintLabelRowChangeEventHandler(ByVal sender As Object, ByVal e As PrintLabelRowChangeEvent)
    
End Class
