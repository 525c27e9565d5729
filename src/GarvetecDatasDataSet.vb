' Defines a typed DataTable nested in the DataSet, with one integer key column and thirty string
' columns, plus typed row access, lookup by key and per-table row-change handler chains. The
' public constructor builds the columns itself through BuildColumns. The serialization constructor
' and Clone instead receive columns from the base class and rebind the fields with InitColumns.
' Both paths look names up through StringTable with the same keys, so the two must stay in step.
' Rows are created through NewRow, which calls NewRowFromBuilder, so every row is a 取引ナビMRow.
' OnRowChanging and OnRowChanged pass each change to the delegate chains that the Add and Remove
' handler methods maintain.
Option Strict Off
Option Explicit On

Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class InvoiceTable
        Inherits Global.System.Data.TypedTableBase(Of 取引ナビMRow)
        
        ''' <summary>
        ''' Integer key column. BuildColumns makes it non-null and the table's primary key, so
        ''' FindById searches through it and no two rows can share an id.
        ''' </summary>
        Private _keyColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The thirty string column fields, _textColumn01 to _textColumn30, follow the key in the
        ''' same order their values take in AddRowWithValues and in a row's ItemArray. BuildColumns
        ''' fills them for a new table. InitColumns fills them for a table restored from serialized
        ''' data or produced by Clone.
        ''' </summary>
        Private _textColumn01 As Global.System.Data.DataColumn
        
        Private _textColumn02 As Global.System.Data.DataColumn
        
        Private _textColumn03 As Global.System.Data.DataColumn
        
        Private _textColumn04 As Global.System.Data.DataColumn
        
        Private _textColumn05 As Global.System.Data.DataColumn
        
        Private _textColumn06 As Global.System.Data.DataColumn
        
        Private _textColumn07 As Global.System.Data.DataColumn
        
        Private _textColumn08 As Global.System.Data.DataColumn
        
        Private _textColumn09 As Global.System.Data.DataColumn
        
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
        
        Private _textColumn25 As Global.System.Data.DataColumn
        
        Private _textColumn26 As Global.System.Data.DataColumn
        
        Private _textColumn27 As Global.System.Data.DataColumn
        
        Private _textColumn28 As Global.System.Data.DataColumn
        
        Private _textColumn29 As Global.System.Data.DataColumn
        
        Private _textColumn30 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Head of the delegate chain that OnRowChanging invokes. It is Nothing while no handler is
        ''' registered, and OnRowChanging checks for that before invoking.
        ''' </summary>
        Private _rowChangingHandler As RowChangeEventHandler2
        
        ''' <summary>
        ''' Head of the delegate chain that OnRowChanged invokes. It is managed by
        ''' AddRowChangedHandler and RemoveRowChangedHandler, and is Nothing when empty.
        ''' </summary>
        Private _rowChangedHandler As RowChangeEventHandler2
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name comes from StringTable by numeric key, and the containing DataSet
            ' finds this table by that name.
            Me.TableName = StringTable.GetString(1992172139)
            ' BeginInit and EndInit enclose the column and constraint setup, so the table is in
            ' its initialization state while the schema is assembled.
            Me.BeginInit
            ' BuildColumns has to run here, because this constructor has no source table to take
            ' columns from. Without it every column field stays Nothing and the getters return
            ' Nothing.
            Me.BuildColumns
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning DataSet, so otherwise the
            ' table keeps following the DataSet's default. For example, a DataSet with
            ' CaseSensitive False and a table with True gives True here; if both are False,
            ' nothing is assigned.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locales are compared through ToString, which is the culture name, so two
            ' distinct CultureInfo objects with the same name count as equal and are not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because the DataSet has no
            ' matching value to fall back on.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the schema and rows from the serialization info, so
            ' the columns already exist by name when InitColumns runs next.
            MyBase.New(info, context)
            ' Binds the fields to the restored columns. Without this call the getters would return
            ' Nothing even though the table has data.
            Me.InitColumns
        End Sub
        
        ''' <summary>
        ''' Returns the key column of this instance. After Clone, the copy returns its own column
        ''' object, not the source table's, because Clone rebinds the fields.
        ''' </summary>
        Public Function GetKeyColumn() As Global.System.Data.DataColumn
            Return Me._keyColumn
        End Function
        
        ''' <summary>
        ''' Each of the thirty text getters returns its matching field unchanged. It gives Nothing
        ''' if the field has not been bound yet, for example on a table made by the Friend
        ''' constructor before InitColumns.
        ''' </summary>
        Public Function GetTextColumn01() As Global.System.Data.DataColumn
            Return Me._textColumn01
        End Function
        
        Public Function GetTextColumn02() As Global.System.Data.DataColumn
            Return Me._textColumn02
        End Function
        
        Public Function GetTextColumn03() As Global.System.Data.DataColumn
            Return Me._textColumn03
        End Function
        
        Public Function GetTextColumn04() As Global.System.Data.DataColumn
            Return Me._textColumn04
        End Function
        
        Public Function GetTextColumn05() As Global.System.Data.DataColumn
            Return Me._textColumn05
        End Function
        
        Public Function GetTextColumn06() As Global.System.Data.DataColumn
            Return Me._textColumn06
        End Function
        
        Public Function GetTextColumn07() As Global.System.Data.DataColumn
            Return Me._textColumn07
        End Function
        
        Public Function GetTextColumn08() As Global.System.Data.DataColumn
            Return Me._textColumn08
        End Function
        
        Public Function GetTextColumn09() As Global.System.Data.DataColumn
            Return Me._textColumn09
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
        
        Public Function GetTextColumn25() As Global.System.Data.DataColumn
            Return Me._textColumn25
        End Function
        
        Public Function GetTextColumn26() As Global.System.Data.DataColumn
            Return Me._textColumn26
        End Function
        
        Public Function GetTextColumn27() As Global.System.Data.DataColumn
            Return Me._textColumn27
        End Function
        
        Public Function GetTextColumn28() As Global.System.Data.DataColumn
            Return Me._textColumn28
        End Function
        
        Public Function GetTextColumn29() As Global.System.Data.DataColumn
            Return Me._textColumn29
        End Function
        
        Public Function GetTextColumn30() As Global.System.Data.DataColumn
            Return Me._textColumn30
        End Function
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted. For example, after AcceptChanges on two rows, deleting one still leaves a
        ''' count of 2 until the next AcceptChanges.
        ''' </summary>
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        ''' <summary>
        ''' The index is zero-based, so valid values run from 0 to RowCount - 1. Any other value
        ''' makes the Rows indexer throw IndexOutOfRangeException. The cast holds because
        ''' NewRowFromBuilder makes every row of this table a 取引ナビMRow.
        ''' </summary>
        Public Function GetRowAt(ByVal index As Integer) As 取引ナビMRow
            Return CType(Me.Rows(index),取引ナビMRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChangingHandler(ByVal handler As RowChangeEventHandler2)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),RowChangeEventHandler2)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChangingHandler(ByVal handler As RowChangeEventHandler2)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),RowChangeEventHandler2)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChangedHandler(ByVal handler As RowChangeEventHandler2)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),RowChangeEventHandler2)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChangedHandler(ByVal handler As RowChangeEventHandler2)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),RowChangeEventHandler2)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeletingHandler(ByVal handler As RowChangeEventHandler2)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, handler),RowChangeEventHandler2)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeletingHandler(ByVal handler As RowChangeEventHandler2)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, handler),RowChangeEventHandler2)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeletedHandler(ByVal handler As RowChangeEventHandler2)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),RowChangeEventHandler2)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeletedHandler(ByVal handler As RowChangeEventHandler2)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),RowChangeEventHandler2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As 取引ナビMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddRowWithValues( _
                    ByVal id As Integer,  _
                    ByVal text01 As String,  _
                    ByVal text02 As String,  _
                    ByVal text03 As String,  _
                    ByVal text04 As String,  _
                    ByVal text05 As String,  _
                    ByVal text06 As String,  _
                    ByVal text07 As String,  _
                    ByVal text08 As String,  _
                    ByVal text09 As String,  _
                    ByVal text10 As String,  _
                    ByVal text11 As String,  _
                    ByVal text12 As String,  _
                    ByVal text13 As String,  _
                    ByVal text14 As String,  _
                    ByVal text15 As String,  _
                    ByVal text16 As String,  _
                    ByVal text17 As String,  _
                    ByVal text18 As String,  _
                    ByVal text19 As String,  _
                    ByVal text20 As String,  _
                    ByVal text21 As String,  _
                    ByVal text22 As String,  _
                    ByVal text23 As String,  _
                    ByVal text24 As String,  _
                    ByVal text25 As String,  _
                    ByVal text26 As String,  _
                    ByVal text27 As String,  _
                    ByVal text28 As String,  _
                    ByVal text29 As String,  _
                    ByVal text30 As String) As 取引ナビMRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds
            ' for this table.
            Dim row取引ナビMRow As 取引ナビMRow = CType(Me.NewRow,取引ナビMRow)
            ' The order matters: index 0 is the key and indexes 1 to 30 are text01 to text30,
            ' matching the order BuildColumns adds the columns. Swapping two text arguments would
            ' store them in the wrong columns without any error, because all thirty columns take
            ' strings.
            Dim columnValuesArray() As Object = New Object() {id, text01, text02, text03, text04, text05, text06, text07, text08, text09, text10, text11, text12, text13, text14, text15, text16, text17, text18, text19, text20, text21, text22, text23, text24, text25, text26, text27, text28, text29, text30}
            ' Assigning ItemArray sets every column at once. A Nothing string leaves its column at
            ' the default value, which is DBNull here because no default is set.
            row取引ナビMRow.ItemArray = columnValuesArray
            ' Adding a row whose id is already present throws ConstraintException. The exception
            ' leaves this method, so no row is returned and the table is unchanged.
            Me.Rows.Add(row取引ナビMRow)
            Return row取引ナビMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As 取引ナビMRow
            ' Find depends on the primary key set by the constraint in BuildColumns, and returns
            ' Nothing when no row matches. For example, with rows whose ids are 1 and 5,
            ' FindById(5) returns the second row and FindById(2) returns Nothing.
            Return CType(Me.Rows.Find(New Object() {id}),取引ナビMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance, which is why the cast back to
            ' InvoiceTable is valid.
            Dim cln As InvoiceTable = CType(MyBase.Clone,InvoiceTable)
            ' The copy's fields are rebound to its own columns. Without this step its getters
            ' could return columns that belong to another table.
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the concrete type lets base operations such as Clone produce an
            ' InvoiceTable instead of a plain DataTable.
            Return New InvoiceTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me._keyColumn = MyBase.Columns(StringTable.GetString(1992206404))
            Me._textColumn01 = MyBase.Columns(StringTable.GetString(1992219768))
            Me._textColumn02 = MyBase.Columns(StringTable.GetString(1992219760))
            Me._textColumn03 = MyBase.Columns(StringTable.GetString(1992219656))
            Me._textColumn04 = MyBase.Columns(StringTable.GetString(1992219648))
            Me._textColumn05 = MyBase.Columns(StringTable.GetString(1992219672))
            Me._textColumn06 = MyBase.Columns(StringTable.GetString(1992219664))
            Me._textColumn07 = MyBase.Columns(StringTable.GetString(1992219688))
            Me._textColumn08 = MyBase.Columns(StringTable.GetString(1992219680))
            Me._textColumn09 = MyBase.Columns(StringTable.GetString(1992219704))
            Me._textColumn10 = MyBase.Columns(StringTable.GetString(1992219696))
            Me._textColumn11 = MyBase.Columns(StringTable.GetString(1992219855))
            Me._textColumn12 = MyBase.Columns(StringTable.GetString(1992219846))
            Me._textColumn13 = MyBase.Columns(StringTable.GetString(1992219869))
            Me._textColumn14 = MyBase.Columns(StringTable.GetString(1992219860))
            Me._textColumn15 = MyBase.Columns(StringTable.GetString(1992219875))
            Me._textColumn16 = MyBase.Columns(StringTable.GetString(1992219898))
            Me._textColumn17 = MyBase.Columns(StringTable.GetString(1992219889))
            Me._textColumn18 = MyBase.Columns(StringTable.GetString(1992219784))
            Me._textColumn19 = MyBase.Columns(StringTable.GetString(1992219783))
            Me._textColumn20 = MyBase.Columns(StringTable.GetString(1992219806))
            Me._textColumn21 = MyBase.Columns(StringTable.GetString(1992219797))
            Me._textColumn22 = MyBase.Columns(StringTable.GetString(1992219820))
            Me._textColumn23 = MyBase.Columns(StringTable.GetString(1992219835))
            Me._textColumn24 = MyBase.Columns(StringTable.GetString(1992219826))
            Me._textColumn25 = MyBase.Columns(StringTable.GetString(1992219977))
            Me._textColumn26 = MyBase.Columns(StringTable.GetString(1992219968))
            Me._textColumn27 = MyBase.Columns(StringTable.GetString(1992219999))
            Me._textColumn28 = MyBase.Columns(StringTable.GetString(1992219990))
            Me._textColumn29 = MyBase.Columns(StringTable.GetString(1992220013))
            Me._textColumn30 = MyBase.Columns(StringTable.GetString(1992220004))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            ' The key column holds Integer values, with no expression. MappingType.Element writes
            ' it as a child element when the table is saved as XML.
            Me._keyColumn = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._keyColumn)
            Me._textColumn01 = New Global.System.Data.DataColumn(StringTable.GetString(1992219768), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Each text column gets two extended properties under the same pair of keys
            ' (1992196607 and 1992196518). The second property's value reuses the column's own
            ' name key, here 1992219768, while the first takes a different key for each column.
            ' The properties travel with the column's schema for any code that reads
            ' ExtendedProperties.
            Me._textColumn01.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220019))
            Me._textColumn01.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219768))
            ' The order of the Add calls sets each column's ordinal, and therefore the ItemArray
            ' layout that AddRowWithValues fills.
            MyBase.Columns.Add(Me._textColumn01)
            Me._textColumn02 = New Global.System.Data.DataColumn(StringTable.GetString(1992219760), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn02.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219917))
            Me._textColumn02.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219760))
            MyBase.Columns.Add(Me._textColumn02)
            Me._textColumn03 = New Global.System.Data.DataColumn(StringTable.GetString(1992219656), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn03.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219935))
            Me._textColumn03.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219656))
            MyBase.Columns.Add(Me._textColumn03)
            Me._textColumn04 = New Global.System.Data.DataColumn(StringTable.GetString(1992219648), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn04.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219945))
            Me._textColumn04.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219648))
            MyBase.Columns.Add(Me._textColumn04)
            Me._textColumn05 = New Global.System.Data.DataColumn(StringTable.GetString(1992219672), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn05.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219963))
            Me._textColumn05.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219672))
            MyBase.Columns.Add(Me._textColumn05)
            Me._textColumn06 = New Global.System.Data.DataColumn(StringTable.GetString(1992219664), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn06.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219957))
            Me._textColumn06.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219664))
            MyBase.Columns.Add(Me._textColumn06)
            Me._textColumn07 = New Global.System.Data.DataColumn(StringTable.GetString(1992219688), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn07.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220103))
            Me._textColumn07.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219688))
            MyBase.Columns.Add(Me._textColumn07)
            Me._textColumn08 = New Global.System.Data.DataColumn(StringTable.GetString(1992219680), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn08.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220113))
            Me._textColumn08.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219680))
            MyBase.Columns.Add(Me._textColumn08)
            Me._textColumn09 = New Global.System.Data.DataColumn(StringTable.GetString(1992219704), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn09.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220131))
            Me._textColumn09.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219704))
            MyBase.Columns.Add(Me._textColumn09)
            Me._textColumn10 = New Global.System.Data.DataColumn(StringTable.GetString(1992219696), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn10.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220157))
            Me._textColumn10.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219696))
            MyBase.Columns.Add(Me._textColumn10)
            Me._textColumn11 = New Global.System.Data.DataColumn(StringTable.GetString(1992219855), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn11.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220046))
            Me._textColumn11.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219855))
            MyBase.Columns.Add(Me._textColumn11)
            Me._textColumn12 = New Global.System.Data.DataColumn(StringTable.GetString(1992219846), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn12.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220063))
            Me._textColumn12.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219846))
            MyBase.Columns.Add(Me._textColumn12)
            Me._textColumn13 = New Global.System.Data.DataColumn(StringTable.GetString(1992219869), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn13.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220072))
            Me._textColumn13.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219869))
            MyBase.Columns.Add(Me._textColumn13)
            Me._textColumn14 = New Global.System.Data.DataColumn(StringTable.GetString(1992219860), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn14.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220089))
            Me._textColumn14.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219860))
            MyBase.Columns.Add(Me._textColumn14)
            Me._textColumn15 = New Global.System.Data.DataColumn(StringTable.GetString(1992219875), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn15.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220234))
            Me._textColumn15.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219875))
            MyBase.Columns.Add(Me._textColumn15)
            Me._textColumn16 = New Global.System.Data.DataColumn(StringTable.GetString(1992219898), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn16.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220251))
            Me._textColumn16.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219898))
            MyBase.Columns.Add(Me._textColumn16)
            Me._textColumn17 = New Global.System.Data.DataColumn(StringTable.GetString(1992219889), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn17.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220244))
            Me._textColumn17.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219889))
            MyBase.Columns.Add(Me._textColumn17)
            Me._textColumn18 = New Global.System.Data.DataColumn(StringTable.GetString(1992219784), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn18.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220261))
            Me._textColumn18.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219784))
            MyBase.Columns.Add(Me._textColumn18)
            Me._textColumn19 = New Global.System.Data.DataColumn(StringTable.GetString(1992219783), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn19.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220278))
            Me._textColumn19.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219783))
            MyBase.Columns.Add(Me._textColumn19)
            Me._textColumn20 = New Global.System.Data.DataColumn(StringTable.GetString(1992219806), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn20.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220167))
            Me._textColumn20.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219806))
            MyBase.Columns.Add(Me._textColumn20)
            Me._textColumn21 = New Global.System.Data.DataColumn(StringTable.GetString(1992219797), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn21.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220176))
            Me._textColumn21.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219797))
            MyBase.Columns.Add(Me._textColumn21)
            Me._textColumn22 = New Global.System.Data.DataColumn(StringTable.GetString(1992219820), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn22.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220193))
            Me._textColumn22.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219820))
            MyBase.Columns.Add(Me._textColumn22)
            Me._textColumn23 = New Global.System.Data.DataColumn(StringTable.GetString(1992219835), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn23.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220210))
            Me._textColumn23.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219835))
            MyBase.Columns.Add(Me._textColumn23)
            Me._textColumn24 = New Global.System.Data.DataColumn(StringTable.GetString(1992219826), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn24.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220355))
            Me._textColumn24.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219826))
            MyBase.Columns.Add(Me._textColumn24)
            Me._textColumn25 = New Global.System.Data.DataColumn(StringTable.GetString(1992219977), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn25.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220380))
            Me._textColumn25.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219977))
            MyBase.Columns.Add(Me._textColumn25)
            Me._textColumn26 = New Global.System.Data.DataColumn(StringTable.GetString(1992219968), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn26.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220397))
            Me._textColumn26.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219968))
            MyBase.Columns.Add(Me._textColumn26)
            Me._textColumn27 = New Global.System.Data.DataColumn(StringTable.GetString(1992219999), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn27.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220414))
            Me._textColumn27.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219999))
            MyBase.Columns.Add(Me._textColumn27)
            Me._textColumn28 = New Global.System.Data.DataColumn(StringTable.GetString(1992219990), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn28.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220303))
            Me._textColumn28.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219990))
            MyBase.Columns.Add(Me._textColumn28)
            Me._textColumn29 = New Global.System.Data.DataColumn(StringTable.GetString(1992220013), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn29.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220312))
            Me._textColumn29.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992220013))
            MyBase.Columns.Add(Me._textColumn29)
            Me._textColumn30 = New Global.System.Data.DataColumn(StringTable.GetString(1992220004), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._textColumn30.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220329))
            Me._textColumn30.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992220004))
            MyBase.Columns.Add(Me._textColumn30)
            ' The last argument, True, makes this unique constraint the table's primary key on the
            ' key column, which Rows.Find in FindById requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._keyColumn}, true))
            ' A null key is rejected, so a row from CreateRow that is added without an id throws
            ' NoNullAllowedException.
            Me._keyColumn.AllowDBNull = false
            Me._keyColumn.Unique = true
            ' Each of the thirty text columns gets the same MaxLength of 536870910 characters.
            ' Assigning a longer string to any of them throws ArgumentException.
            Me._textColumn01.MaxLength = 536870910
            Me._textColumn02.MaxLength = 536870910
            Me._textColumn03.MaxLength = 536870910
            Me._textColumn04.MaxLength = 536870910
            Me._textColumn05.MaxLength = 536870910
            Me._textColumn06.MaxLength = 536870910
            Me._textColumn07.MaxLength = 536870910
            Me._textColumn08.MaxLength = 536870910
            Me._textColumn09.MaxLength = 536870910
            Me._textColumn10.MaxLength = 536870910
            Me._textColumn11.MaxLength = 536870910
            Me._textColumn12.MaxLength = 536870910
            Me._textColumn13.MaxLength = 536870910
            Me._textColumn14.MaxLength = 536870910
            Me._textColumn15.MaxLength = 536870910
            Me._textColumn16.MaxLength = 536870910
            Me._textColumn17.MaxLength = 536870910
            Me._textColumn18.MaxLength = 536870910
            Me._textColumn19.MaxLength = 536870910
            Me._textColumn20.MaxLength = 536870910
            Me._textColumn21.MaxLength = 536870910
            Me._textColumn22.MaxLength = 536870910
            Me._textColumn23.MaxLength = 536870910
            Me._textColumn24.MaxLength = 536870910
            Me._textColumn25.MaxLength = 536870910
            Me._textColumn26.MaxLength = 536870910
            Me._textColumn27.MaxLength = 536870910
            Me._textColumn28.MaxLength = 536870910
            Me._textColumn29.MaxLength = 536870910
            Me._textColumn30.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function CreateRow() As 取引ナビMRow
            ' Returns a detached row with the key and every text column still DBNull. The caller
            ' sets at least the id and then passes the row to AddRow.
            Return CType(Me.NewRow,取引ナビMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this to build each row, which is what lets every cast to 取引ナビMRow in
            ' this class succeed.
            Return New 取引ナビMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, so arrays of rows it creates use
            ' 取引ナビMRow.
            Return GetType(取引ナビMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so listeners on the inherited RowChanged event run before
            ' the handlers in this chain.
            MyBase.OnRowChanged(e)
            ' The field is copied to a local before the Nothing check. A concurrent removal of the
            ' last handler therefore cannot empty the chain between the check and the call.
            Dim handler As RowChangeEventHandler2 = Me._rowChangedHandler
            If (handler IsNot Nothing) Then
                ' Each handler receives this table and a RowChangeEvent2 with the typed row and
                ' the original action, such as Add or Change.
                handler.Invoke(Me, New RowChangeEvent2(CType(e.Row,取引ナビMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The inherited RowChanging listeners run first. An exception from them or from this
            ' chain propagates out of the call that made the change.
            MyBase.OnRowChanging(e)
            ' Same local copy as in OnRowChanged, so a concurrent removal cannot empty the chain
            ' between the check and the invocation.
            Dim handler As RowChangeEventHandler2 = Me._rowChangingHandler
            If (handler IsNot Nothing) Then
                handler.Invoke(Me, New RowChangeEvent2(CType(e.Row,取引ナビMRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
