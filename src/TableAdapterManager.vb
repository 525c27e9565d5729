<Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
Partial Public NotInheritable Class TableAdapterManager
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Each slot holds at most one adapter, and any slot may remain Nothing.
    ''' </summary>
    Private _slotOne As TableAdapterOne
    
    Private _slotTwo As Dgv1TableAdapter
    
    Private _slotThree As AppConfig
    
    Private _slotFour As UserInfoTableAdapter
    
    Private _slotFive As GarvetecDatasTableAdapter18
    
    Private _slotSix As DataSetTableAdapter
    
    Private _slotSeven As BuyerRecord
    
    Private _slotEight As GarvetecDatasTableAdapter16
    
    Private _slotNine As TableAdapter
    
    Private _slotTen As GarvetecDatasTableAdapter20
    
    Private _slotEleven As GarvetecDatasTableAdapter17
    
    Private _slotTwelve As GarvetecDatasTableAdapter21
    
    Private _slotThirteen As OleDbAuxTableAdapter
    
    Private _slotFourteen As RecordTableAdapter2
    
    Private _slotFifteen As OleDbTableAdapter3
    
    Private _slotSixteen As RecordSet02
    
    Private _slotSeventeen As GarvetecDatasTableAdapter19
    
    Private _slotEighteen As GarvetecDatasTableAdapter23
    
    Private _slotNineteen As GarvetecDatasTableAdapter
    
    Private _slotTwenty As GarvetecDatasTableAdapter4
    
    Private _slotTwentyOne As OleDbTableAdapter
    
    Private _slotTwentyTwo As GarvetecDatasTableAdapter6
    
    Private _slotTwentyThree As GarvetecDatasTableAdapter15
    
    Private _slotTwentyFour As GarvetecDatasTableAdapter2
    
    Private _slotTwentyFive As GarvetecDatasTableAdapter5
    
    Private _slotTwentySix As GarvetecDatasTableAdapter7
    
    Private _slotTwentySeven As GarvetecDatasTableAdapter8
    
    Private _slotTwentyEight As GarvetecDatasTableAdapter9
    
    Private _slotTwentyNine As GarvetecDatasTableAdapter14
    
    Private _slotThirty As GarvetecDatasTableAdapter11
    
    Private _slotThirtyOne As GarvetecDatasTableAdapter13
    
    Private _slotThirtyTwo As OptionTableAdapter
    
    Private _slotThirtyThree As OleDbTableAdapter2
    
    Private _slotThirtyFour As ItemTableAdapter
    
    Private _slotThirtyFive As GarvetecDatasTableAdapter3
    
    Private _slotThirtySix As RecordTableAdapter
    
    Private _slotThirtySeven As GarvetecDatasTableAdapter10
    
    Private _slotThirtyEight As GiTableAdapter
    
    Private _slotThirtyNine As FifthRecord
    
    Private _slotForty As GarvetecDatasTableAdapter12
    
    Private _slotFortyOne As GarvetecDatasTableAdapter22
    
    Private _slotFortyTwo As GarvetecDataTableAdapter
    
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
        MyBase.New
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Private NotInheritable Class RelationRowComparer
        Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)
        
        Private _relation As Global.System.Data.DataRelation
        
        Private _sortDirection As Integer
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal relation As Global.System.Data.DataRelation, ByVal descending As Boolean)
            MyBase.New
            ' The relation is stored exactly as passed, with no check for Nothing.
            Me._relation = relation
            If descending Then
                ' Descending stores -1 and ascending stores 1. These are the only two values this
                ' field is ever given, and only here in the constructor.
                Me._sortDirection = -1
            Else
                Me._sortDirection = 1
            End If
        End Sub
        
    End Class
    
End Class
