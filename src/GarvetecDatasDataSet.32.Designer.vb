Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class CompletedNaviCDataTable
        Inherits Global.System.Data.TypedTableBase(Of 完了ナビCRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = StringTable.GetString(1992195497)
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
    Public NotInheritable Class CRowChangeEventArgs
        Inherits Global.System.EventArgs
        
        Private _row As 完了ナビCRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 完了ナビCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function Row() As 完了ナビCRow
            Return Me._row
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class CompletionNaviDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As 完了ナビDRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 完了ナビDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function Row() As 完了ナビDRow
            Return Me._row
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class CompletionNaviDTable
        Inherits Global.System.Data.TypedTableBase(Of 完了ナビDRow)
        
        Private _column01 As Global.System.Data.DataColumn
        
        Private _column02 As Global.System.Data.DataColumn
        
        Private _column03 As Global.System.Data.DataColumn
        
        Private _column04 As Global.System.Data.DataColumn
        
        Private _column05 As Global.System.Data.DataColumn
        
        Private _column06 As Global.System.Data.DataColumn
        
        Private _column07 As Global.System.Data.DataColumn
        
        Private _column08 As Global.System.Data.DataColumn
        
        Private _column09 As Global.System.Data.DataColumn
        
        Private _column10 As Global.System.Data.DataColumn
        
        Private _column11 As Global.System.Data.DataColumn
        
        Private _column12 As Global.System.Data.DataColumn
        
        Private _column13 As Global.System.Data.DataColumn
        
        Private _column14 As Global.System.Data.DataColumn
        
        Private _column15 As Global.System.Data.DataColumn
        
        Private _column16 As Global.System.Data.DataColumn
        
        Private _column17 As Global.System.Data.DataColumn
        
        Private _column18 As Global.System.Data.DataColumn
        
        Private _column19 As Global.System.Data.DataColumn
        
        Private _column20 As Global.System.Data.DataColumn
        
        Private _column21 As Global.System.Data.DataColumn
        
        Private _column22 As Global.System.Data.DataColumn
        
        Private _column23 As Global.System.Data.DataColumn
        
        Private _column24 As Global.System.Data.DataColumn
        
        Private _column25 As Global.System.Data.DataColumn
        
        Private _column26 As Global.System.Data.DataColumn
        
        Private _column27 As Global.System.Data.DataColumn
        
        Private _column28 As Global.System.Data.DataColumn
        
        Private _column29 As Global.System.Data.DataColumn
        
        Private _column30 As Global.System.Data.DataColumn
        
        Private _column31 As Global.System.Data.DataColumn
        
        Private _rowChanged As CompletionNaviDRowChangeHandler
        
        Private _rowChangedHandler As CompletionNaviDRowChangeHandler
        
        Private _rowDeleted As CompletionNaviDRowChangeHandler
        
        Private _rowDeletedHandler As CompletionNaviDRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(1992193850)
            Me.BeginInit
            Me.InitializeColumns
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitColumns
        End Sub
        
        Public Function Column01() As Global.System.Data.DataColumn
            Return Me._column01
        End Function
        
        Public Function Column02() As Global.System.Data.DataColumn
            Return Me._column02
        End Function
        
        Public Function Column03() As Global.System.Data.DataColumn
            Return Me._column03
        End Function
        
        Public Function Column04() As Global.System.Data.DataColumn
            Return Me._column04
        End Function
        
        Public Function Column05() As Global.System.Data.DataColumn
            Return Me._column05
        End Function
        
        Public Function Column06() As Global.System.Data.DataColumn
            Return Me._column06
        End Function
        
        Public Function Column07() As Global.System.Data.DataColumn
            Return Me._column07
        End Function
        
        Public Function Column08() As Global.System.Data.DataColumn
            Return Me._column08
        End Function
        
        Public Function Column09() As Global.System.Data.DataColumn
            Return Me._column09
        End Function
        
        Public Function Column10() As Global.System.Data.DataColumn
            Return Me._column10
        End Function
        
        Public Function Column11() As Global.System.Data.DataColumn
            Return Me._column11
        End Function
        
        Public Function Column12() As Global.System.Data.DataColumn
            Return Me._column12
        End Function
        
        Public Function Column13() As Global.System.Data.DataColumn
            Return Me._column13
        End Function
        
        Public Function Column14() As Global.System.Data.DataColumn
            Return Me._column14
        End Function
        
        Public Function Column15() As Global.System.Data.DataColumn
            Return Me._column15
        End Function
        
        Public Function Column16() As Global.System.Data.DataColumn
            Return Me._column16
        End Function
        
        Public Function Column17() As Global.System.Data.DataColumn
            Return Me._column17
        End Function
        
        Public Function Column18() As Global.System.Data.DataColumn
            Return Me._column18
        End Function
        
        Public Function Column19() As Global.System.Data.DataColumn
            Return Me._column19
        End Function
        
        Public Function Column20() As Global.System.Data.DataColumn
            Return Me._column20
        End Function
        
        Public Function Column21() As Global.System.Data.DataColumn
            Return Me._column21
        End Function
        
        Public Function Column22() As Global.System.Data.DataColumn
            Return Me._column22
        End Function
        
        Public Function Column23() As Global.System.Data.DataColumn
            Return Me._column23
        End Function
        
        Public Function Column24() As Global.System.Data.DataColumn
            Return Me._column24
        End Function
        
        Public Function Column25() As Global.System.Data.DataColumn
            Return Me._column25
        End Function
        
        Public Function Column26() As Global.System.Data.DataColumn
            Return Me._column26
        End Function
        
        Public Function Column27() As Global.System.Data.DataColumn
            Return Me._column27
        End Function
        
        Public Function Column28() As Global.System.Data.DataColumn
            Return Me._column28
        End Function
        
        Public Function Column29() As Global.System.Data.DataColumn
            Return Me._column29
        End Function
        
        Public Function Column30() As Global.System.Data.DataColumn
            Return Me._column30
        End Function
        
        Public Function Column31() As Global.System.Data.DataColumn
            Return Me._column31
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As 完了ナビDRow
            Return CType(Me.Rows(index),完了ナビDRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChanged(ByVal handler As CompletionNaviDRowChangeHandler)
            Me._rowChanged = CType(Global.System.Delegate.Combine(Me._rowChanged, handler),CompletionNaviDRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChanged(ByVal handler As CompletionNaviDRowChangeHandler)
            Me._rowChanged = CType(Global.System.Delegate.Remove(Me._rowChanged, handler),CompletionNaviDRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChanging(ByVal handler As CompletionNaviDRowChangeHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),CompletionNaviDRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChanging(ByVal handler As CompletionNaviDRowChangeHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),CompletionNaviDRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeleted(ByVal handler As CompletionNaviDRowChangeHandler)
            Me._rowDeleted = CType(Global.System.Delegate.Combine(Me._rowDeleted, handler),CompletionNaviDRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeleted(ByVal handler As CompletionNaviDRowChangeHandler)
            Me._rowDeleted = CType(Global.System.Delegate.Remove(Me._rowDeleted, handler),CompletionNaviDRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeleting(ByVal handler As CompletionNaviDRowChangeHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),CompletionNaviDRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeleting(ByVal handler As CompletionNaviDRowChangeHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),CompletionNaviDRowChangeHandler)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRow(ByVal row As 完了ナビDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddRowFromValues( _
                    ByVal value01 As Integer,  _
                    ByVal value02 As String,  _
                    ByVal value03 As String,  _
                    ByVal value04 As String,  _
                    ByVal value05 As String,  _
                    ByVal value06 As String,  _
                    ByVal value07 As String,  _
                    ByVal value08 As String,  _
                    ByVal value09 As String,  _
                    ByVal value10 As String,  _
                    ByVal value11 As String,  _
                    ByVal value12 As String,  _
                    ByVal value13 As String,  _
                    ByVal value14 As String,  _
                    ByVal value15 As String,  _
                    ByVal value16 As String,  _
                    ByVal value17 As String,  _
                    ByVal value18 As String,  _
                    ByVal value19 As String,  _
                    ByVal value20 As String,  _
                    ByVal value21 As String,  _
                    ByVal value22 As String,  _
                    ByVal value23 As String,  _
                    ByVal value24 As String,  _
                    ByVal value25 As String,  _
                    ByVal value26 As String,  _
                    ByVal value27 As String,  _
                    ByVal value28 As String,  _
                    ByVal value29 As String,  _
                    ByVal value30 As String,  _
                    ByVal value31 As String) As 完了ナビDRow
            Dim new完了ナビDRow As 完了ナビDRow = CType(Me.NewRow,完了ナビDRow)
            Dim columnValuesArray() As Object = New Object() {value01, value02, value03, value04, value05, value06, value07, value08, value09, value10, value11, value12, value13, value14, value15, value16, value17, value18, value19, value20, value21, value22, value23, value24, value25, value26, value27, value28, value29, value30, value31}
            new完了ナビDRow.ItemArray = columnValuesArray
            Me.Rows.Add(new完了ナビDRow)
            Return new完了ナビDRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindRow(ByVal value01 As Integer) As 完了ナビDRow
            Return CType(Me.Rows.Find(New Object() {value01}),完了ナビDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompletionNaviDTable = CType(MyBase.Clone,CompletionNaviDTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompletionNaviDTable()
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitColumns()
            Me._column01 = MyBase.Columns(StringTable.GetString(1992206404))
            Me._column02 = MyBase.Columns(StringTable.GetString(1992219768))
            Me._column03 = MyBase.Columns(StringTable.GetString(1992219760))
            Me._column04 = MyBase.Columns(StringTable.GetString(1992219656))
            Me._column05 = MyBase.Columns(StringTable.GetString(1992219648))
            Me._column06 = MyBase.Columns(StringTable.GetString(1992219672))
            Me._column07 = MyBase.Columns(StringTable.GetString(1992219664))
            Me._column08 = MyBase.Columns(StringTable.GetString(1992219688))
            Me._column09 = MyBase.Columns(StringTable.GetString(1992219680))
            Me._column10 = MyBase.Columns(StringTable.GetString(1992219704))
            Me._column11 = MyBase.Columns(StringTable.GetString(1992219696))
            Me._column12 = MyBase.Columns(StringTable.GetString(1992219855))
            Me._column13 = MyBase.Columns(StringTable.GetString(1992219846))
            Me._column14 = MyBase.Columns(StringTable.GetString(1992219869))
            Me._column15 = MyBase.Columns(StringTable.GetString(1992219860))
            Me._column16 = MyBase.Columns(StringTable.GetString(1992219875))
            Me._column17 = MyBase.Columns(StringTable.GetString(1992219898))
            Me._column18 = MyBase.Columns(StringTable.GetString(1992219889))
            Me._column19 = MyBase.Columns(StringTable.GetString(1992219784))
            Me._column20 = MyBase.Columns(StringTable.GetString(1992219783))
            Me._column21 = MyBase.Columns(StringTable.GetString(1992219806))
            Me._column22 = MyBase.Columns(StringTable.GetString(1992219797))
            Me._column23 = MyBase.Columns(StringTable.GetString(1992219820))
            Me._column24 = MyBase.Columns(StringTable.GetString(1992219835))
            Me._column25 = MyBase.Columns(StringTable.GetString(1992219826))
            Me._column26 = MyBase.Columns(StringTable.GetString(1992219977))
            Me._column27 = MyBase.Columns(StringTable.GetString(1992219968))
            Me._column28 = MyBase.Columns(StringTable.GetString(1992219999))
            Me._column29 = MyBase.Columns(StringTable.GetString(1992219990))
            Me._column30 = MyBase.Columns(StringTable.GetString(1992220013))
            Me._column31 = MyBase.Columns(StringTable.GetString(1992220004))
        End Sub
        
    End Class
    
End Class
