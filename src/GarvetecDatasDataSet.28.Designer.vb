Option Strict Off
Option Explicit On

Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class AcquisitionToolFTable
        Inherits Global.System.Data.TypedTableBase(Of 取得ツールFRow)
        
        Public Function GetTextColumn4() As Global.System.Data.DataColumn
            Return Me._column5
        End Function
        
        Public Function GetTextColumn5() As Global.System.Data.DataColumn
            Return Me._column6
        End Function
        
        Public Function GetTextColumn6() As Global.System.Data.DataColumn
            Return Me._column7
        End Function
        
        Public Function GetTextColumn7() As Global.System.Data.DataColumn
            Return Me._column8
        End Function
        
        Public Function GetTextColumn8() As Global.System.Data.DataColumn
            Return Me._column9
        End Function
        
        Public Function GetTextColumn9() As Global.System.Data.DataColumn
            Return Me._column10
        End Function
        
        Public Function GetTextColumn10() As Global.System.Data.DataColumn
            Return Me._column11
        End Function
        
        Public Function GetTextColumn11() As Global.System.Data.DataColumn
            Return Me._column12
        End Function
        
        Public Function GetTextColumn12() As Global.System.Data.DataColumn
            Return Me._column13
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As 取得ツールFRow
            Return CType(Me.Rows(index),取得ツールFRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChangingHandler(ByVal handler As AcquisitionToolFRowChangeEventHandler)
            Me._rowChangeHandler1 = CType(Global.System.Delegate.Combine(Me._rowChangeHandler1, handler),AcquisitionToolFRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChangingHandler(ByVal handler As AcquisitionToolFRowChangeEventHandler)
            Me._rowChangeHandler1 = CType(Global.System.Delegate.Remove(Me._rowChangeHandler1, handler),AcquisitionToolFRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChangedHandler(ByVal handler As AcquisitionToolFRowChangeEventHandler)
            Me._rowChangeHandler2 = CType(Global.System.Delegate.Combine(Me._rowChangeHandler2, handler),AcquisitionToolFRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChangedHandler(ByVal handler As AcquisitionToolFRowChangeEventHandler)
            Me._rowChangeHandler2 = CType(Global.System.Delegate.Remove(Me._rowChangeHandler2, handler),AcquisitionToolFRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeletingHandler(ByVal handler As AcquisitionToolFRowChangeEventHandler)
            Me._rowChangeHandler3 = CType(Global.System.Delegate.Combine(Me._rowChangeHandler3, handler),AcquisitionToolFRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeletingHandler(ByVal handler As AcquisitionToolFRowChangeEventHandler)
            Me._rowChangeHandler3 = CType(Global.System.Delegate.Remove(Me._rowChangeHandler3, handler),AcquisitionToolFRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeletedHandler(ByVal handler As AcquisitionToolFRowChangeEventHandler)
            Me._rowChangeHandler4 = CType(Global.System.Delegate.Combine(Me._rowChangeHandler4, handler),AcquisitionToolFRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeletedHandler(ByVal handler As AcquisitionToolFRowChangeEventHandler)
            Me._rowChangeHandler4 = CType(Global.System.Delegate.Remove(Me._rowChangeHandler4, handler),AcquisitionToolFRowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal 取得ツールFRow0 As 取得ツールFRow)
            Me.Rows.Add(取得ツールFRow0)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddRowWithValues( _
                    ByVal 課分 As Integer,  _
                    ByVal 業界 As String,  _
                    ByVal 業態 As String,  _
                    ByVal 業種 As String,  _
                    ByVal 事業所ｺｰﾄﾞ表示順１ As String,  _
                    ByVal 事業所ｺｰﾄﾞ表示順２ As String,  _
                    ByVal 事業所所在 As String,  _
                    ByVal 事業所名 As String,  _
                    ByVal 事業所電話 As String,  _
                    ByVal 属性 As String,  _
                    ByVal 拡張 As String,  _
                    ByVal 登録日 As String,  _
                    ByVal 登録時刻 As String) As 取得ツールFRow
            Dim rowget取得ツールFRow As 取得ツールFRow = CType(Me.NewRow,取得ツールFRow)
            Dim columnValuesArray() As Object = New Object() {課分, 業界, 業態, 業種, 事業所ｺｰﾄﾞ表示順１, 事業所ｺｰﾄﾞ表示順２, 事業所所在, 事業所名, 事業所電話, 属性, 拡張, 登録日, 登録時刻}
            rowget取得ツールFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowget取得ツールFRow)
            Return rowget取得ツールFRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindRow(ByVal 課分 As Integer) As 取得ツールFRow
            Return CType(Me.Rows.Find(New Object() {課分}),取得ツールFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcquisitionToolFTable = CType(MyBase.Clone,AcquisitionToolFTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcquisitionToolFTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me._column1 = MyBase.Columns(StringTable.GetString(1992206404))
            Me._column2 = MyBase.Columns(StringTable.GetString(1992178597))
            Me._column3 = MyBase.Columns(StringTable.GetString(1992196142))
            Me._column4 = MyBase.Columns(StringTable.GetString(1992196155))
            Me._column5 = MyBase.Columns(StringTable.GetString(1992196096))
            Me._column6 = MyBase.Columns(StringTable.GetString(1992196113))
            Me._column7 = MyBase.Columns(StringTable.GetString(1992179020))
            Me._column8 = MyBase.Columns(StringTable.GetString(1992196306))
            Me._column9 = MyBase.Columns(StringTable.GetString(1992179048))
            Me._column10 = MyBase.Columns(StringTable.GetString(1992178997))
            Me._column11 = MyBase.Columns(StringTable.GetString(1992179142))
            Me._column12 = MyBase.Columns(StringTable.GetString(1992179159))
            Me._column13 = MyBase.Columns(StringTable.GetString(1992178987))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildSchema()
            Me._column1 = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column1)
            Me._column2 = New Global.System.Data.DataColumn(StringTable.GetString(1992178597), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column2)
            Me._column3 = New Global.System.Data.DataColumn(StringTable.GetString(1992196142), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column3)
            Me._column4 = New Global.System.Data.DataColumn(StringTable.GetString(1992196155), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column4)
            Me._column5 = New Global.System.Data.DataColumn(StringTable.GetString(1992196096), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column5)
            Me._column6 = New Global.System.Data.DataColumn(StringTable.GetString(1992196113), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column6)
            Me._column7 = New Global.System.Data.DataColumn(StringTable.GetString(1992179020), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column7)
            Me._column8 = New Global.System.Data.DataColumn(StringTable.GetString(1992196306), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column8.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992196498))
            Me._column8.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992196306))
            MyBase.Columns.Add(Me._column8)
            Me._column9 = New Global.System.Data.DataColumn(StringTable.GetString(1992179048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column9)
            Me._column10 = New Global.System.Data.DataColumn(StringTable.GetString(1992178997), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column10)
            Me._column11 = New Global.System.Data.DataColumn(StringTable.GetString(1992179142), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column11)
            Me._column12 = New Global.System.Data.DataColumn(StringTable.GetString(1992179159), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column12)
            Me._column13 = New Global.System.Data.DataColumn(StringTable.GetString(1992178987), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column13)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._column1}, true))
            Me._column1.AllowDBNull = false
            Me._column1.Unique = true
            Me._column2.MaxLength = 255
            Me._column3.MaxLength = 255
            Me._column4.MaxLength = 255
            Me._column5.MaxLength = 255
            Me._column6.MaxLength = 255
            Me._column7.MaxLength = 255
            Me._column8.MaxLength = 255
            Me._column9.MaxLength = 255
            Me._column10.MaxLength = 255
            Me._column11.MaxLength = 255
            Me._column12.MaxLength = 255
            Me._column13.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function CreateRow() As 取得ツールFRow
            Return CType(Me.NewRow,取得ツールFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 取得ツールFRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(取得ツールFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangeHandler2) Is Nothing) Then
                Dim handler As AcquisitionToolFRowChangeEventHandler = Me._rowChangeHandler2
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AcquisitionToolFRowChangeEvent(CType(e.Row,取得ツールFRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangeHandler1) Is Nothing) Then
                Dim handler As AcquisitionToolFRowChangeEventHandler = Me._rowChangeHandler1
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AcquisitionToolFRowChangeEvent(CType(e.Row,取得ツールFRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowChangeHandler4) Is Nothing) Then
                Dim handler As AcquisitionToolFRowChangeEventHandler = Me._rowChangeHandler4
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AcquisitionToolFRowChangeEvent(CType(e.Row,取得ツールFRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowChangeHandler3) Is Nothing) Then
                Dim handler As AcquisitionToolFRowChangeEventHandler = Me._rowChangeHandler3
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AcquisitionToolFRowChangeEvent(CType(e.Row,取得ツールFRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal 取得ツールFRow0 As 取得ツールFRow)
            Me.Rows.Remove(取得ツールFRow0)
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
            attribute2.FixedValue = StringTable.GetString(1992190914)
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
    Public NotInheritable Class AcquisitionToolFRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _changedRow As 取得ツールFRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 取得ツールFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._changedRow = row
            Me._rowAction = action
        End Sub
        
        Public Function ChangedRow() As 取得ツールFRow
            Return Me._changedRow
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class AcquisitionToolRTable
        Inherits Global.System.Data.TypedTableBase(Of 取得ツールRRow)
        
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
        
        Private _rowChangingHandler As AcquisitionToolRRowChangeEventHandler
        
        Private _rowChangedHandler As AcquisitionToolRRowChangeEventHandler
        
        Private _rowDeletingHandler As AcquisitionToolRRowChangeEventHandler
        
        Private _rowDeletedHandler As AcquisitionToolRRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(1992191991)
            Me.BeginInit
            Me.InitClass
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
            Me.InitializeColumns
        End Sub
        
        Public Function GetKeyColumn() As Global.System.Data.DataColumn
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
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As 取得ツールRRow
            Return CType(Me.Rows(index),取得ツールRRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChangingHandler(ByVal handler As AcquisitionToolRRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),AcquisitionToolRRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChangingHandler(ByVal handler As AcquisitionToolRRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),AcquisitionToolRRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChangedHandler(ByVal handler As AcquisitionToolRRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),AcquisitionToolRRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChangedHandler(ByVal handler As AcquisitionToolRRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),AcquisitionToolRRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeletingHandler(ByVal handler As AcquisitionToolRRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, handler),AcquisitionToolRRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeletingHandler(ByVal handler As AcquisitionToolRRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, handler),AcquisitionToolRRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeletedHandler(ByVal handler As AcquisitionToolRRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),AcquisitionToolRRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeletedHandler(ByVal handler As AcquisitionToolRRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),AcquisitionToolRRowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As 取得ツールRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddRowWithValues( _
                    ByVal 課分 As Integer,  _
                    ByVal 業界 As String,  _
                    ByVal 業態 As String,  _
                    ByVal 業種 As String,  _
                    ByVal 事業所ｺｰﾄﾞ表示順１ As String,  _
                    ByVal 事業所ｺｰﾄﾞ表示順２ As String,  _
                    ByVal 事業所所在 As String,  _
                    ByVal 事業所名 As String,  _
                    ByVal 事業所電話 As String,  _
                    ByVal 属性 As String,  _
                    ByVal 拡張 As String,  _
                    ByVal 登録日 As String,  _
                    ByVal 登録時刻 As String) As 取得ツールRRow
            Dim row取得ツールRRow As 取得ツールRRow = CType(Me.NewRow,取得ツールRRow)
            Dim columnValuesArray() As Object = New Object() {課分, 業界, 業態, 業種, 事業所ｺｰﾄﾞ表示順１, 事業所ｺｰﾄﾞ表示順２, 事業所所在, 事業所名, 事業所電話, 属性, 拡張, 登録日, 登録時刻}
            row取得ツールRRow.ItemArray = columnValuesArray
            Me.Rows.Add(row取得ツールRRow)
            Return row取得ツールRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindRow(ByVal 課分 As Integer) As 取得ツールRRow
            Return CType(Me.Rows.Find(New Object() {課分}),取得ツールRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcquisitionToolRTable = CType(MyBase.Clone,AcquisitionToolRTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcquisitionToolRTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me._idColumn = MyBase.Columns(StringTable.GetString(1992206404))
            Me._textColumn1 = MyBase.Columns(StringTable.GetString(1992178597))
            Me._textColumn2 = MyBase.Columns(StringTable.GetString(1992196142))
            Me._textColumn3 = MyBase.Columns(StringTable.GetString(1992196155))
            Me._textColumn4 = MyBase.Columns(StringTable.GetString(1992196096))
            Me._textColumn5 = MyBase.Columns(StringTable.GetString(1992196113))
            Me._textColumn6 = MyBase.Columns(StringTable.GetString(1992179020))
            Me._textColumn7 = MyBase.Columns(StringTable.GetString(1992196306))
            Me._textColumn8 = MyBase.Columns(StringTable.GetString(1992179048))
            Me._textColumn9 = MyBase.Columns(StringTable.GetString(1992178997))
            Me._textColumn10 = MyBase.Columns(StringTable.GetString(1992179142))
            Me._textColumn11 = MyBase.Columns(StringTable.GetString(1992179159))
            Me._textColumn12 = MyBase.Columns(StringTable.GetString(1992178987))
        End Sub
        
    End Class
    
End Class
