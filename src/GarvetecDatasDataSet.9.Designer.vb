Option Strict Off
Option Explicit On

Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class TimeRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 時間指定Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._timeRow = row
            Me._action = action
        End Sub
        
        Public Function GetTimeRow() As 時間指定Row
            Return Me._timeRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class ColumnOrdinals
        Inherits Global.System.Data.TypedTableBase(Of 時間指定Row)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _textColumn1 As Global.System.Data.DataColumn
        
        Private _textColumn2 As Global.System.Data.DataColumn
        
        Private _textColumn3 As Global.System.Data.DataColumn
        
        Private _textColumn4 As Global.System.Data.DataColumn
        
        Private _textColumn5 As Global.System.Data.DataColumn
        
        Private _textColumn6 As Global.System.Data.DataColumn
        
        Private _textColumn7 As Global.System.Data.DataColumn
        
        Private _textColumn8 As Global.System.Data.DataColumn
        
        Private _textColumn9 As Global.System.Data.DataColumn
        
        Private _textColumn10 As Global.System.Data.DataColumn
        
        Private _textColumn11 As Global.System.Data.DataColumn
        
        Private _textColumn12 As Global.System.Data.DataColumn
        
        Private _textColumn13 As Global.System.Data.DataColumn
        
        Private _textColumn14 As Global.System.Data.DataColumn
        
        Private _textColumn15 As Global.System.Data.DataColumn
        
        Private _textColumn16 As Global.System.Data.DataColumn
        
        Private _textColumn17 As Global.System.Data.DataColumn
        
        Private _textColumn18 As Global.System.Data.DataColumn
        
        Private _textColumn19 As Global.System.Data.DataColumn
        
        Private _textColumn20 As Global.System.Data.DataColumn
        
        Private _textColumn21 As Global.System.Data.DataColumn
        
        Private _textColumn22 As Global.System.Data.DataColumn
        
        Private _textColumn23 As Global.System.Data.DataColumn
        
        Private _textColumn24 As Global.System.Data.DataColumn
        
        Private _timeRowChanging As TimeRowChangeEventHandler
        
        Private _timeRowChanged As TimeRowChangeEventHandler
        
        Private _timeRowDeleting As TimeRowChangeEventHandler
        
        Private _timeRowDeleted As TimeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(1992179142)
            Me.BeginInit
            Me.BuildSchema
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitColumns
        End Sub
        
        Public Function GetIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function GetTextColumn1() As Global.System.Data.DataColumn
            Return Me._textColumn1
        End Function
        
        Public Function GetTextColumn2() As Global.System.Data.DataColumn
            Return Me._textColumn2
        End Function
        
        Public Function GetTextColumn3() As Global.System.Data.DataColumn
            Return Me._textColumn3
        End Function
        
        Public Function GetTextColumn4() As Global.System.Data.DataColumn
            Return Me._textColumn4
        End Function
        
        Public Function GetTextColumn5() As Global.System.Data.DataColumn
            Return Me._textColumn5
        End Function
        
        Public Function GetTextColumn6() As Global.System.Data.DataColumn
            Return Me._textColumn6
        End Function
        
        Public Function GetTextColumn7() As Global.System.Data.DataColumn
            Return Me._textColumn7
        End Function
        
        Public Function GetTextColumn8() As Global.System.Data.DataColumn
            Return Me._textColumn8
        End Function
        
        Public Function GetTextColumn9() As Global.System.Data.DataColumn
            Return Me._textColumn9
        End Function
        
        Public Function GetTextColumn10() As Global.System.Data.DataColumn
            Return Me._textColumn10
        End Function
        
        Public Function GetTextColumn11() As Global.System.Data.DataColumn
            Return Me._textColumn11
        End Function
        
        Public Function GetTextColumn12() As Global.System.Data.DataColumn
            Return Me._textColumn12
        End Function
        
        Public Function GetTextColumn13() As Global.System.Data.DataColumn
            Return Me._textColumn13
        End Function
        
        Public Function GetTextColumn14() As Global.System.Data.DataColumn
            Return Me._textColumn14
        End Function
        
        Public Function GetTextColumn15() As Global.System.Data.DataColumn
            Return Me._textColumn15
        End Function
        
        Public Function GetTextColumn16() As Global.System.Data.DataColumn
            Return Me._textColumn16
        End Function
        
        Public Function GetTextColumn17() As Global.System.Data.DataColumn
            Return Me._textColumn17
        End Function
        
        Public Function GetTextColumn18() As Global.System.Data.DataColumn
            Return Me._textColumn18
        End Function
        
        Public Function GetTextColumn19() As Global.System.Data.DataColumn
            Return Me._textColumn19
        End Function
        
        Public Function GetTextColumn20() As Global.System.Data.DataColumn
            Return Me._textColumn20
        End Function
        
        Public Function GetTextColumn21() As Global.System.Data.DataColumn
            Return Me._textColumn21
        End Function
        
        Public Function GetTextColumn22() As Global.System.Data.DataColumn
            Return Me._textColumn22
        End Function
        
        Public Function GetTextColumn23() As Global.System.Data.DataColumn
            Return Me._textColumn23
        End Function
        
        Public Function GetTextColumn24() As Global.System.Data.DataColumn
            Return Me._textColumn24
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetTimeRowAt(ByVal index As Integer) As 時間指定Row
            Return CType(Me.Rows(index),時間指定Row)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddTimeRowChanging(ByVal handler As TimeRowChangeEventHandler)
            Me._timeRowChanging = CType(Global.System.Delegate.Combine(Me._timeRowChanging, handler),TimeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTimeRowChanging(ByVal handler As TimeRowChangeEventHandler)
            Me._timeRowChanging = CType(Global.System.Delegate.Remove(Me._timeRowChanging, handler),TimeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddTimeRowChanged(ByVal handler As TimeRowChangeEventHandler)
            Me._timeRowChanged = CType(Global.System.Delegate.Combine(Me._timeRowChanged, handler),TimeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTimeRowChanged(ByVal handler As TimeRowChangeEventHandler)
            Me._timeRowChanged = CType(Global.System.Delegate.Remove(Me._timeRowChanged, handler),TimeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddTimeRowDeleting(ByVal handler As TimeRowChangeEventHandler)
            Me._timeRowDeleting = CType(Global.System.Delegate.Combine(Me._timeRowDeleting, handler),TimeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTimeRowDeleting(ByVal handler As TimeRowChangeEventHandler)
            Me._timeRowDeleting = CType(Global.System.Delegate.Remove(Me._timeRowDeleting, handler),TimeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddTimeRowDeleted(ByVal handler As TimeRowChangeEventHandler)
            Me._timeRowDeleted = CType(Global.System.Delegate.Combine(Me._timeRowDeleted, handler),TimeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTimeRowDeleted(ByVal handler As TimeRowChangeEventHandler)
            Me._timeRowDeleted = CType(Global.System.Delegate.Remove(Me._timeRowDeleted, handler),TimeRowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTimeRow(ByVal row As 時間指定Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTimeRow(ByVal text1 As String, ByVal text2 As String, ByVal text3 As String, ByVal text4 As String, ByVal text5 As String, ByVal text6 As String, ByVal text7 As String, ByVal text8 As String, ByVal text9 As String, ByVal text10 As String, ByVal text11 As String, ByVal text12 As String, ByVal text13 As String, ByVal text14 As String, ByVal text15 As String, ByVal text16 As String, ByVal text17 As String, ByVal text18 As String, ByVal text19 As String, ByVal text20 As String, ByVal text21 As String, ByVal text22 As String, ByVal text23 As String, ByVal text24 As String) As 時間指定Row
            Dim row As 時間指定Row = CType(Me.NewRow,時間指定Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, text1, text2, text3, text4, text5, text6, text7, text8, text9, text10, text11, text12, text13, text14, text15, text16, text17, text18, text19, text20, text21, text22, text23, text24}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As 時間指定Row
            Return CType(Me.Rows.Find(New Object() {id}),時間指定Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ColumnOrdinals = CType(MyBase.Clone,ColumnOrdinals)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ColumnOrdinals()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me._idColumn = MyBase.Columns(StringTable.GetString(1992206404))
            Me._textColumn1 = MyBase.Columns(StringTable.GetString(1992187575))
            Me._textColumn2 = MyBase.Columns(StringTable.GetString(1992187725))
            Me._textColumn3 = MyBase.Columns(StringTable.GetString(1992187740))
            Me._textColumn4 = MyBase.Columns(StringTable.GetString(1992187747))
            Me._textColumn5 = MyBase.Columns(StringTable.GetString(1992206419))
            Me._textColumn6 = MyBase.Columns(StringTable.GetString(1992206432))
            Me._textColumn7 = MyBase.Columns(StringTable.GetString(1992206453))
            Me._textColumn8 = MyBase.Columns(StringTable.GetString(1992206362))
            Me._textColumn9 = MyBase.Columns(StringTable.GetString(1992206383))
            Me._textColumn10 = MyBase.Columns(StringTable.GetString(1992206396))
            Me._textColumn11 = MyBase.Columns(StringTable.GetString(1992187772))
            Me._textColumn12 = MyBase.Columns(StringTable.GetString(1992206529))
            Me._textColumn13 = MyBase.Columns(StringTable.GetString(1992206550))
            Me._textColumn14 = MyBase.Columns(StringTable.GetString(1992206587))
            Me._textColumn15 = MyBase.Columns(StringTable.GetString(1992206472))
            Me._textColumn16 = MyBase.Columns(StringTable.GetString(1992206483))
            Me._textColumn17 = MyBase.Columns(StringTable.GetString(1992206502))
            Me._textColumn18 = MyBase.Columns(StringTable.GetString(1992187663))
            Me._textColumn19 = MyBase.Columns(StringTable.GetString(1992187676))
            Me._textColumn20 = MyBase.Columns(StringTable.GetString(1992187681))
            Me._textColumn21 = MyBase.Columns(StringTable.GetString(1992187702))
            Me._textColumn22 = MyBase.Columns(StringTable.GetString(1992187845))
            Me._textColumn23 = MyBase.Columns(StringTable.GetString(1992187860))
            Me._textColumn24 = MyBase.Columns(StringTable.GetString(1992187873))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildSchema()
            Me._idColumn = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._textColumn1 = New Global.System.Data.DataColumn(StringTable.GetString(1992187575), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn1)
            Me._textColumn2 = New Global.System.Data.DataColumn(StringTable.GetString(1992187725), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn2)
            Me._textColumn3 = New Global.System.Data.DataColumn(StringTable.GetString(1992187740), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn3)
            Me._textColumn4 = New Global.System.Data.DataColumn(StringTable.GetString(1992187747), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn4)
            Me._textColumn5 = New Global.System.Data.DataColumn(StringTable.GetString(1992206419), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn5)
            Me._textColumn6 = New Global.System.Data.DataColumn(StringTable.GetString(1992206432), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn6)
            Me._textColumn7 = New Global.System.Data.DataColumn(StringTable.GetString(1992206453), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn7)
            Me._textColumn8 = New Global.System.Data.DataColumn(StringTable.GetString(1992206362), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn8)
            Me._textColumn9 = New Global.System.Data.DataColumn(StringTable.GetString(1992206383), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn9)
            Me._textColumn10 = New Global.System.Data.DataColumn(StringTable.GetString(1992206396), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn10)
            Me._textColumn11 = New Global.System.Data.DataColumn(StringTable.GetString(1992187772), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn11)
            Me._textColumn12 = New Global.System.Data.DataColumn(StringTable.GetString(1992206529), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn12)
            Me._textColumn13 = New Global.System.Data.DataColumn(StringTable.GetString(1992206550), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn13)
            Me._textColumn14 = New Global.System.Data.DataColumn(StringTable.GetString(1992206587), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn14)
            Me._textColumn15 = New Global.System.Data.DataColumn(StringTable.GetString(1992206472), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn15)
            Me._textColumn16 = New Global.System.Data.DataColumn(StringTable.GetString(1992206483), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn16)
            Me._textColumn17 = New Global.System.Data.DataColumn(StringTable.GetString(1992206502), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn17)
            Me._textColumn18 = New Global.System.Data.DataColumn(StringTable.GetString(1992187663), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn18)
            Me._textColumn19 = New Global.System.Data.DataColumn(StringTable.GetString(1992187676), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn19)
            Me._textColumn20 = New Global.System.Data.DataColumn(StringTable.GetString(1992187681), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn20)
            Me._textColumn21 = New Global.System.Data.DataColumn(StringTable.GetString(1992187702), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn21)
            Me._textColumn22 = New Global.System.Data.DataColumn(StringTable.GetString(1992187845), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn22)
            Me._textColumn23 = New Global.System.Data.DataColumn(StringTable.GetString(1992187860), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn23)
            Me._textColumn24 = New Global.System.Data.DataColumn(StringTable.GetString(1992187873), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn24)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._textColumn1.MaxLength = 255
            Me._textColumn2.MaxLength = 255
            Me._textColumn3.MaxLength = 255
            Me._textColumn4.MaxLength = 255
            Me._textColumn5.MaxLength = 255
            Me._textColumn6.MaxLength = 255
            Me._textColumn7.MaxLength = 255
            Me._textColumn8.MaxLength = 255
            Me._textColumn9.MaxLength = 255
            Me._textColumn10.MaxLength = 255
            Me._textColumn11.MaxLength = 255
            Me._textColumn12.MaxLength = 255
            Me._textColumn13.MaxLength = 255
            Me._textColumn14.MaxLength = 255
            Me._textColumn15.MaxLength = 255
            Me._textColumn16.MaxLength = 255
            Me._textColumn17.MaxLength = 255
            Me._textColumn18.MaxLength = 255
            Me._textColumn19.MaxLength = 255
            Me._textColumn20.MaxLength = 255
            Me._textColumn21.MaxLength = 255
            Me._textColumn22.MaxLength = 255
            Me._textColumn23.MaxLength = 255
            Me._textColumn24.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTimeRow() As 時間指定Row
            Return CType(Me.NewRow,時間指定Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 時間指定Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(時間指定Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._timeRowChanged) Is Nothing) Then
                Dim handler As TimeRowChangeEventHandler = Me._timeRowChanged
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New TimeRowChangeEvent(CType(e.Row,時間指定Row), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._timeRowChanging) Is Nothing) Then
                Dim handler As TimeRowChangeEventHandler = Me._timeRowChanging
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New TimeRowChangeEvent(CType(e.Row,時間指定Row), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._timeRowDeleted) Is Nothing) Then
                Dim handler As TimeRowChangeEventHandler = Me._timeRowDeleted
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New TimeRowChangeEvent(CType(e.Row,時間指定Row), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._timeRowDeleting) Is Nothing) Then
                Dim handler As TimeRowChangeEventHandler = Me._timeRowDeleting
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New TimeRowChangeEvent(CType(e.Row,時間指定Row), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTimeRow(ByVal row As 時間指定Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim complexType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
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
            complexType.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = StringTable.GetString(1992206724)
            attribute2.FixedValue = StringTable.GetString(1992187902)
            complexType.Attributes.Add(attribute2)
            complexType.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim [schema] As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        [schema] = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        [schema].Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return complexType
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
            Return complexType
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class TemplateRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _templateRow As 定型文1Row
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 定型文1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._templateRow = row
            Me._action = action
        End Sub
        
        Public Function GetTemplateRow() As 定型文1Row
            Return Me._templateRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class Template2DataTable
        Inherits Global.System.Data.TypedTableBase(Of 定型文2Row)
        
        Private _columnOne As Global.System.Data.DataColumn
        
        Private _columnTwo As Global.System.Data.DataColumn
        
        Private _bodyColumn As Global.System.Data.DataColumn
        
        Private _rowChanging As Template2RowChangeEventHandler
        
        Private _rowChanged As Template2RowChangeEventHandler
        
        Private _rowDeleting As Template2RowChangeEventHandler
        
        Private _rowDeleted As Template2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(1992186839)
            Me.BeginInit
            Me.BuildColumns
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
    End Class
    
End Class
