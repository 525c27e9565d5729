' Form that declares binding sources and table adapters for trade and tool data, plus private
' state for paging, selection and search. On load it fills eight tables of one shared dataset
' through their adapters, and on disposal it releases its component container before the base
' form's own cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。

    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ActiveTradeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ActiveTradeTableAdapter As OleDbTableAdapter3
    Friend WithEvents ToolAcquisitionCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolAcquisitionCTableAdapter As AcquireToolCTableAdapter
    Friend WithEvents ToolAcquisitionFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolAcquisitionFTableAdapter As AcquireToolFTableAdapter
    Friend WithEvents ToolAcquisitionRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolAcquisitionRTableAdapter As AcquireToolRTableAdapter

    ''' <summary>
    ''' These fields are typed Object, so the Integer 0 and String.Empty set here are boxed until
    ''' other values are assigned.
    ''' </summary>
    Private _pageContent As String
    Private _selectedIndex As Integer = 0
    Private _lastSelectedItem As Object
    Private _pageIndex As Integer = 0
    Private _pageCount As Integer = 0
    Private _rowCount As Integer = 0
    Private _searchText As Object = String.Empty
    Private _firstValue As Object
    Private _secondValue As Object
    Private _thirdValue As Object
    Private _fourthValue As Object
    Private _detailRowIndex As Object
    Private _itemRowIndex As Object
    Private _seventhValue As Object
    Private _lastIndex As Object = 0
    Private _inputValue As Object = String.Empty

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' RunScan finds the trade's stored messages, and ApplyListingChanges its markers and row,
        ' in these tables; HandleFormClosing writes the navi tables back.
        Me.TradeNavCTableAdapter.Fill(Me.GarvetecDatasDataSet.GetReturnTable())
        ' Each Fill runs in turn inside Load, so an exception from any adapter skips every later
        ' Fill and leaves those tables empty.
        Me.TradeNavDTableAdapter.Fill(Me.GarvetecDatasDataSet.GetRefundTable())
        ' Some adapters load through numbered fill methods instead of Fill, but each still fills
        ' the dataset table passed to it.
        Me.TradeNavMTableAdapter.Fill13(Me.GarvetecDatasDataSet.GetInvoiceTable())
        Me.InProgressTableAdapter.Fill(Me.GarvetecDatasDataSet.GetMessageTable())
        Me.ToolCTableAdapter.Fill18(Me.GarvetecDatasDataSet.GetPaymentTable())
        Me.ToolFTableAdapter.Fill16(Me.GarvetecDatasDataSet.GetShippingTable())
        Me.ToolRTableAdapter.Fill19(Me.GarvetecDatasDataSet.GetReviewTable())
        Me.UserItemSetTableAdapter.Fill(Me.GarvetecDatasDataSet.GetSellerTable())
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, this call comes from finalization and the managed
            ' components must not be touched; _components is Nothing when no component was ever
            ' created.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' Being in Finally, the base form is disposed even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
