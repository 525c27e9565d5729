Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class AddressTable
        Inherits Global.System.Data.TypedTableBase(Of 取引完了Row)
        
        Public Function GetColumn01() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn22
        End Function
        
        Public Function GetColumn02() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn23
        End Function
        
        Public Function GetColumn03() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn24
        End Function
        
        Public Function GetColumn04() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn25
        End Function
        
        Public Function GetColumn05() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn26
        End Function
        
        Public Function GetColumn06() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn27
        End Function
        
        Public Function GetColumn07() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn28
        End Function
        
        Public Function GetColumn08() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn29
        End Function
        
        Public Function GetColumn09() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn30
        End Function
        
        Public Function GetColumn10() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn31
        End Function
        
        Public Function GetColumn11() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn32
        End Function
        
        Public Function GetColumn12() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn33
        End Function
        
        Public Function GetColumn13() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn34
        End Function
        
        Public Function GetColumn14() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn35
        End Function
        
        Public Function GetColumn15() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn36
        End Function
        
        Public Function GetColumn16() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn37
        End Function
        
        Public Function GetColumn17() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn38
        End Function
        
        Public Function GetColumn18() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn39
        End Function
        
        Public Function GetColumn19() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn40
        End Function
        
        Public Function GetColumn20() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn41
        End Function
        
        Public Function GetColumn21() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn42
        End Function
        
        Public Function GetColumn22() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn43
        End Function
        
        Public Function GetColumn23() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn44
        End Function
        
        Public Function GetColumn24() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn45
        End Function
        
        Public Function GetColumn25() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn46
        End Function
        
        Public Function GetColumn26() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn47
        End Function
        
        Public Function GetColumn27() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn48
        End Function
        
        Public Function GetColumn28() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn49
        End Function
        
        Public Function GetColumn29() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn50
        End Function
        
        Public Function GetColumn30() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn51
        End Function
        
        Public Function GetColumn31() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn52
        End Function
        
        Public Function GetColumn32() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn53
        End Function
        
        Public Function GetColumn33() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn54
        End Function
        
        Public Function GetColumn34() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn55
        End Function
        
        Public Function GetColumn35() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn56
        End Function
        
        Public Function GetColumn36() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn57
        End Function
        
        Public Function GetColumn37() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn58
        End Function
        
        Public Function GetColumn38() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn59
        End Function
        
        Public Function GetColumn39() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn60
        End Function
        
        Public Function GetColumn40() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn61
        End Function
        
        Public Function GetColumn41() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn62
        End Function
        
        Public Function GetColumn42() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn63
        End Function
        
        Public Function GetColumn43() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn64
        End Function
        
        Public Function GetColumn44() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn65
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As 取引完了Row
            Return CType(Me.Rows(index),取引完了Row)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChangingHandler(ByVal handler As CompletedTradeRowChangeEventHandler)
            Me._rowChangeHandler = CType(Global.System.Delegate.Combine(Me._rowChangeHandler, handler),CompletedTradeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChangingHandler(ByVal handler As CompletedTradeRowChangeEventHandler)
            Me._rowChangeHandler = CType(Global.System.Delegate.Remove(Me._rowChangeHandler, handler),CompletedTradeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChangedHandler(ByVal handler As CompletedTradeRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),CompletedTradeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChangedHandler(ByVal handler As CompletedTradeRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),CompletedTradeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeletingHandler(ByVal handler As CompletedTradeRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),CompletedTradeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeletingHandler(ByVal handler As CompletedTradeRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),CompletedTradeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeletedHandler(ByVal handler As CompletedTradeRowChangeEventHandler)
            Me._rowDeletedHandler2 = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler2, handler),CompletedTradeRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeletedHandler(ByVal handler As CompletedTradeRowChangeEventHandler)
            Me._rowDeletedHandler2 = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler2, handler),CompletedTradeRowChangeEventHandler)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRow(ByVal row As 取引完了Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRow( _
                    ByVal column01 As Integer,  _
                    ByVal column02 As String,  _
                    ByVal column03 As String,  _
                    ByVal column04 As String,  _
                    ByVal column05 As String,  _
                    ByVal column06 As String,  _
                    ByVal column07 As String,  _
                    ByVal column08 As String,  _
                    ByVal column09 As String,  _
                    ByVal column10 As String,  _
                    ByVal column11 As String,  _
                    ByVal column12 As String,  _
                    ByVal column13 As String,  _
                    ByVal column14 As String,  _
                    ByVal column15 As String,  _
                    ByVal column16 As String,  _
                    ByVal column17 As String,  _
                    ByVal column18 As String,  _
                    ByVal column19 As Decimal,  _
                    ByVal column20 As Decimal,  _
                    ByVal column21 As Decimal,  _
                    ByVal column22 As String,  _
                    ByVal column23 As String,  _
                    ByVal column24 As String,  _
                    ByVal column25 As String,  _
                    ByVal column26 As String,  _
                    ByVal column27 As String,  _
                    ByVal column28 As String,  _
                    ByVal column29 As String,  _
                    ByVal column30 As String,  _
                    ByVal column31 As String,  _
                    ByVal column32 As String,  _
                    ByVal column33 As String,  _
                    ByVal column34 As String,  _
                    ByVal column35 As String,  _
                    ByVal column36 As Decimal,  _
                    ByVal column37 As Decimal,  _
                    ByVal column38 As Decimal,  _
                    ByVal column39 As String,  _
                    ByVal column40 As String,  _
                    ByVal column41 As String,  _
                    ByVal column42 As String,  _
                    ByVal column43 As String,  _
                    ByVal column44 As Decimal,  _
                    ByVal column45 As String,  _
                    ByVal column46 As String,  _
                    ByVal column47 As String,  _
                    ByVal column48 As String,  _
                    ByVal column49 As String,  _
                    ByVal column50 As String,  _
                    ByVal column51 As String,  _
                    ByVal column52 As String,  _
                    ByVal column53 As String,  _
                    ByVal column54 As String,  _
                    ByVal column55 As Decimal,  _
                    ByVal column56 As String,  _
                    ByVal column57 As String,  _
                    ByVal column58 As String,  _
                    ByVal column59 As String,  _
                    ByVal column60 As String,  _
                    ByVal column61 As String,  _
                    ByVal column62 As String,  _
                    ByVal column63 As String,  _
                    ByVal column64 As String,  _
                    ByVal column65 As String) As 取引完了Row
            Dim rowItem As 取引完了Row = CType(Me.NewRow,取引完了Row)
            Dim columnValuesArray() As Object = New Object() {column01, column02, column03, column04, column05, column06, column07, column08, column09, column10, column11, column12, column13, column14, column15, column16, column17, column18, column19, column20, column21, column22, column23, column24, column25, column26, column27, column28, column29, column30, column31, column32, column33, column34, column35, column36, column37, column38, column39, column40, column41, column42, column43, column44, column45, column46, column47, column48, column49, column50, column51, column52, column53, column54, column55, column56, column57, column58, column59, column60, column61, column62, column63, column64, column65}
            rowItem.ItemArray = columnValuesArray
            Me.Rows.Add(rowItem)
            Return rowItem
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindRow(ByVal key As Integer) As 取引完了Row
            Return CType(Me.Rows.Find(New Object() {key}),取引完了Row)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AddressTable = CType(MyBase.Clone,AddressTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AddressTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me._completedTradeColumn01 = MyBase.Columns(StringTable.GetString(1992206404))
            Me._completedTradeColumn02 = MyBase.Columns(StringTable.GetString(1992178566))
            Me._completedTradeColumn03 = MyBase.Columns(StringTable.GetString(1992178579))
            Me._completedTradeColumn04 = MyBase.Columns(StringTable.GetString(1992178600))
            Me._completedTradeColumn05 = MyBase.Columns(StringTable.GetString(1992226685))
            Me._completedTradeColumn06 = MyBase.Columns(StringTable.GetString(1992178597))
            Me._completedTradeColumn07 = MyBase.Columns(StringTable.GetString(1992196142))
            Me._completedTradeColumn08 = MyBase.Columns(StringTable.GetString(1992178612))
            Me._completedTradeColumn09 = MyBase.Columns(StringTable.GetString(1992178752))
            Me._completedTradeColumn10 = MyBase.Columns(StringTable.GetString(1992178780))
            Me._completedTradeColumn11 = MyBase.Columns(StringTable.GetString(1992178792))
            Me._completedTradeColumn12 = MyBase.Columns(StringTable.GetString(1992178788))
            Me._completedTradeColumn13 = MyBase.Columns(StringTable.GetString(1992178800))
            Me._completedTradeColumn14 = MyBase.Columns(StringTable.GetString(1992178700))
            Me._completedTradeColumn15 = MyBase.Columns(StringTable.GetString(1992178712))
            Me._completedTradeColumn16 = MyBase.Columns(StringTable.GetString(1992178708))
            Me._completedTradeColumn17 = MyBase.Columns(StringTable.GetString(1992226668))
            Me._completedTradeColumn18 = MyBase.Columns(StringTable.GetString(1992178720))
            Me._completedTradeColumn19 = MyBase.Columns(StringTable.GetString(1992178737))
            Me._completedTradeColumn20 = MyBase.Columns(StringTable.GetString(1992178882))
            Me._completedTradeColumn21 = MyBase.Columns(StringTable.GetString(1992226568))
            Me._completedTradeColumn22 = MyBase.Columns(StringTable.GetString(1992178899))
            Me._completedTradeColumn23 = MyBase.Columns(StringTable.GetString(1992178914))
            Me._completedTradeColumn24 = MyBase.Columns(StringTable.GetString(1992178929))
            Me._completedTradeColumn25 = MyBase.Columns(StringTable.GetString(1992178816))
            Me._completedTradeColumn26 = MyBase.Columns(StringTable.GetString(1992178839))
            Me._completedTradeColumn27 = MyBase.Columns(StringTable.GetString(1992178860))
            Me._completedTradeColumn28 = MyBase.Columns(StringTable.GetString(1992178867))
            Me._completedTradeColumn29 = MyBase.Columns(StringTable.GetString(1992196155))
            Me._completedTradeColumn30 = MyBase.Columns(StringTable.GetString(1992196096))
            Me._completedTradeColumn31 = MyBase.Columns(StringTable.GetString(1992196113))
            Me._completedTradeColumn32 = MyBase.Columns(StringTable.GetString(1992179020))
            Me._completedTradeColumn33 = MyBase.Columns(StringTable.GetString(1992179037))
            Me._completedTradeColumn34 = MyBase.Columns(StringTable.GetString(1992179048))
            Me._completedTradeColumn35 = MyBase.Columns(StringTable.GetString(1992179045))
            Me._completedTradeColumn36 = MyBase.Columns(StringTable.GetString(1992179058))
            Me._completedTradeColumn37 = MyBase.Columns(StringTable.GetString(1992178947))
            Me._completedTradeColumn38 = MyBase.Columns(StringTable.GetString(1992178974))
            Me._completedTradeColumn39 = MyBase.Columns(StringTable.GetString(1992178987))
            Me._completedTradeColumn40 = MyBase.Columns(StringTable.GetString(1992178980))
            Me._completedTradeColumn41 = MyBase.Columns(StringTable.GetString(1992178997))
            Me._completedTradeColumn42 = MyBase.Columns(StringTable.GetString(1992179142))
            Me._completedTradeColumn43 = MyBase.Columns(StringTable.GetString(1992179159))
            Me._completedTradeColumn44 = MyBase.Columns(StringTable.GetString(1992179168))
            Me._completedTradeColumn45 = MyBase.Columns(StringTable.GetString(1992179185))
            Me._completedTradeColumn46 = MyBase.Columns(StringTable.GetString(1992179075))
            Me._completedTradeColumn47 = MyBase.Columns(StringTable.GetString(1992179101))
            Me._completedTradeColumn48 = MyBase.Columns(StringTable.GetString(1992179119))
            Me._completedTradeColumn49 = MyBase.Columns(StringTable.GetString(1992179129))
            Me._completedTradeColumn50 = MyBase.Columns(StringTable.GetString(1992179275))
            Me._completedTradeColumn51 = MyBase.Columns(StringTable.GetString(1992179269))
            Me._completedTradeColumn52 = MyBase.Columns(StringTable.GetString(1992179306))
            Me._completedTradeColumn53 = MyBase.Columns(StringTable.GetString(1992179321))
            Me._completedTradeColumn54 = MyBase.Columns(StringTable.GetString(1992179208))
            Me._completedTradeColumn55 = MyBase.Columns(StringTable.GetString(1992179227))
            Me._completedTradeColumn56 = MyBase.Columns(StringTable.GetString(1992179222))
            Me._completedTradeColumn57 = MyBase.Columns(StringTable.GetString(1992179233))
            Me._completedTradeColumn58 = MyBase.Columns(StringTable.GetString(1992179260))
            Me._completedTradeColumn59 = MyBase.Columns(StringTable.GetString(1992179404))
            Me._completedTradeColumn60 = MyBase.Columns(StringTable.GetString(1992179411))
            Me._completedTradeColumn61 = MyBase.Columns(StringTable.GetString(1992179425))
            Me._completedTradeColumn62 = MyBase.Columns(StringTable.GetString(1992179440))
            Me._completedTradeColumn63 = MyBase.Columns(StringTable.GetString(1992179331))
            Me._completedTradeColumn64 = MyBase.Columns(StringTable.GetString(1992179358))
            Me._completedTradeColumn65 = MyBase.Columns(StringTable.GetString(1992179371))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateColumns()
            Me._completedTradeColumn01 = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn01)
            Me._completedTradeColumn02 = New Global.System.Data.DataColumn(StringTable.GetString(1992178566), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn02)
            Me._completedTradeColumn03 = New Global.System.Data.DataColumn(StringTable.GetString(1992178579), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn03)
            Me._completedTradeColumn04 = New Global.System.Data.DataColumn(StringTable.GetString(1992178600), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn04)
            Me._completedTradeColumn05 = New Global.System.Data.DataColumn(StringTable.GetString(1992226685), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn05)
            Me._completedTradeColumn06 = New Global.System.Data.DataColumn(StringTable.GetString(1992178597), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn06)
            Me._completedTradeColumn07 = New Global.System.Data.DataColumn(StringTable.GetString(1992196142), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn07)
            Me._completedTradeColumn08 = New Global.System.Data.DataColumn(StringTable.GetString(1992178612), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn08)
            Me._completedTradeColumn09 = New Global.System.Data.DataColumn(StringTable.GetString(1992178752), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn09)
            Me._completedTradeColumn10 = New Global.System.Data.DataColumn(StringTable.GetString(1992178780), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn10)
            Me._completedTradeColumn11 = New Global.System.Data.DataColumn(StringTable.GetString(1992178792), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn11)
            Me._completedTradeColumn12 = New Global.System.Data.DataColumn(StringTable.GetString(1992178788), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn12)
            Me._completedTradeColumn13 = New Global.System.Data.DataColumn(StringTable.GetString(1992178800), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn13)
            Me._completedTradeColumn14 = New Global.System.Data.DataColumn(StringTable.GetString(1992178700), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn14)
            Me._completedTradeColumn15 = New Global.System.Data.DataColumn(StringTable.GetString(1992178712), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn15)
            Me._completedTradeColumn16 = New Global.System.Data.DataColumn(StringTable.GetString(1992178708), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn16)
            Me._completedTradeColumn17 = New Global.System.Data.DataColumn(StringTable.GetString(1992226668), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn17)
            Me._completedTradeColumn18 = New Global.System.Data.DataColumn(StringTable.GetString(1992178720), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn18)
            Me._completedTradeColumn19 = New Global.System.Data.DataColumn(StringTable.GetString(1992178737), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn19)
            Me._completedTradeColumn20 = New Global.System.Data.DataColumn(StringTable.GetString(1992178882), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn20)
            Me._completedTradeColumn21 = New Global.System.Data.DataColumn(StringTable.GetString(1992226568), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn21)
            Me._completedTradeColumn22 = New Global.System.Data.DataColumn(StringTable.GetString(1992178899), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn22)
            Me._completedTradeColumn23 = New Global.System.Data.DataColumn(StringTable.GetString(1992178914), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn23)
            Me._completedTradeColumn24 = New Global.System.Data.DataColumn(StringTable.GetString(1992178929), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn24)
            Me._completedTradeColumn25 = New Global.System.Data.DataColumn(StringTable.GetString(1992178816), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn25)
            Me._completedTradeColumn26 = New Global.System.Data.DataColumn(StringTable.GetString(1992178839), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn26)
            Me._completedTradeColumn27 = New Global.System.Data.DataColumn(StringTable.GetString(1992178860), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._completedTradeColumn27.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992179360))
            Me._completedTradeColumn27.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992178860))
            MyBase.Columns.Add(Me._completedTradeColumn27)
            Me._completedTradeColumn28 = New Global.System.Data.DataColumn(StringTable.GetString(1992178867), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn28)
            Me._completedTradeColumn29 = New Global.System.Data.DataColumn(StringTable.GetString(1992196155), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn29)
            Me._completedTradeColumn30 = New Global.System.Data.DataColumn(StringTable.GetString(1992196096), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn30)
            Me._completedTradeColumn31 = New Global.System.Data.DataColumn(StringTable.GetString(1992196113), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn31)
            Me._completedTradeColumn32 = New Global.System.Data.DataColumn(StringTable.GetString(1992179020), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn32)
            Me._completedTradeColumn33 = New Global.System.Data.DataColumn(StringTable.GetString(1992179037), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._completedTradeColumn33.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992179523))
            Me._completedTradeColumn33.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992179037))
            MyBase.Columns.Add(Me._completedTradeColumn33)
            Me._completedTradeColumn34 = New Global.System.Data.DataColumn(StringTable.GetString(1992179048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn34)
            Me._completedTradeColumn35 = New Global.System.Data.DataColumn(StringTable.GetString(1992179045), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn35)
            Me._completedTradeColumn36 = New Global.System.Data.DataColumn(StringTable.GetString(1992179058), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn36)
            Me._completedTradeColumn37 = New Global.System.Data.DataColumn(StringTable.GetString(1992178947), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn37)
            Me._completedTradeColumn38 = New Global.System.Data.DataColumn(StringTable.GetString(1992178974), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn38)
            Me._completedTradeColumn39 = New Global.System.Data.DataColumn(StringTable.GetString(1992178987), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn39)
            Me._completedTradeColumn40 = New Global.System.Data.DataColumn(StringTable.GetString(1992178980), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn40)
            Me._completedTradeColumn41 = New Global.System.Data.DataColumn(StringTable.GetString(1992178997), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn41)
            Me._completedTradeColumn42 = New Global.System.Data.DataColumn(StringTable.GetString(1992179142), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn42)
            Me._completedTradeColumn43 = New Global.System.Data.DataColumn(StringTable.GetString(1992179159), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn43)
            Me._completedTradeColumn44 = New Global.System.Data.DataColumn(StringTable.GetString(1992179168), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn44)
            Me._completedTradeColumn45 = New Global.System.Data.DataColumn(StringTable.GetString(1992179185), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn45)
            Me._completedTradeColumn46 = New Global.System.Data.DataColumn(StringTable.GetString(1992179075), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn46)
            Me._completedTradeColumn47 = New Global.System.Data.DataColumn(StringTable.GetString(1992179101), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn47)
            Me._completedTradeColumn48 = New Global.System.Data.DataColumn(StringTable.GetString(1992179119), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn48)
            Me._completedTradeColumn49 = New Global.System.Data.DataColumn(StringTable.GetString(1992179129), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn49)
            Me._completedTradeColumn50 = New Global.System.Data.DataColumn(StringTable.GetString(1992179275), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn50)
            Me._completedTradeColumn51 = New Global.System.Data.DataColumn(StringTable.GetString(1992179269), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn51)
            Me._completedTradeColumn52 = New Global.System.Data.DataColumn(StringTable.GetString(1992179306), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn52)
            Me._completedTradeColumn53 = New Global.System.Data.DataColumn(StringTable.GetString(1992179321), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn53)
            Me._completedTradeColumn54 = New Global.System.Data.DataColumn(StringTable.GetString(1992179208), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn54)
            Me._completedTradeColumn55 = New Global.System.Data.DataColumn(StringTable.GetString(1992179227), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn55)
            Me._completedTradeColumn56 = New Global.System.Data.DataColumn(StringTable.GetString(1992179222), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn56)
            Me._completedTradeColumn57 = New Global.System.Data.DataColumn(StringTable.GetString(1992179233), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn57)
            Me._completedTradeColumn58 = New Global.System.Data.DataColumn(StringTable.GetString(1992179260), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn58)
            Me._completedTradeColumn59 = New Global.System.Data.DataColumn(StringTable.GetString(1992179404), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn59)
            Me._completedTradeColumn60 = New Global.System.Data.DataColumn(StringTable.GetString(1992179411), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn60)
            Me._completedTradeColumn61 = New Global.System.Data.DataColumn(StringTable.GetString(1992179425), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn61)
            Me._completedTradeColumn62 = New Global.System.Data.DataColumn(StringTable.GetString(1992179440), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn62)
            Me._completedTradeColumn63 = New Global.System.Data.DataColumn(StringTable.GetString(1992179331), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn63)
            Me._completedTradeColumn64 = New Global.System.Data.DataColumn(StringTable.GetString(1992179358), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn64)
            Me._completedTradeColumn65 = New Global.System.Data.DataColumn(StringTable.GetString(1992179371), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedTradeColumn65)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._completedTradeColumn01}, true))
            Me._completedTradeColumn01.AllowDBNull = false
            Me._completedTradeColumn01.Unique = true
            Me._completedTradeColumn02.MaxLength = 255
            Me._completedTradeColumn03.MaxLength = 255
            Me._completedTradeColumn04.MaxLength = 255
            Me._completedTradeColumn05.MaxLength = 255
            Me._completedTradeColumn06.MaxLength = 255
            Me._completedTradeColumn07.MaxLength = 255
            Me._completedTradeColumn08.MaxLength = 255
            Me._completedTradeColumn09.MaxLength = 255
            Me._completedTradeColumn10.MaxLength = 255
            Me._completedTradeColumn11.MaxLength = 255
            Me._completedTradeColumn12.MaxLength = 255
            Me._completedTradeColumn13.MaxLength = 255
            Me._completedTradeColumn14.MaxLength = 255
            Me._completedTradeColumn15.MaxLength = 255
            Me._completedTradeColumn16.MaxLength = 255
            Me._completedTradeColumn17.MaxLength = 255
            Me._completedTradeColumn18.MaxLength = 255
            Me._completedTradeColumn22.MaxLength = 255
            Me._completedTradeColumn23.MaxLength = 255
            Me._completedTradeColumn24.MaxLength = 255
            Me._completedTradeColumn25.MaxLength = 255
            Me._completedTradeColumn26.MaxLength = 255
            Me._completedTradeColumn27.MaxLength = 255
            Me._completedTradeColumn28.MaxLength = 255
            Me._completedTradeColumn29.MaxLength = 255
            Me._completedTradeColumn30.MaxLength = 255
            Me._completedTradeColumn31.MaxLength = 255
            Me._completedTradeColumn32.MaxLength = 255
            Me._completedTradeColumn33.MaxLength = 255
            Me._completedTradeColumn34.MaxLength = 536870910
            Me._completedTradeColumn35.MaxLength = 255
            Me._completedTradeColumn39.MaxLength = 255
            Me._completedTradeColumn40.MaxLength = 255
            Me._completedTradeColumn41.MaxLength = 255
            Me._completedTradeColumn42.MaxLength = 255
            Me._completedTradeColumn43.MaxLength = 255
            Me._completedTradeColumn45.MaxLength = 255
            Me._completedTradeColumn46.MaxLength = 255
            Me._completedTradeColumn47.MaxLength = 255
            Me._completedTradeColumn48.MaxLength = 255
            Me._completedTradeColumn49.MaxLength = 255
            Me._completedTradeColumn50.MaxLength = 255
            Me._completedTradeColumn51.MaxLength = 255
            Me._completedTradeColumn52.MaxLength = 255
            Me._completedTradeColumn53.MaxLength = 255
            Me._completedTradeColumn54.MaxLength = 255
            Me._completedTradeColumn56.MaxLength = 255
            Me._completedTradeColumn57.MaxLength = 255
            Me._completedTradeColumn58.MaxLength = 255
            Me._completedTradeColumn59.MaxLength = 255
            Me._completedTradeColumn60.MaxLength = 255
            Me._completedTradeColumn61.MaxLength = 255
            Me._completedTradeColumn62.MaxLength = 255
            Me._completedTradeColumn63.MaxLength = 255
            Me._completedTradeColumn64.MaxLength = 255
            Me._completedTradeColumn65.MaxLength = 255
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTypedRow() As 取引完了Row
            Return CType(Me.NewRow,取引完了Row)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 取引完了Row(builder)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(取引完了Row)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As CompletedTradeRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New CompletedTradeRowChangeEvent(CType(e.Row,取引完了Row), e.Action))
                End If
            End If
        End Sub
        
    End Class
    
End Class
