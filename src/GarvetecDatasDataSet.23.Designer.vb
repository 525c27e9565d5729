Option Strict Off
Option Explicit On

Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class NaviDTable
        Inherits Global.System.Data.TypedTableBase(Of 取引ナビDRow)
        
        Public Function GetColumn27() As Global.System.Data.DataColumn
            Return Me._fieldColumn27
        End Function
        
        Public Function GetColumn28() As Global.System.Data.DataColumn
            Return Me._fieldColumn28
        End Function
        
        Public Function GetColumn29() As Global.System.Data.DataColumn
            Return Me._fieldColumn29
        End Function
        
        Public Function GetColumn30() As Global.System.Data.DataColumn
            Return Me._fieldColumn30
        End Function
        
        Public Function GetColumn31() As Global.System.Data.DataColumn
            Return Me._fieldColumn31
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As 取引ナビDRow
            Return CType(Me.Rows(index),取引ナビDRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChanging(ByVal handler As NaviDRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),NaviDRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChanging(ByVal handler As NaviDRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),NaviDRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChanged(ByVal handler As NaviDRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),NaviDRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChanged(ByVal handler As NaviDRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),NaviDRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeleting(ByVal handler As NaviDRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, handler),NaviDRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeleting(ByVal handler As NaviDRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, handler),NaviDRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeleted(ByVal handler As NaviDRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),NaviDRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeleted(ByVal handler As NaviDRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),NaviDRowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As 取引ナビDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddRowValues( _
                    ByVal id As Integer,  _
                    ByVal field2 As String,  _
                    ByVal field3 As String,  _
                    ByVal field4 As String,  _
                    ByVal field5 As String,  _
                    ByVal field6 As String,  _
                    ByVal field7 As String,  _
                    ByVal field8 As String,  _
                    ByVal field9 As String,  _
                    ByVal field10 As String,  _
                    ByVal field11 As String,  _
                    ByVal field12 As String,  _
                    ByVal field13 As String,  _
                    ByVal field14 As String,  _
                    ByVal field15 As String,  _
                    ByVal field16 As String,  _
                    ByVal field17 As String,  _
                    ByVal field18 As String,  _
                    ByVal field19 As String,  _
                    ByVal field20 As String,  _
                    ByVal field21 As String,  _
                    ByVal field22 As String,  _
                    ByVal field23 As String,  _
                    ByVal field24 As String,  _
                    ByVal field25 As String,  _
                    ByVal field26 As String,  _
                    ByVal field27 As String,  _
                    ByVal field28 As String,  _
                    ByVal field29 As String,  _
                    ByVal field30 As String,  _
                    ByVal field31 As String) As 取引ナビDRow
            Dim newRowItem As 取引ナビDRow = CType(MyBase.NewRow,取引ナビDRow)
            Dim columnValuesArray() As Object = New Object() {id, field2, field3, field4, field5, field6, field7, field8, field9, field10, field11, field12, field13, field14, field15, field16, field17, field18, field19, field20, field21, field22, field23, field24, field25, field26, field27, field28, field29, field30, field31}
            newRowItem.ItemArray = columnValuesArray
            Me.Rows.Add(newRowItem)
            Return newRowItem
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindRowById(ByVal id As Integer) As 取引ナビDRow
            Return CType(Me.Rows.Find(New Object() {id}),取引ナビDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NaviDTable = CType(MyBase.Clone,NaviDTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NaviDTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me._keyColumn = MyBase.Columns(StringTable.GetString(1992206404))
            Me._fieldColumn2 = MyBase.Columns(StringTable.GetString(1992219768))
            Me._fieldColumn3 = MyBase.Columns(StringTable.GetString(1992219760))
            Me._fieldColumn4 = MyBase.Columns(StringTable.GetString(1992219656))
            Me._fieldColumn5 = MyBase.Columns(StringTable.GetString(1992219648))
            Me._fieldColumn6 = MyBase.Columns(StringTable.GetString(1992219672))
            Me._fieldColumn7 = MyBase.Columns(StringTable.GetString(1992219664))
            Me._fieldColumn8 = MyBase.Columns(StringTable.GetString(1992219688))
            Me._fieldColumn9 = MyBase.Columns(StringTable.GetString(1992219680))
            Me._fieldColumn10 = MyBase.Columns(StringTable.GetString(1992219704))
            Me._fieldColumn11 = MyBase.Columns(StringTable.GetString(1992219696))
            Me._fieldColumn12 = MyBase.Columns(StringTable.GetString(1992219855))
            Me._fieldColumn13 = MyBase.Columns(StringTable.GetString(1992219846))
            Me._fieldColumn14 = MyBase.Columns(StringTable.GetString(1992219869))
            Me._fieldColumn15 = MyBase.Columns(StringTable.GetString(1992219860))
            Me._fieldColumn16 = MyBase.Columns(StringTable.GetString(1992219875))
            Me._fieldColumn17 = MyBase.Columns(StringTable.GetString(1992219898))
            Me._fieldColumn18 = MyBase.Columns(StringTable.GetString(1992219889))
            Me._fieldColumn19 = MyBase.Columns(StringTable.GetString(1992219784))
            Me._fieldColumn20 = MyBase.Columns(StringTable.GetString(1992219783))
            Me._fieldColumn21 = MyBase.Columns(StringTable.GetString(1992219806))
            Me._fieldColumn22 = MyBase.Columns(StringTable.GetString(1992219797))
            Me._fieldColumn23 = MyBase.Columns(StringTable.GetString(1992219820))
            Me._fieldColumn24 = MyBase.Columns(StringTable.GetString(1992219835))
            Me._fieldColumn25 = MyBase.Columns(StringTable.GetString(1992219826))
            Me._fieldColumn26 = MyBase.Columns(StringTable.GetString(1992219977))
            Me._fieldColumn27 = MyBase.Columns(StringTable.GetString(1992219968))
            Me._fieldColumn28 = MyBase.Columns(StringTable.GetString(1992219999))
            Me._fieldColumn29 = MyBase.Columns(StringTable.GetString(1992219990))
            Me._fieldColumn30 = MyBase.Columns(StringTable.GetString(1992220013))
            Me._fieldColumn31 = MyBase.Columns(StringTable.GetString(1992220004))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            Me._keyColumn = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._keyColumn)
            Me._fieldColumn2 = New Global.System.Data.DataColumn(StringTable.GetString(1992219768), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn2.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220019))
            Me._fieldColumn2.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219768))
            MyBase.Columns.Add(Me._fieldColumn2)
            Me._fieldColumn3 = New Global.System.Data.DataColumn(StringTable.GetString(1992219760), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn3.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219917))
            Me._fieldColumn3.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219760))
            MyBase.Columns.Add(Me._fieldColumn3)
            Me._fieldColumn4 = New Global.System.Data.DataColumn(StringTable.GetString(1992219656), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn4.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219935))
            Me._fieldColumn4.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219656))
            MyBase.Columns.Add(Me._fieldColumn4)
            Me._fieldColumn5 = New Global.System.Data.DataColumn(StringTable.GetString(1992219648), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn5.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219945))
            Me._fieldColumn5.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219648))
            MyBase.Columns.Add(Me._fieldColumn5)
            Me._fieldColumn6 = New Global.System.Data.DataColumn(StringTable.GetString(1992219672), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn6.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219963))
            Me._fieldColumn6.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219672))
            MyBase.Columns.Add(Me._fieldColumn6)
            Me._fieldColumn7 = New Global.System.Data.DataColumn(StringTable.GetString(1992219664), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn7.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219957))
            Me._fieldColumn7.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219664))
            MyBase.Columns.Add(Me._fieldColumn7)
            Me._fieldColumn8 = New Global.System.Data.DataColumn(StringTable.GetString(1992219688), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn8.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220103))
            Me._fieldColumn8.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219688))
            MyBase.Columns.Add(Me._fieldColumn8)
            Me._fieldColumn9 = New Global.System.Data.DataColumn(StringTable.GetString(1992219680), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn9.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220113))
            Me._fieldColumn9.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219680))
            MyBase.Columns.Add(Me._fieldColumn9)
            Me._fieldColumn10 = New Global.System.Data.DataColumn(StringTable.GetString(1992219704), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn10.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220131))
            Me._fieldColumn10.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219704))
            MyBase.Columns.Add(Me._fieldColumn10)
            Me._fieldColumn11 = New Global.System.Data.DataColumn(StringTable.GetString(1992219696), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn11.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220157))
            Me._fieldColumn11.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219696))
            MyBase.Columns.Add(Me._fieldColumn11)
            Me._fieldColumn12 = New Global.System.Data.DataColumn(StringTable.GetString(1992219855), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn12.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220046))
            Me._fieldColumn12.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219855))
            MyBase.Columns.Add(Me._fieldColumn12)
            Me._fieldColumn13 = New Global.System.Data.DataColumn(StringTable.GetString(1992219846), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn13.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220063))
            Me._fieldColumn13.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219846))
            MyBase.Columns.Add(Me._fieldColumn13)
            Me._fieldColumn14 = New Global.System.Data.DataColumn(StringTable.GetString(1992219869), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn14.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220072))
            Me._fieldColumn14.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219869))
            MyBase.Columns.Add(Me._fieldColumn14)
            Me._fieldColumn15 = New Global.System.Data.DataColumn(StringTable.GetString(1992219860), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn15.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220089))
            Me._fieldColumn15.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219860))
            MyBase.Columns.Add(Me._fieldColumn15)
            Me._fieldColumn16 = New Global.System.Data.DataColumn(StringTable.GetString(1992219875), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn16.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220234))
            Me._fieldColumn16.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219875))
            MyBase.Columns.Add(Me._fieldColumn16)
            Me._fieldColumn17 = New Global.System.Data.DataColumn(StringTable.GetString(1992219898), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn17.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220251))
            Me._fieldColumn17.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219898))
            MyBase.Columns.Add(Me._fieldColumn17)
            Me._fieldColumn18 = New Global.System.Data.DataColumn(StringTable.GetString(1992219889), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn18.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220244))
            Me._fieldColumn18.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219889))
            MyBase.Columns.Add(Me._fieldColumn18)
            Me._fieldColumn19 = New Global.System.Data.DataColumn(StringTable.GetString(1992219784), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn19.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220261))
            Me._fieldColumn19.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219784))
            MyBase.Columns.Add(Me._fieldColumn19)
            Me._fieldColumn20 = New Global.System.Data.DataColumn(StringTable.GetString(1992219783), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn20.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220278))
            Me._fieldColumn20.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219783))
            MyBase.Columns.Add(Me._fieldColumn20)
            Me._fieldColumn21 = New Global.System.Data.DataColumn(StringTable.GetString(1992219806), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn21.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220167))
            Me._fieldColumn21.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219806))
            MyBase.Columns.Add(Me._fieldColumn21)
            Me._fieldColumn22 = New Global.System.Data.DataColumn(StringTable.GetString(1992219797), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn22.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220176))
            Me._fieldColumn22.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219797))
            MyBase.Columns.Add(Me._fieldColumn22)
            Me._fieldColumn23 = New Global.System.Data.DataColumn(StringTable.GetString(1992219820), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn23.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220193))
            Me._fieldColumn23.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219820))
            MyBase.Columns.Add(Me._fieldColumn23)
            Me._fieldColumn24 = New Global.System.Data.DataColumn(StringTable.GetString(1992219835), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn24.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220210))
            Me._fieldColumn24.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219835))
            MyBase.Columns.Add(Me._fieldColumn24)
            Me._fieldColumn25 = New Global.System.Data.DataColumn(StringTable.GetString(1992219826), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn25.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220355))
            Me._fieldColumn25.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219826))
            MyBase.Columns.Add(Me._fieldColumn25)
            Me._fieldColumn26 = New Global.System.Data.DataColumn(StringTable.GetString(1992219977), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn26.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220380))
            Me._fieldColumn26.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219977))
            MyBase.Columns.Add(Me._fieldColumn26)
            Me._fieldColumn27 = New Global.System.Data.DataColumn(StringTable.GetString(1992219968), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn27.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220397))
            Me._fieldColumn27.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219968))
            MyBase.Columns.Add(Me._fieldColumn27)
            Me._fieldColumn28 = New Global.System.Data.DataColumn(StringTable.GetString(1992219999), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn28.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220414))
            Me._fieldColumn28.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219999))
            MyBase.Columns.Add(Me._fieldColumn28)
            Me._fieldColumn29 = New Global.System.Data.DataColumn(StringTable.GetString(1992219990), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn29.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220303))
            Me._fieldColumn29.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219990))
            MyBase.Columns.Add(Me._fieldColumn29)
            Me._fieldColumn30 = New Global.System.Data.DataColumn(StringTable.GetString(1992220013), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn30.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220312))
            Me._fieldColumn30.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992220013))
            MyBase.Columns.Add(Me._fieldColumn30)
            Me._fieldColumn31 = New Global.System.Data.DataColumn(StringTable.GetString(1992220004), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._fieldColumn31.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220329))
            Me._fieldColumn31.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992220004))
            MyBase.Columns.Add(Me._fieldColumn31)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._keyColumn}, true))
            Me._keyColumn.AllowDBNull = false
            Me._keyColumn.Unique = true
            Me._fieldColumn2.MaxLength = 255
            Me._fieldColumn3.MaxLength = 255
            Me._fieldColumn4.MaxLength = 255
            Me._fieldColumn5.MaxLength = 255
            Me._fieldColumn6.MaxLength = 255
            Me._fieldColumn7.MaxLength = 255
            Me._fieldColumn8.MaxLength = 255
            Me._fieldColumn9.MaxLength = 255
            Me._fieldColumn10.MaxLength = 255
            Me._fieldColumn11.MaxLength = 255
            Me._fieldColumn12.MaxLength = 255
            Me._fieldColumn13.MaxLength = 255
            Me._fieldColumn14.MaxLength = 255
            Me._fieldColumn15.MaxLength = 255
            Me._fieldColumn16.MaxLength = 255
            Me._fieldColumn17.MaxLength = 255
            Me._fieldColumn18.MaxLength = 255
            Me._fieldColumn19.MaxLength = 255
            Me._fieldColumn20.MaxLength = 255
            Me._fieldColumn21.MaxLength = 255
            Me._fieldColumn22.MaxLength = 255
            Me._fieldColumn23.MaxLength = 255
            Me._fieldColumn24.MaxLength = 255
            Me._fieldColumn25.MaxLength = 255
            Me._fieldColumn26.MaxLength = 255
            Me._fieldColumn27.MaxLength = 255
            Me._fieldColumn28.MaxLength = 255
            Me._fieldColumn29.MaxLength = 255
            Me._fieldColumn30.MaxLength = 255
            Me._fieldColumn31.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Function NewRow() As 取引ナビDRow
            Return CType(MyBase.NewRow,取引ナビDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 取引ナビDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(取引ナビDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As NaviDRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New RowChangeEvent(CType(e.Row,取引ナビDRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As NaviDRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New RowChangeEvent(CType(e.Row,取引ナビDRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As NaviDRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New RowChangeEvent(CType(e.Row,取引ナビDRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As NaviDRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New RowChangeEvent(CType(e.Row,取引ナビDRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As 取引ナビDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GarvetecDatasDataSet = New GarvetecDatasDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = StringTable.GetString(1992206627)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = StringTable.GetString(1992206788)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = StringTable.GetString(1992206836)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = StringTable.GetString(1992206724)
            attribute2.FixedValue = StringTable.GetString(1992173786)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As 取引ナビDRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 取引ナビDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As 取引ナビDRow
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
End Class
