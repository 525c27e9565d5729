Partial Public Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompletionNaviDTable
        Inherits Global.System.Data.TypedTableBase(Of 完了ナビDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._column01 = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column01)
            Me._column02 = New Global.System.Data.DataColumn(StringTable.GetString(1992219768), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column02.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220019))
            Me._column02.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219768))
            MyBase.Columns.Add(Me._column02)
            Me._column03 = New Global.System.Data.DataColumn(StringTable.GetString(1992219760), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column03.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219917))
            Me._column03.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219760))
            MyBase.Columns.Add(Me._column03)
            Me._column04 = New Global.System.Data.DataColumn(StringTable.GetString(1992219656), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column04.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219935))
            Me._column04.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219656))
            MyBase.Columns.Add(Me._column04)
            Me._column05 = New Global.System.Data.DataColumn(StringTable.GetString(1992219648), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column05.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219945))
            Me._column05.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219648))
            MyBase.Columns.Add(Me._column05)
            Me._column06 = New Global.System.Data.DataColumn(StringTable.GetString(1992219672), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column06.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219963))
            Me._column06.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219672))
            MyBase.Columns.Add(Me._column06)
            Me._column07 = New Global.System.Data.DataColumn(StringTable.GetString(1992219664), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column07.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219957))
            Me._column07.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219664))
            MyBase.Columns.Add(Me._column07)
            Me._column08 = New Global.System.Data.DataColumn(StringTable.GetString(1992219688), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column08.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220103))
            Me._column08.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219688))
            MyBase.Columns.Add(Me._column08)
            Me._column09 = New Global.System.Data.DataColumn(StringTable.GetString(1992219680), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column09.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220113))
            Me._column09.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219680))
            MyBase.Columns.Add(Me._column09)
            Me._column10 = New Global.System.Data.DataColumn(StringTable.GetString(1992219704), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column10.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220131))
            Me._column10.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219704))
            MyBase.Columns.Add(Me._column10)
            Me._column11 = New Global.System.Data.DataColumn(StringTable.GetString(1992219696), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column11.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220157))
            Me._column11.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219696))
            MyBase.Columns.Add(Me._column11)
            Me._column12 = New Global.System.Data.DataColumn(StringTable.GetString(1992219855), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column12.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220046))
            Me._column12.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219855))
            MyBase.Columns.Add(Me._column12)
            Me._column13 = New Global.System.Data.DataColumn(StringTable.GetString(1992219846), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column13.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220063))
            Me._column13.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219846))
            MyBase.Columns.Add(Me._column13)
            Me._column14 = New Global.System.Data.DataColumn(StringTable.GetString(1992219869), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column14.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220072))
            Me._column14.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219869))
            MyBase.Columns.Add(Me._column14)
            Me._column15 = New Global.System.Data.DataColumn(StringTable.GetString(1992219860), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column15.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220089))
            Me._column15.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219860))
            MyBase.Columns.Add(Me._column15)
            Me._column16 = New Global.System.Data.DataColumn(StringTable.GetString(1992219875), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column16.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220234))
            Me._column16.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219875))
            MyBase.Columns.Add(Me._column16)
            Me._column17 = New Global.System.Data.DataColumn(StringTable.GetString(1992219898), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column17.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220251))
            Me._column17.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219898))
            MyBase.Columns.Add(Me._column17)
            Me._column18 = New Global.System.Data.DataColumn(StringTable.GetString(1992219889), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column18.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220244))
            Me._column18.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219889))
            MyBase.Columns.Add(Me._column18)
            Me._column19 = New Global.System.Data.DataColumn(StringTable.GetString(1992219784), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column19.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220261))
            Me._column19.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219784))
            MyBase.Columns.Add(Me._column19)
            Me._column20 = New Global.System.Data.DataColumn(StringTable.GetString(1992219783), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column20.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220278))
            Me._column20.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219783))
            MyBase.Columns.Add(Me._column20)
            Me._column21 = New Global.System.Data.DataColumn(StringTable.GetString(1992219806), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column21.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220167))
            Me._column21.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219806))
            MyBase.Columns.Add(Me._column21)
            Me._column22 = New Global.System.Data.DataColumn(StringTable.GetString(1992219797), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column22.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220176))
            Me._column22.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219797))
            MyBase.Columns.Add(Me._column22)
            Me._column23 = New Global.System.Data.DataColumn(StringTable.GetString(1992219820), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column23.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220193))
            Me._column23.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219820))
            MyBase.Columns.Add(Me._column23)
            Me._column24 = New Global.System.Data.DataColumn(StringTable.GetString(1992219835), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column24.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220210))
            Me._column24.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219835))
            MyBase.Columns.Add(Me._column24)
            Me._column25 = New Global.System.Data.DataColumn(StringTable.GetString(1992219826), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column25.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220355))
            Me._column25.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219826))
            MyBase.Columns.Add(Me._column25)
            Me._column26 = New Global.System.Data.DataColumn(StringTable.GetString(1992219977), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column26.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220380))
            Me._column26.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219977))
            MyBase.Columns.Add(Me._column26)
            Me._column27 = New Global.System.Data.DataColumn(StringTable.GetString(1992219968), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column27.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220397))
            Me._column27.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219968))
            MyBase.Columns.Add(Me._column27)
            Me._column28 = New Global.System.Data.DataColumn(StringTable.GetString(1992219999), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column28.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220414))
            Me._column28.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219999))
            MyBase.Columns.Add(Me._column28)
            Me._column29 = New Global.System.Data.DataColumn(StringTable.GetString(1992219990), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column29.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220303))
            Me._column29.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219990))
            MyBase.Columns.Add(Me._column29)
            Me._column30 = New Global.System.Data.DataColumn(StringTable.GetString(1992220013), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column30.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220312))
            Me._column30.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992220013))
            MyBase.Columns.Add(Me._column30)
            Me._column31 = New Global.System.Data.DataColumn(StringTable.GetString(1992220004), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column31.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220329))
            Me._column31.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992220004))
            MyBase.Columns.Add(Me._column31)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._column01}, True))
            Me._column01.AllowDBNull = False
            Me._column01.Unique = True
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
            Me._column19.MaxLength = 255
            Me._column20.MaxLength = 255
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCompletionNaviDRow() As 完了ナビDRow
            Dim rowD完了ナビDRow As 完了ナビDRow = CType(Me.NewRow,完了ナビDRow)
            Return rowD完了ナビDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 完了ナビDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(完了ナビDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChanged) Is Nothing) Then
                Me._rowChanged.Invoke(Me, New CompletionNaviDRowChangeEvent(CType(e.Row,完了ナビDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New CompletionNaviDRowChangeEvent(CType(e.Row,完了ナビDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeleted) Is Nothing) Then
                Me._rowDeleted.Invoke(Me, New CompletionNaviDRowChangeEvent(CType(e.Row,完了ナビDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New CompletionNaviDRowChangeEvent(CType(e.Row,完了ナビDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As 完了ナビDRow)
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
            attribute2.FixedValue = StringTable.GetString(1992193993)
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class CompletedNaviTable
        Inherits Global.System.Data.TypedTableBase(Of 完了ナビMRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(1992180058)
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
            Me.InitVars
        End Sub
        
        Public Function GetColumn01() As Global.System.Data.DataColumn
            Return Me.columnID
        End Function
        
        Public Function GetColumn02() As Global.System.Data.DataColumn
            Return Me.column01
        End Function
        
        Public Function GetColumn03() As Global.System.Data.DataColumn
            Return Me.column02
        End Function
        
        Public Function GetColumn04() As Global.System.Data.DataColumn
            Return Me.column03
        End Function
        
        Public Function GetColumn05() As Global.System.Data.DataColumn
            Return Me.column04
        End Function
        
        Public Function GetColumn06() As Global.System.Data.DataColumn
            Return Me.column05
        End Function
        
        Public Function GetColumn07() As Global.System.Data.DataColumn
            Return Me.column06
        End Function
        
        Public Function GetColumn08() As Global.System.Data.DataColumn
            Return Me.column07
        End Function
        
        Public Function GetColumn09() As Global.System.Data.DataColumn
            Return Me.column08
        End Function
        
        Public Function GetColumn10() As Global.System.Data.DataColumn
            Return Me.column09
        End Function
        
        Public Function GetColumn11() As Global.System.Data.DataColumn
            Return Me.column10
        End Function
        
        Public Function GetColumn12() As Global.System.Data.DataColumn
            Return Me.column11
        End Function
        
        Public Function GetColumn13() As Global.System.Data.DataColumn
            Return Me.column12
        End Function
        
        Public Function GetColumn14() As Global.System.Data.DataColumn
            Return Me.column13
        End Function
        
        Public Function GetColumn15() As Global.System.Data.DataColumn
            Return Me.column14
        End Function
        
        Public Function GetColumn16() As Global.System.Data.DataColumn
            Return Me.column15
        End Function
        
        Public Function GetColumn17() As Global.System.Data.DataColumn
            Return Me.column16
        End Function
        
        Public Function GetColumn18() As Global.System.Data.DataColumn
            Return Me.column17
        End Function
        
        Public Function GetColumn19() As Global.System.Data.DataColumn
            Return Me.column18
        End Function
        
        Public Function GetColumn20() As Global.System.Data.DataColumn
            Return Me.column19
        End Function
        
        Public Function GetColumn21() As Global.System.Data.DataColumn
            Return Me.column20
        End Function
        
        Public Function GetColumn22() As Global.System.Data.DataColumn
            Return Me.column21
        End Function
        
        Public Function GetColumn23() As Global.System.Data.DataColumn
            Return Me.column22
        End Function
        
        Public Function GetColumn24() As Global.System.Data.DataColumn
            Return Me.column23
        End Function
        
        Public Function GetColumn25() As Global.System.Data.DataColumn
            Return Me.column24
        End Function
        
        Public Function GetColumn26() As Global.System.Data.DataColumn
            Return Me.column25
        End Function
        
        Public Function GetColumn27() As Global.System.Data.DataColumn
            Return Me.column26
        End Function
        
        Public Function GetColumn28() As Global.System.Data.DataColumn
            Return Me.column27
        End Function
        
        Public Function GetColumn29() As Global.System.Data.DataColumn
            Return Me.column28
        End Function
        
        Public Function GetColumn30() As Global.System.Data.DataColumn
            Return Me.column29
        End Function
        
        Public Function GetColumn31() As Global.System.Data.DataColumn
            Return Me.column30
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As 完了ナビMRow
            Return CType(Me.Rows(index),完了ナビMRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 完了ナビMRowChanging As CompletionNaviMRowChangeHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 完了ナビMRowChanged As CompletionNaviMRowChangeHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 完了ナビMRowDeleting As CompletionNaviMRowChangeHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 完了ナビMRowDeleted As CompletionNaviMRowChangeHandler
        
    End Class
    
End Class
