Option Strict Off
Option Explicit On

Partial Public Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ActiveTradeTable
        Inherits Global.System.Data.TypedTableBase(Of 取引中Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._column01 = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column01)
            Me._column02 = New Global.System.Data.DataColumn(StringTable.GetString(1992178566), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column02)
            Me._column03 = New Global.System.Data.DataColumn(StringTable.GetString(1992178579), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column03)
            Me._column04 = New Global.System.Data.DataColumn(StringTable.GetString(1992178600), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column04)
            Me._column05 = New Global.System.Data.DataColumn(StringTable.GetString(1992226685), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column05)
            Me._column06 = New Global.System.Data.DataColumn(StringTable.GetString(1992178597), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column06)
            Me._column07 = New Global.System.Data.DataColumn(StringTable.GetString(1992196142), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column07)
            Me._column08 = New Global.System.Data.DataColumn(StringTable.GetString(1992178612), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column08)
            Me._column09 = New Global.System.Data.DataColumn(StringTable.GetString(1992178752), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column09)
            Me._column10 = New Global.System.Data.DataColumn(StringTable.GetString(1992178780), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column10)
            Me._column11 = New Global.System.Data.DataColumn(StringTable.GetString(1992178792), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column11)
            Me._column12 = New Global.System.Data.DataColumn(StringTable.GetString(1992178788), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column12)
            Me._column13 = New Global.System.Data.DataColumn(StringTable.GetString(1992178800), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column13)
            Me._column14 = New Global.System.Data.DataColumn(StringTable.GetString(1992178700), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column14)
            Me._column15 = New Global.System.Data.DataColumn(StringTable.GetString(1992178712), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column15)
            Me._column16 = New Global.System.Data.DataColumn(StringTable.GetString(1992178708), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column16)
            Me._column17 = New Global.System.Data.DataColumn(StringTable.GetString(1992226668), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column17)
            Me._column18 = New Global.System.Data.DataColumn(StringTable.GetString(1992178720), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column18)
            Me._column19 = New Global.System.Data.DataColumn(StringTable.GetString(1992178737), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column19)
            Me._column20 = New Global.System.Data.DataColumn(StringTable.GetString(1992178882), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column20)
            Me._column21 = New Global.System.Data.DataColumn(StringTable.GetString(1992226568), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column21)
            Me._column22 = New Global.System.Data.DataColumn(StringTable.GetString(1992178899), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column22)
            Me._column23 = New Global.System.Data.DataColumn(StringTable.GetString(1992178914), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column23)
            Me._column24 = New Global.System.Data.DataColumn(StringTable.GetString(1992178929), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column24)
            Me._column25 = New Global.System.Data.DataColumn(StringTable.GetString(1992178816), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column25)
            Me._column26 = New Global.System.Data.DataColumn(StringTable.GetString(1992178839), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column26)
            Me._column27 = New Global.System.Data.DataColumn(StringTable.GetString(1992178860), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column27.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992179360))
            Me._column27.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992178860))
            MyBase.Columns.Add(Me._column27)
            Me._column28 = New Global.System.Data.DataColumn(StringTable.GetString(1992178867), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column28)
            Me._column29 = New Global.System.Data.DataColumn(StringTable.GetString(1992196155), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column29)
            Me._column30 = New Global.System.Data.DataColumn(StringTable.GetString(1992196096), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column30)
            Me._column31 = New Global.System.Data.DataColumn(StringTable.GetString(1992196113), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column31)
            Me._column32 = New Global.System.Data.DataColumn(StringTable.GetString(1992179020), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column32)
            Me._column33 = New Global.System.Data.DataColumn(StringTable.GetString(1992179037), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column33.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992179523))
            Me._column33.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992179037))
            MyBase.Columns.Add(Me._column33)
            Me._column34 = New Global.System.Data.DataColumn(StringTable.GetString(1992179048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column34)
            Me._column35 = New Global.System.Data.DataColumn(StringTable.GetString(1992179045), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column35)
            Me._column36 = New Global.System.Data.DataColumn(StringTable.GetString(1992179058), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column36)
            Me._column37 = New Global.System.Data.DataColumn(StringTable.GetString(1992178947), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column37)
            Me._column38 = New Global.System.Data.DataColumn(StringTable.GetString(1992178974), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column38)
            Me._column39 = New Global.System.Data.DataColumn(StringTable.GetString(1992178987), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column39)
            Me._column40 = New Global.System.Data.DataColumn(StringTable.GetString(1992178980), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column40)
            Me._column41 = New Global.System.Data.DataColumn(StringTable.GetString(1992178997), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column41)
            Me._column42 = New Global.System.Data.DataColumn(StringTable.GetString(1992179142), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column42)
            Me._column43 = New Global.System.Data.DataColumn(StringTable.GetString(1992179159), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column43)
            Me._column44 = New Global.System.Data.DataColumn(StringTable.GetString(1992179168), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column44)
            Me._column45 = New Global.System.Data.DataColumn(StringTable.GetString(1992179185), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column45)
            Me._column46 = New Global.System.Data.DataColumn(StringTable.GetString(1992179075), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column46)
            Me._column47 = New Global.System.Data.DataColumn(StringTable.GetString(1992179101), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column47)
            Me._column48 = New Global.System.Data.DataColumn(StringTable.GetString(1992179119), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column48)
            Me._column49 = New Global.System.Data.DataColumn(StringTable.GetString(1992179129), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column49)
            Me._column50 = New Global.System.Data.DataColumn(StringTable.GetString(1992179275), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column50)
            Me._column51 = New Global.System.Data.DataColumn(StringTable.GetString(1992179269), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column51)
            Me._column52 = New Global.System.Data.DataColumn(StringTable.GetString(1992179306), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column52)
            Me._column53 = New Global.System.Data.DataColumn(StringTable.GetString(1992179321), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column53)
            Me._column54 = New Global.System.Data.DataColumn(StringTable.GetString(1992179208), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column54)
            Me._column55 = New Global.System.Data.DataColumn(StringTable.GetString(1992179227), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column55)
            Me._column56 = New Global.System.Data.DataColumn(StringTable.GetString(1992179222), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column56)
            Me._column57 = New Global.System.Data.DataColumn(StringTable.GetString(1992179233), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column57)
            Me._column58 = New Global.System.Data.DataColumn(StringTable.GetString(1992179260), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column58)
            Me._column59 = New Global.System.Data.DataColumn(StringTable.GetString(1992179404), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column59)
            Me._column60 = New Global.System.Data.DataColumn(StringTable.GetString(1992179411), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column60)
            Me._column61 = New Global.System.Data.DataColumn(StringTable.GetString(1992179425), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column61)
            Me._column62 = New Global.System.Data.DataColumn(StringTable.GetString(1992179440), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column62)
            Me._column63 = New Global.System.Data.DataColumn(StringTable.GetString(1992179331), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column63)
            Me._column64 = New Global.System.Data.DataColumn(StringTable.GetString(1992179358), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column64)
            Me._column65 = New Global.System.Data.DataColumn(StringTable.GetString(1992179371), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column65)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._column01}, true))
            Me._column01.AllowDBNull = false
            Me._column01.Unique = true
            Me._column02.MaxLength = 255
            Me._column03.MaxLength = 255
            Me._column04.MaxLength = 255
            Me._column05.MaxLength = 255
            Me._column06.MaxLength = 255
            Me._column07.MaxLength = 255
            Me._column08.MaxLength = 255
            Me._column09.MaxLength = 255
            Me._column10.MaxLength = 255
            Me._column11.MaxLength = 255
            Me._column12.MaxLength = 255
            Me._column13.MaxLength = 255
            Me._column14.MaxLength = 255
            Me._column15.MaxLength = 255
            Me._column16.MaxLength = 255
            Me._column17.MaxLength = 255
            Me._column18.MaxLength = 255
            Me._column21.MaxLength = 255
            Me._column22.MaxLength = 255
            Me._column23.MaxLength = 255
            Me._column24.MaxLength = 255
            Me._column25.MaxLength = 255
            Me._column26.MaxLength = 255
            Me._column27.MaxLength = 255
            Me._column28.MaxLength = 255
            Me._column29.MaxLength = 255
            Me._column30.MaxLength = 255
            Me._column31.MaxLength = 255
            Me._column32.MaxLength = 255
            Me._column33.MaxLength = 255
            Me._column34.MaxLength = 536870910
            Me._column35.MaxLength = 255
            Me._column39.MaxLength = 255
            Me._column40.MaxLength = 255
            Me._column41.MaxLength = 255
            Me._column42.MaxLength = 255
            Me._column43.MaxLength = 255
            Me._column45.MaxLength = 255
            Me._column46.MaxLength = 255
            Me._column47.MaxLength = 255
            Me._column48.MaxLength = 255
            Me._column49.MaxLength = 255
            Me._column50.MaxLength = 255
            Me._column51.MaxLength = 255
            Me._column52.MaxLength = 255
            Me._column53.MaxLength = 255
            Me._column54.MaxLength = 255
            Me._column56.MaxLength = 255
            Me._column57.MaxLength = 255
            Me._column58.MaxLength = 255
            Me._column59.MaxLength = 255
            Me._column60.MaxLength = 255
            Me._column61.MaxLength = 255
            Me._column62.MaxLength = 255
            Me._column63.MaxLength = 255
            Me._column64.MaxLength = 255
            Me._column65.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewInProgressTradeRow() As 取引中Row
            Return CType(Me.NewRow,取引中Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 取引中Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(取引中Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New InProgressTradeRowChangeEvent(CType(e.Row,取引中Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New InProgressTradeRowChangeEvent(CType(e.Row,取引中Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New InProgressTradeRowChangeEvent(CType(e.Row,取引中Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New InProgressTradeRowChangeEvent(CType(e.Row,取引中Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As 取引中Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As GarvetecDatasDataSet = New GarvetecDatasDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = StringTable.GetString(1992206627)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = StringTable.GetString(1992206788)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = StringTable.GetString(1992206836)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = StringTable.GetString(1992206724)
            attribute2.FixedValue = StringTable.GetString(1992179543)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class InProgressTradeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _inProgressTradeRow As 取引中Row
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 取引中Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._inProgressTradeRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As 取引中Row
            Return Me._inProgressTradeRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CompletedTradeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _completedTradeRow As 取引完了Row
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 取引完了Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._completedTradeRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As 取引完了Row
            Return Me._completedTradeRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AddressTable
        Inherits Global.System.Data.TypedTableBase(Of 取引完了Row)
        
        Private _completedTradeColumn01 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn02 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn03 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn04 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn05 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn06 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn07 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn08 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn09 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn10 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn11 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn12 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn13 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn14 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn15 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn16 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn17 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn18 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn19 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn20 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn21 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn22 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn23 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn24 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn25 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn26 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn27 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn28 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn29 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn30 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn31 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn32 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn33 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn34 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn35 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn36 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn37 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn38 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn39 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn40 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn41 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn42 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn43 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn44 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn45 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn46 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn47 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn48 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn49 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn50 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn51 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn52 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn53 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn54 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn55 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn56 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn57 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn58 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn59 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn60 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn61 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn62 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn63 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn64 As Global.System.Data.DataColumn
        
        Private _completedTradeColumn65 As Global.System.Data.DataColumn
        
        Private _rowChangeHandler As CompletedTradeRowChangeEventHandler
        
        Private _rowChangingHandler As CompletedTradeRowChangeEventHandler
        
        Private _rowDeletedHandler As CompletedTradeRowChangeEventHandler
        
        Private _rowDeletedHandler2 As CompletedTradeRowChangeEventHandler
        
        Private Shared _liveTableReferences As Global.System.Collections.Generic.List(Of Global.System.WeakReference) = New Global.System.Collections.Generic.List(Of Global.System.WeakReference)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            AddressTable.RegisterInstance(Me)
            Me.TableName = StringTable.GetString(1992164346)
            Me.BeginInit
            Me.CreateColumns
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            AddressTable.RegisterInstance(Me)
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
            AddressTable.RegisterInstance(Me)
            Me.InitializeColumns
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Shared Sub RegisterInstance(ByVal instance As Object)
            SyncLock AddressTable._liveTableReferences
                If (AddressTable._liveTableReferences.Count = AddressTable._liveTableReferences.Capacity) Then
                    Dim liveCount As Integer = 0
                    For index As Integer = 0 To AddressTable._liveTableReferences.Count - 1
                        Dim reference As Global.System.WeakReference = AddressTable._liveTableReferences(index)
                        If reference.IsAlive Then
                            If (index <> liveCount) Then
                                AddressTable._liveTableReferences(liveCount) = AddressTable._liveTableReferences(index)
                            End If
                            liveCount = (liveCount + 1)
                        End If
                    Next
                    AddressTable._liveTableReferences.RemoveRange(liveCount, (AddressTable._liveTableReferences.Count - liveCount))
                    AddressTable._liveTableReferences.Capacity = AddressTable._liveTableReferences.Count
                End If
                AddressTable._liveTableReferences.Add(New Global.System.WeakReference(instance))
            End SyncLock
        End Sub
        
        Public Function GetCompletedTradeColumn01() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn01
        End Function
        
        Public Function GetCompletedTradeColumn02() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn02
        End Function
        
        Public Function GetCompletedTradeColumn03() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn03
        End Function
        
        Public Function GetCompletedTradeColumn04() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn04
        End Function
        
        Public Function GetCompletedTradeColumn05() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn05
        End Function
        
        Public Function GetCompletedTradeColumn06() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn06
        End Function
        
        Public Function GetCompletedTradeColumn07() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn07
        End Function
        
        Public Function GetCompletedTradeColumn08() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn08
        End Function
        
        Public Function GetCompletedTradeColumn09() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn09
        End Function
        
        Public Function GetCompletedTradeColumn10() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn10
        End Function
        
        Public Function GetCompletedTradeColumn11() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn11
        End Function
        
        Public Function GetCompletedTradeColumn12() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn12
        End Function
        
        Public Function GetCompletedTradeColumn13() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn13
        End Function
        
        Public Function GetCompletedTradeColumn14() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn14
        End Function
        
        Public Function GetCompletedTradeColumn15() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn15
        End Function
        
        Public Function GetCompletedTradeColumn16() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn16
        End Function
        
        Public Function GetCompletedTradeColumn17() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn17
        End Function
        
        Public Function GetCompletedTradeColumn18() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn18
        End Function
        
        Public Function GetCompletedTradeColumn19() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn19
        End Function
        
        Public Function GetCompletedTradeColumn20() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn20
        End Function
        
        Public Function GetCompletedTradeColumn21() As Global.System.Data.DataColumn
            Return Me._completedTradeColumn21
        End Function
    End Class
    
End Class
