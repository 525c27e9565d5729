<Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
Partial Public NotInheritable Class TableAdapterManager
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Each slot holds at most one adapter, and any slot may remain Nothing.
    ''' </summary>
    Private _slotOne As UpdateOrderOption
    
    ''' <summary>
    ''' Within this file each slot field is read and written only by the one public property that
    ''' wraps it, and no slot is created, disposed or checked here.
    ''' </summary>
    Private _slotTwo As Dgv1TableAdapter
    
    ''' <summary>
    ''' This slot has type AppConfig and is exposed under the property name DGVsortTableAdapter, so
    ''' code that uses that property receives an AppConfig reference.
    ''' </summary>
    Private _slotThree As AppConfig
    
    Private _slotFour As UserInfoTableAdapter
    
    Private _slotFive As UserItemSetTableAdapter
    
    Private _slotSix As WebOrgSetTableAdapter
    
    Private _slotSeven As UserSetC1TableAdapter
    
    Private _slotEight As UserSetC2TableAdapter
    
    Private _slotNine As UserSetC3TableAdapter
    
    Private _slotTen As AcquireToolCTableAdapter
    
    Private _slotEleven As AcquireToolFTableAdapter
    
    Private _slotTwelve As AcquireToolRTableAdapter
    
    Private _slotThirteen As OleDbAuxTableAdapter
    
    ''' <summary>
    ''' RecordTableAdapter2 here and RecordTableAdapter in _slotThirtySix are distinct types held in
    ''' separate slots; setting one never changes the other.
    ''' </summary>
    Private _slotFourteen As RecordTableAdapter2
    
    Private _slotFifteen As OleDbTableAdapter3
    
    ''' <summary>
    ''' This slot has type RecordSet02 and is exposed through the DGV2TableAdapter property.
    ''' </summary>
    Private _slotSixteen As RecordSet02
    
    Private _slotSeventeen As UserSetC4TableAdapter
    
    Private _slotEighteen As GarvetecDatasTableAdapter23
    
    ''' <summary>
    ''' The plain GarvetecDatasTableAdapter type and its numbered forms (23, 4, 15, 9, 3 and 12)
    ''' fill seven separate slots, each with its own property.
    ''' </summary>
    Private _slotNineteen As GarvetecDatasTableAdapter
    
    Private _slotTwenty As GarvetecDatasTableAdapter4
    
    Private _slotTwentyOne As TradeNavCTableAdapter
    
    Private _slotTwentyTwo As TradeNavDTableAdapter
    
    Private _slotTwentyThree As GarvetecDatasTableAdapter15
    
    Private _slotTwentyFour As FixedPhrase1TableAdapter
    
    Private _slotTwentyFive As FixedPhrase2TableAdapter
    
    Private _slotTwentySix As FixedPhrase3TableAdapter
    
    Private _slotTwentySeven As FixedPhrase4TableAdapter
    
    Private _slotTwentyEight As GarvetecDatasTableAdapter9
    
    Private _slotTwentyNine As ReviewTextTableAdapter
    
    Private _slotThirty As ShippingOptionTableAdapter
    
    Private _slotThirtyOne As ShipmentTypeTableAdapter
    
    Private _slotThirtyTwo As OptionTableAdapter
    
    Private _slotThirtyThree As OleDbTableAdapter2
    
    Private _slotThirtyFour As OtherSettingsTableAdapter
    
    Private _slotThirtyFive As GarvetecDatasTableAdapter3
    
    Private _slotThirtySix As RecordTableAdapter
    
    Private _slotThirtySeven As TimeSpecTableAdapter
    
    Private _slotThirtyEight As GiTableAdapter
    
    ''' <summary>
    ''' This slot has type FifthRecord and is exposed through the 出品中TableAdapter property.
    ''' </summary>
    Private _slotThirtyNine As FifthRecord
    
    Private _slotForty As GarvetecDatasTableAdapter12
    
    Private _slotFortyOne As AccountRegistrationTableAdapter
    
    Private _slotFortyTwo As PrintLabelTableAdapter
    
    ''' <summary>
    ''' Unlike the table adapters, whose constructors set ClearBeforeFill to True, this flag is
    ''' never assigned here, so it starts at the Boolean default of False.
    ''' </summary>
    Private _clearBeforeFill As Boolean
    
    ''' <summary>
    ''' This is the one shared connection. It is typed as IDbConnection rather than OleDbConnection,
    ''' and it stays Nothing until it is assigned from outside.
    ''' </summary>
    Private _connection As Global.System.Data.IDbConnection
    
    ''' <summary>
    ''' The constructor only calls the base, so all forty-two adapter slots and the connection start
    ''' as Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' The base constructor is the parameterless Component one, so the new manager starts with
        ' no container or site of its own; nothing here creates adapters or a connection.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' No code here assigns this flag, so it starts at the Boolean default of False and changes
    ''' only through BackupDataSetBeforeUpdate.
    ''' </summary>
    Private _backupDataSetBeforeUpdate As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property UpdateOrder() As UpdateOrderOption
        Get
            ' UpdateOrder is stored in _slotOne. Nothing assigns that field during construction,
            ' so a new manager returns 0, which is InsertUpdateDelete, until a caller sets it.
            Return Me._slotOne
        End Get
        Set
            ' The setter stores the value as given. VB does not range-check enum values, so
            ' CType(5, UpdateOrderOption) is kept as 5 even though only 0 and 1 are named.
            Me._slotOne = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property DGV1TableAdapter() As Dgv1TableAdapter
        Get
            ' No adapter is created on demand, so this getter returns Nothing until a caller
            ' assigns the property.
            Return Me._slotTwo
        End Get
        Set
            ' Assignment only replaces the reference. The adapter held before is not disposed,
            ' closed or otherwise touched, and Nothing is accepted to empty the slot.
            Me._slotTwo = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property DGVsortTableAdapter() As AppConfig
        Get
            ' The name and the type differ here: DGVsortTableAdapter reads and writes _slotThree,
            ' whose type is AppConfig.
            Return Me._slotThree
        End Get
        Set
            Me._slotThree = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property UserInfoTableAdapter() As UserInfoTableAdapter
        Get
            Return Me._slotFour
        End Get
        Set
            Me._slotFour = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property User項目SetTableAdapter() As UserItemSetTableAdapter
        Get
            ' User項目SetTableAdapter uses _slotFive. The C1, C2 and C3 variants use slots seven,
            ' eight and nine, while C4 sits apart in _slotSeventeen.
            Return Me._slotFive
        End Get
        Set
            Me._slotFive = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property webORGsetTableAdapter() As WebOrgSetTableAdapter
        Get
            Return Me._slotSix
        End Get
        Set
            Me._slotSix = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property User項目SetC1TableAdapter() As UserSetC1TableAdapter
        Get
            Return Me._slotSeven
        End Get
        Set
            Me._slotSeven = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property User項目SetC2TableAdapter() As UserSetC2TableAdapter
        Get
            Return Me._slotEight
        End Get
        Set
            Me._slotEight = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property User項目SetC3TableAdapter() As UserSetC3TableAdapter
        Get
            Return Me._slotNine
        End Get
        Set
            Me._slotNine = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 取得ツールCTableAdapter() As AcquireToolCTableAdapter
        Get
            ' The three 取得ツール properties C, F and R map in that order to _slotTen, _slotEleven and
            ' _slotTwelve, each with its own adapter type.
            Return Me._slotTen
        End Get
        Set
            Me._slotTen = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 取得ツールFTableAdapter() As AcquireToolFTableAdapter
        Get
            Return Me._slotEleven
        End Get
        Set
            Me._slotEleven = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 取得ツールRTableAdapter() As AcquireToolRTableAdapter
        Get
            Return Me._slotTwelve
        End Get
        Set
            Me._slotTwelve = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property Form2CHKTableAdapter() As OleDbAuxTableAdapter
        Get
            ' Form2CHKTableAdapter hands back the OleDbAuxTableAdapter held in _slotThirteen.
            Return Me._slotThirteen
        End Get
        Set
            Me._slotThirteen = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 取引完了TableAdapter() As RecordTableAdapter2
        Get
            ' 取引完了TableAdapter is typed RecordTableAdapter2. The next property, 取引中TableAdapter,
            ' is typed OleDbTableAdapter3, so the two are not interchangeable.
            Return Me._slotFourteen
        End Get
        Set
            Me._slotFourteen = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 取引中TableAdapter() As OleDbTableAdapter3
        Get
            Return Me._slotFifteen
        End Get
        Set
            Me._slotFifteen = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property DGV2TableAdapter() As RecordSet02
        Get
            Return Me._slotSixteen
        End Get
        Set
            Me._slotSixteen = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property User項目SetC4TableAdapter() As UserSetC4TableAdapter
        Get
            ' The C4 variant is stored in _slotSeventeen rather than next to C1 to C3, so adding
            ' or reordering slots must keep this mapping intact.
            Return Me._slotSeventeen
        End Get
        Set
            Me._slotSeventeen = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 完了ナビCTableAdapter() As GarvetecDatasTableAdapter23
        Get
            ' The 完了ナビ properties C, D and M use GarvetecDatasTableAdapter23,
            ' GarvetecDatasTableAdapter and GarvetecDatasTableAdapter4 in that order.
            Return Me._slotEighteen
        End Get
        Set
            Me._slotEighteen = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 完了ナビDTableAdapter() As GarvetecDatasTableAdapter
        Get
            Return Me._slotNineteen
        End Get
        Set
            Me._slotNineteen = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 完了ナビMTableAdapter() As GarvetecDatasTableAdapter4
        Get
            Return Me._slotTwenty
        End Get
        Set
            Me._slotTwenty = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 取引ナビCTableAdapter() As TradeNavCTableAdapter
        Get
            ' 取引ナビC and 取引ナビD have their own TradeNav adapter types, while 取引ナビM in
            ' _slotTwentyThree uses GarvetecDatasTableAdapter15.
            Return Me._slotTwentyOne
        End Get
        Set
            Me._slotTwentyOne = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 取引ナビDTableAdapter() As TradeNavDTableAdapter
        Get
            Return Me._slotTwentyTwo
        End Get
        Set
            Me._slotTwentyTwo = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 取引ナビMTableAdapter() As GarvetecDatasTableAdapter15
        Get
            Return Me._slotTwentyThree
        End Get
        Set
            Me._slotTwentyThree = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 定型文1TableAdapter() As FixedPhrase1TableAdapter
        Get
            ' The four 定型文 properties, numbered 1 to 4, map in order to slots twenty-four through
            ' twenty-seven and to FixedPhrase1 through FixedPhrase4.
            Return Me._slotTwentyFour
        End Get
        Set
            Me._slotTwentyFour = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 定型文2TableAdapter() As FixedPhrase2TableAdapter
        Get
            Return Me._slotTwentyFive
        End Get
        Set
            Me._slotTwentyFive = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 定型文3TableAdapter() As FixedPhrase3TableAdapter
        Get
            Return Me._slotTwentySix
        End Get
        Set
            Me._slotTwentySix = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 定型文4TableAdapter() As FixedPhrase4TableAdapter
        Get
            Return Me._slotTwentySeven
        End Get
        Set
            Me._slotTwentySeven = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 掲示板TableAdapter() As GarvetecDatasTableAdapter9
        Get
            ' 掲示板TableAdapter is typed GarvetecDatasTableAdapter9 and held in _slotTwentyEight.
            Return Me._slotTwentyEight
        End Get
        Set
            Me._slotTwentyEight = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 評価文TableAdapter() As ReviewTextTableAdapter
        Get
            Return Me._slotTwentyNine
        End Get
        Set
            Me._slotTwentyNine = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 発送OptionTableAdapter() As ShippingOptionTableAdapter
        Get
            ' 発送OptionTableAdapter is typed ShippingOptionTableAdapter. 発送Option2TableAdapter,
            ' further down, is typed GarvetecDatasTableAdapter12, so the two cannot stand in for
            ' each other.
            Return Me._slotThirty
        End Get
        Set
            Me._slotThirty = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 発送種類TableAdapter() As ShipmentTypeTableAdapter
        Get
            Return Me._slotThirtyOne
        End Get
        Set
            Me._slotThirtyOne = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property オプションTableAdapter() As OptionTableAdapter
        Get
            Return Me._slotThirtyTwo
        End Get
        Set
            Me._slotThirtyTwo = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property From8statesTableAdapter() As OleDbTableAdapter2
        Get
            ' From8statesTableAdapter returns the OleDbTableAdapter2 held in _slotThirtyThree.
            Return Me._slotThirtyThree
        End Get
        Set
            Me._slotThirtyThree = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property その他設定TableAdapter() As OtherSettingsTableAdapter
        Get
            Return Me._slotThirtyFour
        End Get
        Set
            Me._slotThirtyFour = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 印刷リストTableAdapter() As GarvetecDatasTableAdapter3
        Get
            ' 印刷リストTableAdapter uses GarvetecDatasTableAdapter3. 印刷ラベルTableAdapter in the last
            ' slot uses PrintLabelTableAdapter.
            Return Me._slotThirtyFive
        End Get
        Set
            Me._slotThirtyFive = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 出品中データー出力TableAdapter() As RecordTableAdapter
        Get
            ' 出品中データー出力TableAdapter is typed RecordTableAdapter. Its counterpart
            ' 完了データー出力TableAdapter is typed GiTableAdapter.
            Return Me._slotThirtySix
        End Get
        Set
            Me._slotThirtySix = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 時間指定TableAdapter() As TimeSpecTableAdapter
        Get
            Return Me._slotThirtySeven
        End Get
        Set
            Me._slotThirtySeven = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 完了データー出力TableAdapter() As GiTableAdapter
        Get
            Return Me._slotThirtyEight
        End Get
        Set
            Me._slotThirtyEight = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 出品中TableAdapter() As FifthRecord
        Get
            ' 出品中TableAdapter returns the FifthRecord held in _slotThirtyNine, which is Nothing
            ' until assigned.
            Return Me._slotThirtyNine
        End Get
        Set
            Me._slotThirtyNine = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 発送Option2TableAdapter() As GarvetecDatasTableAdapter12
        Get
            ' Of the seven slots typed GarvetecDatasTableAdapter or one of its numbered forms,
            ' this is the last.
            Return Me._slotForty
        End Get
        Set
            Me._slotForty = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 口座登録TableAdapter() As AccountRegistrationTableAdapter
        Get
            Return Me._slotFortyOne
        End Get
        Set
            Me._slotFortyOne = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property 印刷ラベルTableAdapter() As PrintLabelTableAdapter
        Get
            ' _slotFortyTwo is the final adapter slot. Reading it before assignment yields
            ' Nothing, like every other slot.
            Return Me._slotFortyTwo
        End Get
        Set
            Me._slotFortyTwo = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property BackupDataSetBeforeUpdate() As Boolean
        Get
            ' Until it is set, this returns False, the default of the backing field.
            Return Me._backupDataSetBeforeUpdate
        End Get
        Set
            Me._backupDataSetBeforeUpdate = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property Connection() As Global.System.Data.IDbConnection
        Get
            ' The getter returns only the stored field. It does not look at any adapter's own
            ' connection, so it stays Nothing until assigned.
            Return Me._connection
        End Get
        Set
            ' Any IDbConnection implementation is stored as given. This setter does not open or
            ' close the connection or pass it to any adapter slot.
            Me._connection = value
        End Set
    End Property
    
    '''<summary>
    '''Update Order Option
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Enum UpdateOrderOption
        
        ''' <summary>
        ''' Because this member has the value 0, an UpdateOrderOption field that is never assigned,
        ''' such as _slotOne in a new manager, reads as InsertUpdateDelete.
        ''' </summary>
        InsertUpdateDelete = 0
        
        ''' <summary>
        ''' Only 0 and 1 are named, so any other stored value matches neither member when compared.
        ''' </summary>
        UpdateInsertDelete = 1
    End Enum
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Private NotInheritable Class RelationRowComparer
        Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)
        
        ''' <summary>
        ''' This is set once, in the constructor. GetRoot follows parent links through this relation
        ''' and no other.
        ''' </summary>
        Private _relation As Global.System.Data.DataRelation
        
        ''' <summary>
        ''' After construction this holds either 1 or -1. The two cases differ only in sign.
        ''' </summary>
        Private _sortDirection As Integer
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal relation As Global.System.Data.DataRelation, ByVal descending As Boolean)
            ' The nested comparer inherits directly from Object, so this base call does no setup
            ' of its own.
            MyBase.New
            ' The relation is stored exactly as passed, with no check for Nothing.
            Me._relation = relation
            ' For example, passing True for descending leaves -1 in _sortDirection.
            If descending Then
                ' Descending stores -1 and ascending stores 1. These are the only two values this
                ' field is ever given, and only here in the constructor.
                Me._sortDirection = -1
            Else
                ' New RelationRowComparer(rel, False) takes this branch and keeps 1.
                Me._sortDirection = 1
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function GetRoot(ByVal row As Global.System.Data.DataRow, ByRef distance As Integer) As Global.System.Data.DataRow
            ' The starting row is the first candidate root, so a row with no parent through the
            ' relation is returned as its own root.
            Dim root As Global.System.Data.DataRow = row
            ' Because distance is ByRef, it is reset here, and any value the caller passed in is
            ' overwritten before the walk begins.
            distance = 0
            ' The parent is looked up with DataRowVersion.Default, so the row's default version
            ' decides which key values link it to a parent. A Nothing row fails here with
            ' NullReferenceException.
            Dim parent As Global.System.Data.DataRow = row.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
            ' The walk stops when no parent is found or when the parent is the very row passed in.
            ' A row that is its own parent therefore returns itself with distance 0.
            Do While ((Not (parent) Is Nothing) AndAlso (Not Object.ReferenceEquals(parent, row)))
                ' Each step up the chain adds one, so distance ends as the number of parent links
                ' between the row and the root.
                distance = (distance + 1)
                root = parent
                ' Each pass looks up the next parent with the same relation and row version, so
                ' the whole chain is read the same way.
                parent = parent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
            Loop
            ' Example: row C has parent B, B has parent A, and A has no parent. The loop runs
            ' twice, distance becomes 2, and A is returned.
            Return root
        End Function
        
    End Class
    
End Class
