Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet

    Partial Public NotInheritable Class ShippingOptionDataTable
        Inherits Global.System.Data.TypedTableBase(Of 発送OptionRow)

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRowChangingHandler(ByVal e As ShippingOptionRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, e), ShippingOptionRowChangeEventHandler)
        End Sub

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub AddRowChangedHandler(ByVal e As ShippingOptionRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, e), ShippingOptionRowChangeEventHandler)
        End Sub

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRowChangedHandler(ByVal e As ShippingOptionRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, e), ShippingOptionRowChangeEventHandler)
        End Sub

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub AddRowDeletingHandler(ByVal e As ShippingOptionRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, e), ShippingOptionRowChangeEventHandler)
        End Sub

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRowDeletingHandler(ByVal e As ShippingOptionRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, e), ShippingOptionRowChangeEventHandler)
        End Sub

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub AddRowDeletedHandler(ByVal e As ShippingOptionRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, e), ShippingOptionRowChangeEventHandler)
        End Sub

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRowDeletedHandler(ByVal e As ShippingOptionRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, e), ShippingOptionRowChangeEventHandler)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddRow(ByVal row As 発送OptionRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddRow(ByVal id As Integer, ByVal option2 As String, ByVal option3 As String, ByVal option4 As String, ByVal option5 As String, ByVal option6 As String, ByVal option7 As String, ByVal option8 As String, ByVal option9 As String, ByVal option10 As String, ByVal option11 As String) As 発送OptionRow
            Dim shippingOptionRow As 発送OptionRow = CType(Me.NewRow, 発送OptionRow)
            Dim columnValuesArray() As Object = New Object() {id, option2, option3, option4, option5, option6, option7, option8, option9, option10, option11}
            shippingOptionRow.ItemArray = columnValuesArray
            Me.Rows.Add(shippingOptionRow)
            Return shippingOptionRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindById(ByVal id As Integer) As 発送OptionRow
            Return CType(Me.Rows.Find(New Object() {id}), 発送OptionRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShippingOptionDataTable = CType(MyBase.Clone, ShippingOptionDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShippingOptionDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns(StringTable.GetString(1992206404))
            Me._optionColumn2 = MyBase.Columns(StringTable.GetString(1992272122))
            Me._optionColumn3 = MyBase.Columns(StringTable.GetString(1992272011))
            Me._optionColumn4 = MyBase.Columns(StringTable.GetString(1992178839))
            Me._optionColumn5 = MyBase.Columns(StringTable.GetString(1992178612))
            Me._optionColumn6 = MyBase.Columns(StringTable.GetString(1992178752))
            Me._optionColumn7 = MyBase.Columns(StringTable.GetString(1992178780))
            Me._optionColumn8 = MyBase.Columns(StringTable.GetString(1992178792))
            Me._optionColumn9 = MyBase.Columns(StringTable.GetString(1992178788))
            Me._optionColumn10 = MyBase.Columns(StringTable.GetString(1992178800))
            Me._optionColumn11 = MyBase.Columns(StringTable.GetString(1992271944))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._optionColumn2 = New Global.System.Data.DataColumn(StringTable.GetString(1992272122), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn2)
            Me._optionColumn3 = New Global.System.Data.DataColumn(StringTable.GetString(1992272011), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._optionColumn3.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992272000))
            Me._optionColumn3.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992272011))
            MyBase.Columns.Add(Me._optionColumn3)
            Me._optionColumn4 = New Global.System.Data.DataColumn(StringTable.GetString(1992178839), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn4)
            Me._optionColumn5 = New Global.System.Data.DataColumn(StringTable.GetString(1992178612), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn5)
            Me._optionColumn6 = New Global.System.Data.DataColumn(StringTable.GetString(1992178752), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn6)
            Me._optionColumn7 = New Global.System.Data.DataColumn(StringTable.GetString(1992178780), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn7)
            Me._optionColumn8 = New Global.System.Data.DataColumn(StringTable.GetString(1992178792), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn8)
            Me._optionColumn9 = New Global.System.Data.DataColumn(StringTable.GetString(1992178788), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn9)
            Me._optionColumn10 = New Global.System.Data.DataColumn(StringTable.GetString(1992178800), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn10)
            Me._optionColumn11 = New Global.System.Data.DataColumn(StringTable.GetString(1992271944), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn11)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._idColumn}, True))
            Me._idColumn.AllowDBNull = False
            Me._idColumn.Unique = True
            Me._optionColumn2.MaxLength = 255
            Me._optionColumn3.MaxLength = 255
            Me._optionColumn4.MaxLength = 255
            Me._optionColumn5.MaxLength = 255
            Me._optionColumn6.MaxLength = 255
            Me._optionColumn7.MaxLength = 255
            Me._optionColumn8.MaxLength = 255
            Me._optionColumn9.MaxLength = 255
            Me._optionColumn10.MaxLength = 255
            Me._optionColumn11.MaxLength = 255
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewShippingOptionRow() As 発送OptionRow
            Return CType(Me.NewRow, 発送OptionRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 発送OptionRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(発送OptionRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            Dim handler As ShippingOptionRowChangeEventHandler = Me._rowChangedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ShippingOptionRowChangeEvent(CType(e.Row, 発送OptionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            Dim handler As ShippingOptionRowChangeEventHandler = Me._rowChangingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ShippingOptionRowChangeEvent(CType(e.Row, 発送OptionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            Dim handler As ShippingOptionRowChangeEventHandler = Me._rowDeletedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ShippingOptionRowChangeEvent(CType(e.Row, 発送OptionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            Dim handler As ShippingOptionRowChangeEventHandler = Me._rowDeletingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ShippingOptionRowChangeEvent(CType(e.Row, 発送OptionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveRow(ByVal row As 発送OptionRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = StringTable.GetString(1992272041)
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public NotInheritable Class Template3RowChangeEvent
        Inherits Global.System.EventArgs

        Private _row As 定型文3Row

        Private _action As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As 定型文3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub

        Public Function GetRow() As 定型文3Row
            Return Me._row
        End Function

        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public NotInheritable Class ProfileTable
        Inherits Global.System.Data.TypedTableBase(Of 定型文4Row)

        Private _idColumn As Global.System.Data.DataColumn

        Private _nameColumn As Global.System.Data.DataColumn

        Private _bodyColumn As Global.System.Data.DataColumn

        Private _rowChangingHandler As Template4RowChangeEventHandler

        Private _rowChangedHandler As Template4RowChangeEventHandler

        Private _rowDeletingHandler As Template4RowChangeEventHandler

        Private _rowDeletedHandler As Template4RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(1992187163)
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        Public Function GetIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function

        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function

        Public Function GetBodyColumn() As Global.System.Data.DataColumn
            Return Me._bodyColumn
        End Function

        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function

        Public Function GetRow(ByVal index As Integer) As 定型文4Row
            Return CType(Me.Rows(index), 定型文4Row)
        End Function

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub AddRowChangingHandler(ByVal e As Template4RowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, e), Template4RowChangeEventHandler)
        End Sub

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRowChangingHandler(ByVal e As Template4RowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, e), Template4RowChangeEventHandler)
        End Sub

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub AddRowChangedHandler(ByVal e As Template4RowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, e), Template4RowChangeEventHandler)
        End Sub

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRowChangedHandler(ByVal e As Template4RowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, e), Template4RowChangeEventHandler)
        End Sub

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub AddRowDeletingHandler(ByVal e As Template4RowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, e), Template4RowChangeEventHandler)
        End Sub

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRowDeletingHandler(ByVal e As Template4RowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, e), Template4RowChangeEventHandler)
        End Sub

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub AddRowDeletedHandler(ByVal e As Template4RowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, e), Template4RowChangeEventHandler)
        End Sub

        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRowDeletedHandler(ByVal e As Template4RowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, e), Template4RowChangeEventHandler)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddRow(ByVal row As 定型文4Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddRow(ByVal id As Integer, ByVal name As String, ByVal body As String) As 定型文4Row
            Dim template4Row As 定型文4Row = CType(Me.NewRow, 定型文4Row)
            Dim columnValuesArray() As Object = New Object() {id, name, body}
            template4Row.ItemArray = columnValuesArray
            Me.Rows.Add(template4Row)
            Return template4Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindById(ByVal id As Integer) As 定型文4Row
            Return CType(Me.Rows.Find(New Object() {id}), 定型文4Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProfileTable = CType(MyBase.Clone, ProfileTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProfileTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns(StringTable.GetString(1992206404))
            Me._nameColumn = MyBase.Columns(StringTable.GetString(1992219517))
            Me._bodyColumn = MyBase.Columns(StringTable.GetString(1992186507))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._nameColumn = New Global.System.Data.DataColumn(StringTable.GetString(1992219517), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._bodyColumn = New Global.System.Data.DataColumn(StringTable.GetString(1992186507), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._bodyColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._idColumn}, True))
            Me._idColumn.AllowDBNull = False
            Me._idColumn.Unique = True
            Me._nameColumn.MaxLength = 255
            Me._bodyColumn.MaxLength = 536870910
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewTemplate4Row() As 定型文4Row
            Return CType(Me.NewRow, 定型文4Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 定型文4Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(定型文4Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            Dim handler As Template4RowChangeEventHandler = Me._rowChangedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New Template4RowChangeEvent(CType(e.Row, 定型文4Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            Dim handler As Template4RowChangeEventHandler = Me._rowChangingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New Template4RowChangeEvent(CType(e.Row, 定型文4Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            Dim handler As Template4RowChangeEventHandler = Me._rowDeletedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New Template4RowChangeEvent(CType(e.Row, 定型文4Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            Dim handler As Template4RowChangeEventHandler = Me._rowDeletingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New Template4RowChangeEvent(CType(e.Row, 定型文4Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveRow(ByVal row As 定型文4Row)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
