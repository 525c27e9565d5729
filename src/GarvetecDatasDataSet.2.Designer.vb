Option Strict Off
Option Explicit On

Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal e As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(e) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(e)
            If (Not (ds.Tables(StringTable.GetString(1992206415))) Is Nothing) Then
                Me.Tables.Add(New DGV1DataTable(ds.Tables(StringTable.GetString(1992206415))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992209823))) Is Nothing) Then
                Me.Tables.Add(New DGVsortDataTable(ds.Tables(StringTable.GetString(1992209823))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992196199))) Is Nothing) Then
                Me.Tables.Add(New UserInfoDataTable(ds.Tables(StringTable.GetString(1992196199))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992224692))) Is Nothing) Then
                Me.Tables.Add(New UserItemSetDataTable(ds.Tables(StringTable.GetString(1992224692))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992221378))) Is Nothing) Then
                Me.Tables.Add(New ItemTable(ds.Tables(StringTable.GetString(1992221378))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992203036))) Is Nothing) Then
                Me.Tables.Add(New CategoryTable(ds.Tables(StringTable.GetString(1992203036))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992203850))) Is Nothing) Then
                Me.Tables.Add(New ImageTable(ds.Tables(StringTable.GetString(1992203850))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992200416))) Is Nothing) Then
                Me.Tables.Add(New OrderTable(ds.Tables(StringTable.GetString(1992200416))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992190108))) Is Nothing) Then
                Me.Tables.Add(New AcquisitionToolCTable(ds.Tables(StringTable.GetString(1992190108))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992190781))) Is Nothing) Then
                Me.Tables.Add(New AcquisitionToolFTable(ds.Tables(StringTable.GetString(1992190781))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992191991))) Is Nothing) Then
                Me.Tables.Add(New AcquisitionToolRTable(ds.Tables(StringTable.GetString(1992191991))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992210261))) Is Nothing) Then
                Me.Tables.Add(New AccountTable(ds.Tables(StringTable.GetString(1992210261))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992164346))) Is Nothing) Then
                Me.Tables.Add(New AddressTable(ds.Tables(StringTable.GetString(1992164346))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992178571))) Is Nothing) Then
                Me.Tables.Add(New ActiveTradeTable(ds.Tables(StringTable.GetString(1992178571))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992208190))) Is Nothing) Then
                Me.Tables.Add(New DGV2DataTable(ds.Tables(StringTable.GetString(1992208190))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992222886))) Is Nothing) Then
                Me.Tables.Add(New FeedbackTable(ds.Tables(StringTable.GetString(1992222886))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992195482))) Is Nothing) Then
                Me.Tables.Add(New CompletedNaviCDataTable(ds.Tables(StringTable.GetString(1992195482))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992193850))) Is Nothing) Then
                Me.Tables.Add(New CompletionNaviDTable(ds.Tables(StringTable.GetString(1992193850))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992180058))) Is Nothing) Then
                Me.Tables.Add(New CompletedNaviTable(ds.Tables(StringTable.GetString(1992180058))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992219753))) Is Nothing) Then
                Me.Tables.Add(New ColumnIndexes(ds.Tables(StringTable.GetString(1992219753))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992173771))) Is Nothing) Then
                Me.Tables.Add(New NaviDTable(ds.Tables(StringTable.GetString(1992173771))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992172139))) Is Nothing) Then
                Me.Tables.Add(New InvoiceTable(ds.Tables(StringTable.GetString(1992172139))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992186618))) Is Nothing) Then
                Me.Tables.Add(New CouponTable(ds.Tables(StringTable.GetString(1992186618))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992186839))) Is Nothing) Then
                Me.Tables.Add(New Template2DataTable(ds.Tables(StringTable.GetString(1992186839))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992186941))) Is Nothing) Then
                Me.Tables.Add(New Table25(ds.Tables(StringTable.GetString(1992186941))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992187163))) Is Nothing) Then
                Me.Tables.Add(New ProfileTable(ds.Tables(StringTable.GetString(1992187163))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992187489))) Is Nothing) Then
                Me.Tables.Add(New BoardTable(ds.Tables(StringTable.GetString(1992187489))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992273201))) Is Nothing) Then
                Me.Tables.Add(New AlertTable(ds.Tables(StringTable.GetString(1992273201))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992272081))) Is Nothing) Then
                Me.Tables.Add(New ShippingOptionDataTable(ds.Tables(StringTable.GetString(1992272081))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992273110))) Is Nothing) Then
                Me.Tables.Add(New ShippingTypeTable(ds.Tables(StringTable.GetString(1992273110))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992222454))) Is Nothing) Then
                Me.Tables.Add(New OptionTable(ds.Tables(StringTable.GetString(1992222454))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992198222))) Is Nothing) Then
                Me.Tables.Add(New From8statesDataTable(ds.Tables(StringTable.GetString(1992198222))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992226057))) Is Nothing) Then
                Me.Tables.Add(New OtherSettingsTable(ds.Tables(StringTable.GetString(1992226057))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992219502))) Is Nothing) Then
                Me.Tables.Add(New PrintListDataTable(ds.Tables(StringTable.GetString(1992219502))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992215609))) Is Nothing) Then
                Me.Tables.Add(New CurrencyTable(ds.Tables(StringTable.GetString(1992215609))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992179142))) Is Nothing) Then
                Me.Tables.Add(New ColumnOrdinals(ds.Tables(StringTable.GetString(1992179142))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992189398))) Is Nothing) Then
                Me.Tables.Add(New CompletedDataOutputDataTable(ds.Tables(StringTable.GetString(1992189398))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992226641))) Is Nothing) Then
                Me.Tables.Add(New ListingDataTable(ds.Tables(StringTable.GetString(1992226641))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992185761))) Is Nothing) Then
                Me.Tables.Add(New ShippingOption2DataTable(ds.Tables(StringTable.GetString(1992185761))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992189001))) Is Nothing) Then
                Me.Tables.Add(New AccountRegistrationTable(ds.Tables(StringTable.GetString(1992189001))))
            End If
            If (Not (ds.Tables(StringTable.GetString(1992213820))) Is Nothing) Then
                Me.Tables.Add(New PrintLabelDataTable(ds.Tables(StringTable.GetString(1992213820))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(e)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Sub InitVars()
        Me.InitVarsCore(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Sub InitVarsCore(ByVal initTable As Boolean)
        Me._auctionTable = CType(MyBase.Tables(StringTable.GetString(1992206415)),DGV1DataTable)
        If (initTable = true) Then
            If (Not (Me._auctionTable) Is Nothing) Then
                Me._auctionTable.InitVars
            End If
        End If
        Me._bidTable = CType(MyBase.Tables(StringTable.GetString(1992209823)),DGVsortDataTable)
        If (initTable = true) Then
            If (Not (Me._bidTable) Is Nothing) Then
                Me._bidTable.InitVars
            End If
        End If
        Me._buyerTable = CType(MyBase.Tables(StringTable.GetString(1992196199)),UserInfoDataTable)
        If (initTable = true) Then
            If (Not (Me._buyerTable) Is Nothing) Then
                Me._buyerTable.InitVars
            End If
        End If
        Me._sellerTable = CType(MyBase.Tables(StringTable.GetString(1992224692)),UserItemSetDataTable)
        If (initTable = true) Then
            If (Not (Me._sellerTable) Is Nothing) Then
                Me._sellerTable.InitVars
            End If
        End If
        Me._itemTable = CType(MyBase.Tables(StringTable.GetString(1992221378)),ItemTable)
        If (initTable = true) Then
            If (Not (Me._itemTable) Is Nothing) Then
                Me._itemTable.BindColumns
            End If
        End If
        Me._categoryTable = CType(MyBase.Tables(StringTable.GetString(1992203036)),CategoryTable)
        If (initTable = true) Then
            If (Not (Me._categoryTable) Is Nothing) Then
                Me._categoryTable.BindColumns
            End If
        End If
        Me._imageTable = CType(MyBase.Tables(StringTable.GetString(1992203850)),ImageTable)
        If (initTable = true) Then
            If (Not (Me._imageTable) Is Nothing) Then
                Me._imageTable.InitializeColumns
            End If
        End If
        Me._orderTable = CType(MyBase.Tables(StringTable.GetString(1992200416)),OrderTable)
        If (initTable = true) Then
            If (Not (Me._orderTable) Is Nothing) Then
                Me._orderTable.InitVars
            End If
        End If
        Me._paymentTable = CType(MyBase.Tables(StringTable.GetString(1992190108)),AcquisitionToolCTable)
        If (initTable = true) Then
            If (Not (Me._paymentTable) Is Nothing) Then
                Me._paymentTable.InitColumns
            End If
        End If
        Me._shippingTable = CType(MyBase.Tables(StringTable.GetString(1992190781)),AcquisitionToolFTable)
        If (initTable = true) Then
            If (Not (Me._shippingTable) Is Nothing) Then
                Me._shippingTable.InitializeColumns
            End If
        End If
        Me._reviewTable = CType(MyBase.Tables(StringTable.GetString(1992191991)),AcquisitionToolRTable)
        If (initTable = true) Then
            If (Not (Me._reviewTable) Is Nothing) Then
                Me._reviewTable.InitializeColumns
            End If
        End If
        Me._accountTable = CType(MyBase.Tables(StringTable.GetString(1992210261)),AccountTable)
        If (initTable = true) Then
            If (Not (Me._accountTable) Is Nothing) Then
                Me._accountTable.InitializeColumns
            End If
        End If
        Me._addressTable = CType(MyBase.Tables(StringTable.GetString(1992164346)),AddressTable)
        If (initTable = true) Then
            If (Not (Me._addressTable) Is Nothing) Then
                Me._addressTable.InitializeColumns
            End If
        End If
        Me._messageTable = CType(MyBase.Tables(StringTable.GetString(1992178571)),ActiveTradeTable)
        If (initTable = true) Then
            If (Not (Me._messageTable) Is Nothing) Then
                Me._messageTable.InitColumns
            End If
        End If
        Me._noticeTable = CType(MyBase.Tables(StringTable.GetString(1992208190)),DGV2DataTable)
        If (initTable = true) Then
            If (Not (Me._noticeTable) Is Nothing) Then
                Me._noticeTable.InitVars
            End If
        End If
        Me._feedbackTable = CType(MyBase.Tables(StringTable.GetString(1992222886)),FeedbackTable)
        If (initTable = true) Then
            If (Not (Me._feedbackTable) Is Nothing) Then
                Me._feedbackTable.InitVars
            End If
        End If
        Me._reportTable = CType(MyBase.Tables(StringTable.GetString(1992195482)),CompletedNaviCDataTable)
        If (initTable = true) Then
            If (Not (Me._reportTable) Is Nothing) Then
                Me._reportTable.InitVars
            End If
        End If
        Me._sessionTable = CType(MyBase.Tables(StringTable.GetString(1992193850)),CompletionNaviDTable)
        If (initTable = true) Then
            If (Not (Me._sessionTable) Is Nothing) Then
                Me._sessionTable.InitColumns
            End If
        End If
        Me._logTable = CType(MyBase.Tables(StringTable.GetString(1992180058)),CompletedNaviTable)
        If (initTable = true) Then
            If (Not (Me._logTable) Is Nothing) Then
                Me._logTable.InitVars
            End If
        End If
        Me._returnTable = CType(MyBase.Tables(StringTable.GetString(1992219753)),ColumnIndexes)
        If (initTable = true) Then
            If (Not (Me._returnTable) Is Nothing) Then
                Me._returnTable.InitializeColumnRefs
            End If
        End If
        Me._refundTable = CType(MyBase.Tables(StringTable.GetString(1992173771)),NaviDTable)
        If (initTable = true) Then
            If (Not (Me._refundTable) Is Nothing) Then
                Me._refundTable.InitColumns
            End If
        End If
        Me._invoiceTable = CType(MyBase.Tables(StringTable.GetString(1992172139)),InvoiceTable)
        If (initTable = true) Then
            If (Not (Me._invoiceTable) Is Nothing) Then
                Me._invoiceTable.InitColumns
            End If
        End If
        Me._couponTable = CType(MyBase.Tables(StringTable.GetString(1992186618)),CouponTable)
        If (initTable = true) Then
            If (Not (Me._couponTable) Is Nothing) Then
                Me._couponTable.InitVars
            End If
        End If
        Me._discountTable = CType(MyBase.Tables(StringTable.GetString(1992186839)),Template2DataTable)
        If (initTable = true) Then
            If (Not (Me._discountTable) Is Nothing) Then
                Me._discountTable.InitializeColumns
            End If
        End If
        Me._tagTable = CType(MyBase.Tables(StringTable.GetString(1992186941)),Table25)
        If (initTable = true) Then
            If (Not (Me._tagTable) Is Nothing) Then
                Me._tagTable.InitVars
            End If
        End If
        Me._profileTable = CType(MyBase.Tables(StringTable.GetString(1992187163)),ProfileTable)
        If (initTable = true) Then
            If (Not (Me._profileTable) Is Nothing) Then
                Me._profileTable.InitVars
            End If
        End If
        Me._watchTable = CType(MyBase.Tables(StringTable.GetString(1992187489)),BoardTable)
        If (initTable = true) Then
            If (Not (Me._watchTable) Is Nothing) Then
                Me._watchTable.InitVars
            End If
        End If
        Me._alertTable = CType(MyBase.Tables(StringTable.GetString(1992273201)),AlertTable)
        If (initTable = true) Then
            If (Not (Me._alertTable) Is Nothing) Then
                Me._alertTable.InitColumns
            End If
        End If
        Me._questionTable = CType(MyBase.Tables(StringTable.GetString(1992272081)),ShippingOptionDataTable)
        If (initTable = true) Then
            If (Not (Me._questionTable) Is Nothing) Then
                Me._questionTable.InitVars
            End If
        End If
        Me._answerTable = CType(MyBase.Tables(StringTable.GetString(1992273110)),ShippingTypeTable)
        If (initTable = true) Then
            If (Not (Me._answerTable) Is Nothing) Then
                Me._answerTable.BindColumns
            End If
        End If
        Me._voteTable = CType(MyBase.Tables(StringTable.GetString(1992222454)),OptionTable)
        If (initTable = true) Then
            If (Not (Me._voteTable) Is Nothing) Then
                Me._voteTable.InitVars
            End If
        End If
        Me._contractTable = CType(MyBase.Tables(StringTable.GetString(1992198222)),From8statesDataTable)
        If (initTable = true) Then
            If (Not (Me._contractTable) Is Nothing) Then
                Me._contractTable.InitColumns
            End If
        End If
        Me._transferTable = CType(MyBase.Tables(StringTable.GetString(1992226057)),OtherSettingsTable)
        If (initTable = true) Then
            If (Not (Me._transferTable) Is Nothing) Then
                Me._transferTable.InitColumns
            End If
        End If
        Me._settingTable = CType(MyBase.Tables(StringTable.GetString(1992219502)),PrintListDataTable)
        If (initTable = true) Then
            If (Not (Me._settingTable) Is Nothing) Then
                Me._settingTable.InitializeColumns
            End If
        End If
        Me._currencyTable = CType(MyBase.Tables(StringTable.GetString(1992215609)),CurrencyTable)
        If (initTable = true) Then
            If (Not (Me._currencyTable) Is Nothing) Then
                Me._currencyTable.InitVars
            End If
        End If
        Me._regionTable = CType(MyBase.Tables(StringTable.GetString(1992179142)),ColumnOrdinals)
        If (initTable = true) Then
            If (Not (Me._regionTable) Is Nothing) Then
                Me._regionTable.InitColumns
            End If
        End If
        Me._countryTable = CType(MyBase.Tables(StringTable.GetString(1992189398)),CompletedDataOutputDataTable)
        If (initTable = true) Then
            If (Not (Me._countryTable) Is Nothing) Then
                Me._countryTable.InitVars
            End If
        End If
        Me._scheduleTable = CType(MyBase.Tables(StringTable.GetString(1992226641)),ListingDataTable)
        If (initTable = true) Then
            If (Not (Me._scheduleTable) Is Nothing) Then
                Me._scheduleTable.InitVars
            End If
        End If
        Me._bannerTable = CType(MyBase.Tables(StringTable.GetString(1992185761)),ShippingOption2DataTable)
        If (initTable = true) Then
            If (Not (Me._bannerTable) Is Nothing) Then
                Me._bannerTable.InitializeColumns
            End If
        End If
        Me._promotionTable = CType(MyBase.Tables(StringTable.GetString(1992189001)),AccountRegistrationTable)
        If (initTable = true) Then
            If (Not (Me._promotionTable) Is Nothing) Then
                Me._promotionTable.InitColumnReferences
            End If
        End If
        Me._exportTable = CType(MyBase.Tables(StringTable.GetString(1992213820)),PrintLabelDataTable)
        If (initTable = true) Then
            If (Not (Me._exportTable) Is Nothing) Then
                Me._exportTable.InitColumns
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = StringTable.GetString(1992270649)
        Me.Prefix = String.Empty
        Me.Namespace = StringTable.GetString(1992270787)
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me._auctionTable = New DGV1DataTable()
        MyBase.Tables.Add(Me._auctionTable)
        Me._bidTable = New DGVsortDataTable()
        MyBase.Tables.Add(Me._bidTable)
        Me._buyerTable = New UserInfoDataTable()
        MyBase.Tables.Add(Me._buyerTable)
        Me._sellerTable = New UserItemSetDataTable()
        MyBase.Tables.Add(Me._sellerTable)
        Me._itemTable = New ItemTable()
        MyBase.Tables.Add(Me._itemTable)
        Me._categoryTable = New CategoryTable()
        MyBase.Tables.Add(Me._categoryTable)
        Me._imageTable = New ImageTable()
        MyBase.Tables.Add(Me._imageTable)
        Me._orderTable = New OrderTable()
        MyBase.Tables.Add(Me._orderTable)
        Me._paymentTable = New AcquisitionToolCTable()
        MyBase.Tables.Add(Me._paymentTable)
        Me._shippingTable = New AcquisitionToolFTable()
        MyBase.Tables.Add(Me._shippingTable)
        Me._reviewTable = New AcquisitionToolRTable()
        MyBase.Tables.Add(Me._reviewTable)
        Me._accountTable = New AccountTable()
        MyBase.Tables.Add(Me._accountTable)
        Me._addressTable = New AddressTable()
        MyBase.Tables.Add(Me._addressTable)
        Me._messageTable = New ActiveTradeTable()
        MyBase.Tables.Add(Me._messageTable)
        Me._noticeTable = New DGV2DataTable()
        MyBase.Tables.Add(Me._noticeTable)
        Me._feedbackTable = New FeedbackTable()
        MyBase.Tables.Add(Me._feedbackTable)
        Me._reportTable = New CompletedNaviCDataTable()
        MyBase.Tables.Add(Me._reportTable)
        Me._sessionTable = New CompletionNaviDTable()
        MyBase.Tables.Add(Me._sessionTable)
        Me._logTable = New CompletedNaviTable()
        MyBase.Tables.Add(Me._logTable)
        Me._returnTable = New ColumnIndexes()
        MyBase.Tables.Add(Me._returnTable)
        Me._refundTable = New NaviDTable()
        MyBase.Tables.Add(Me._refundTable)
        Me._invoiceTable = New InvoiceTable()
        MyBase.Tables.Add(Me._invoiceTable)
        Me._couponTable = New CouponTable()
        MyBase.Tables.Add(Me._couponTable)
        Me._discountTable = New Template2DataTable()
        MyBase.Tables.Add(Me._discountTable)
        Me._tagTable = New Table25()
        MyBase.Tables.Add(Me._tagTable)
        Me._profileTable = New ProfileTable()
        MyBase.Tables.Add(Me._profileTable)
        Me._watchTable = New BoardTable()
        MyBase.Tables.Add(Me._watchTable)
        Me._alertTable = New AlertTable()
        MyBase.Tables.Add(Me._alertTable)
        Me._questionTable = New ShippingOptionDataTable()
        MyBase.Tables.Add(Me._questionTable)
        Me._answerTable = New ShippingTypeTable()
        MyBase.Tables.Add(Me._answerTable)
        Me._voteTable = New OptionTable()
        MyBase.Tables.Add(Me._voteTable)
        Me._contractTable = New From8statesDataTable()
        MyBase.Tables.Add(Me._contractTable)
        Me._transferTable = New OtherSettingsTable()
        MyBase.Tables.Add(Me._transferTable)
        Me._settingTable = New PrintListDataTable()
        MyBase.Tables.Add(Me._settingTable)
        Me._currencyTable = New CurrencyTable()
        MyBase.Tables.Add(Me._currencyTable)
        Me._regionTable = New ColumnOrdinals()
        MyBase.Tables.Add(Me._regionTable)
        Me._countryTable = New CompletedDataOutputDataTable()
        MyBase.Tables.Add(Me._countryTable)
        Me._scheduleTable = New ListingDataTable()
        MyBase.Tables.Add(Me._scheduleTable)
        Me._bannerTable = New ShippingOption2DataTable()
        MyBase.Tables.Add(Me._bannerTable)
        Me._promotionTable = New AccountRegistrationTable()
        MyBase.Tables.Add(Me._promotionTable)
        Me._exportTable = New PrintLabelDataTable()
        MyBase.Tables.Add(Me._exportTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation01() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation02() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation03() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation04() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation05() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation06() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation07() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation08() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation09() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation10() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation11() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation12() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation13() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation14() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation15() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation16() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation17() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation18() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation19() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation20() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation21() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation22() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation23() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation24() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation25() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation26() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation27() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelation28() As Boolean
        Return false
    End Function
    
End Class
