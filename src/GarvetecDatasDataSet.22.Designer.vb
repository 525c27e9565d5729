Option Strict Off
Option Explicit On

Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ColumnIndexes
        Inherits Global.System.Data.TypedTableBase(Of 取引ナビCRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumnRefs()
            Me._column01 = MyBase.Columns(Global.StringTable.GetString(1992206404))
            Me._column02 = MyBase.Columns(Global.StringTable.GetString(1992219768))
            Me._column03 = MyBase.Columns(Global.StringTable.GetString(1992219760))
            Me._column04 = MyBase.Columns(Global.StringTable.GetString(1992219656))
            Me._column05 = MyBase.Columns(Global.StringTable.GetString(1992219648))
            Me._column06 = MyBase.Columns(Global.StringTable.GetString(1992219672))
            Me._column07 = MyBase.Columns(Global.StringTable.GetString(1992219664))
            Me._column08 = MyBase.Columns(Global.StringTable.GetString(1992219688))
            Me._column09 = MyBase.Columns(Global.StringTable.GetString(1992219680))
            Me._column10 = MyBase.Columns(Global.StringTable.GetString(1992219704))
            Me._column11 = MyBase.Columns(Global.StringTable.GetString(1992219696))
            Me._column12 = MyBase.Columns(Global.StringTable.GetString(1992219855))
            Me._column13 = MyBase.Columns(Global.StringTable.GetString(1992219846))
            Me._column14 = MyBase.Columns(Global.StringTable.GetString(1992219869))
            Me._column15 = MyBase.Columns(Global.StringTable.GetString(1992219860))
            Me._column16 = MyBase.Columns(Global.StringTable.GetString(1992219875))
            Me._column17 = MyBase.Columns(Global.StringTable.GetString(1992219898))
            Me._column18 = MyBase.Columns(Global.StringTable.GetString(1992219889))
            Me._column19 = MyBase.Columns(Global.StringTable.GetString(1992219784))
            Me._column20 = MyBase.Columns(Global.StringTable.GetString(1992219783))
            Me._column21 = MyBase.Columns(Global.StringTable.GetString(1992219806))
            Me._column22 = MyBase.Columns(Global.StringTable.GetString(1992219797))
            Me._column23 = MyBase.Columns(Global.StringTable.GetString(1992219820))
            Me._column24 = MyBase.Columns(Global.StringTable.GetString(1992219835))
            Me._column25 = MyBase.Columns(Global.StringTable.GetString(1992219826))
            Me._column26 = MyBase.Columns(Global.StringTable.GetString(1992219977))
            Me._column27 = MyBase.Columns(Global.StringTable.GetString(1992219968))
            Me._column28 = MyBase.Columns(Global.StringTable.GetString(1992219999))
            Me._column29 = MyBase.Columns(Global.StringTable.GetString(1992219990))
            Me._column30 = MyBase.Columns(Global.StringTable.GetString(1992220013))
            Me._column31 = MyBase.Columns(Global.StringTable.GetString(1992220004))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateColumns()
            Me._column01 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column01)
            Me._column02 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219768), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column02.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220019))
            Me._column02.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219768))
            MyBase.Columns.Add(Me._column02)
            Me._column03 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219760), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column03.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992219917))
            Me._column03.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219760))
            MyBase.Columns.Add(Me._column03)
            Me._column04 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219656), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column04.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992219935))
            Me._column04.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219656))
            MyBase.Columns.Add(Me._column04)
            Me._column05 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219648), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column05.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992219945))
            Me._column05.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219648))
            MyBase.Columns.Add(Me._column05)
            Me._column06 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219672), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column06.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992219963))
            Me._column06.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219672))
            MyBase.Columns.Add(Me._column06)
            Me._column07 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219664), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column07.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992219957))
            Me._column07.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219664))
            MyBase.Columns.Add(Me._column07)
            Me._column08 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219688), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column08.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220103))
            Me._column08.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219688))
            MyBase.Columns.Add(Me._column08)
            Me._column09 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219680), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column09.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220113))
            Me._column09.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219680))
            MyBase.Columns.Add(Me._column09)
            Me._column10 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219704), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column10.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220131))
            Me._column10.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219704))
            MyBase.Columns.Add(Me._column10)
            Me._column11 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219696), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column11.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220157))
            Me._column11.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219696))
            MyBase.Columns.Add(Me._column11)
            Me._column12 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219855), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column12.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220046))
            Me._column12.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219855))
            MyBase.Columns.Add(Me._column12)
            Me._column13 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219846), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column13.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220063))
            Me._column13.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219846))
            MyBase.Columns.Add(Me._column13)
            Me._column14 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219869), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column14.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220072))
            Me._column14.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219869))
            MyBase.Columns.Add(Me._column14)
            Me._column15 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219860), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column15.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220089))
            Me._column15.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219860))
            MyBase.Columns.Add(Me._column15)
            Me._column16 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219875), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column16.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220234))
            Me._column16.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219875))
            MyBase.Columns.Add(Me._column16)
            Me._column17 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219898), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column17.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220251))
            Me._column17.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219898))
            MyBase.Columns.Add(Me._column17)
            Me._column18 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219889), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column18.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220244))
            Me._column18.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219889))
            MyBase.Columns.Add(Me._column18)
            Me._column19 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219784), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column19.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220261))
            Me._column19.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219784))
            MyBase.Columns.Add(Me._column19)
            Me._column20 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219783), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column20.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220278))
            Me._column20.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219783))
            MyBase.Columns.Add(Me._column20)
            Me._column21 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219806), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column21.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220167))
            Me._column21.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219806))
            MyBase.Columns.Add(Me._column21)
            Me._column22 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219797), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column22.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220176))
            Me._column22.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219797))
            MyBase.Columns.Add(Me._column22)
            Me._column23 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219820), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column23.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220193))
            Me._column23.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219820))
            MyBase.Columns.Add(Me._column23)
            Me._column24 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219835), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column24.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220210))
            Me._column24.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219835))
            MyBase.Columns.Add(Me._column24)
            Me._column25 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219826), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column25.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220355))
            Me._column25.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219826))
            MyBase.Columns.Add(Me._column25)
            Me._column26 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219977), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column26.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220380))
            Me._column26.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219977))
            MyBase.Columns.Add(Me._column26)
            Me._column27 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219968), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column27.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220397))
            Me._column27.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219968))
            MyBase.Columns.Add(Me._column27)
            Me._column28 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219999), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column28.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220414))
            Me._column28.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219999))
            MyBase.Columns.Add(Me._column28)
            Me._column29 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992219990), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column29.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220303))
            Me._column29.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992219990))
            MyBase.Columns.Add(Me._column29)
            Me._column30 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992220013), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column30.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220312))
            Me._column30.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992220013))
            MyBase.Columns.Add(Me._column30)
            Me._column31 = New Global.System.Data.DataColumn(Global.StringTable.GetString(1992220004), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column31.ExtendedProperties.Add(Global.StringTable.GetString(1992196607), Global.StringTable.GetString(1992220329))
            Me._column31.ExtendedProperties.Add(Global.StringTable.GetString(1992196518), Global.StringTable.GetString(1992220004))
            MyBase.Columns.Add(Me._column31)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(Global.StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._column01}, true))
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
        Public Function NewNaviCRow() As 取引ナビCRow
            Dim rowTyped取引ナビCRow As 取引ナビCRow = CType(Me.NewRow,取引ナビCRow)
            Return rowTyped取引ナビCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 取引ナビCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(取引ナビCRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New NaviCRowChangeEvent(CType(e.Row,取引ナビCRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New NaviCRowChangeEvent(CType(e.Row,取引ナビCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New NaviCRowChangeEvent(CType(e.Row,取引ナビCRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New NaviCRowChangeEvent(CType(e.Row,取引ナビCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveNaviCRow(ByVal row As 取引ナビCRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GarvetecDatasDataSet = New GarvetecDatasDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.StringTable.GetString(1992206627)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = Global.StringTable.GetString(1992206788)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = Global.StringTable.GetString(1992206836)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = Global.StringTable.GetString(1992206724)
            attribute2.FixedValue = Global.StringTable.GetString(1992220346)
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
    Public NotInheritable Class NaviCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _naviCRow As 取引ナビCRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 取引ナビCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._naviCRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As 取引ナビCRow
            Return Me._naviCRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class NaviDTable
        Inherits Global.System.Data.TypedTableBase(Of 取引ナビDRow)
        
        Private _keyColumn As Global.System.Data.DataColumn
        
        Private _fieldColumn2 As Global.System.Data.DataColumn
        
        Private _fieldColumn3 As Global.System.Data.DataColumn
        
        Private _fieldColumn4 As Global.System.Data.DataColumn
        
        Private _fieldColumn5 As Global.System.Data.DataColumn
        
        Private _fieldColumn6 As Global.System.Data.DataColumn
        
        Private _fieldColumn7 As Global.System.Data.DataColumn
        
        Private _fieldColumn8 As Global.System.Data.DataColumn
        
        Private _fieldColumn9 As Global.System.Data.DataColumn
        
        Private _fieldColumn10 As Global.System.Data.DataColumn
        
        Private _fieldColumn11 As Global.System.Data.DataColumn
        
        Private _fieldColumn12 As Global.System.Data.DataColumn
        
        Private _fieldColumn13 As Global.System.Data.DataColumn
        
        Private _fieldColumn14 As Global.System.Data.DataColumn
        
        Private _fieldColumn15 As Global.System.Data.DataColumn
        
        Private _fieldColumn16 As Global.System.Data.DataColumn
        
        Private _fieldColumn17 As Global.System.Data.DataColumn
        
        Private _fieldColumn18 As Global.System.Data.DataColumn
        
        Private _fieldColumn19 As Global.System.Data.DataColumn
        
        Private _fieldColumn20 As Global.System.Data.DataColumn
        
        Private _fieldColumn21 As Global.System.Data.DataColumn
        
        Private _fieldColumn22 As Global.System.Data.DataColumn
        
        Private _fieldColumn23 As Global.System.Data.DataColumn
        
        Private _fieldColumn24 As Global.System.Data.DataColumn
        
        Private _fieldColumn25 As Global.System.Data.DataColumn
        
        Private _fieldColumn26 As Global.System.Data.DataColumn
        
        Private _fieldColumn27 As Global.System.Data.DataColumn
        
        Private _fieldColumn28 As Global.System.Data.DataColumn
        
        Private _fieldColumn29 As Global.System.Data.DataColumn
        
        Private _fieldColumn30 As Global.System.Data.DataColumn
        
        Private _fieldColumn31 As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As NaviDRowChangeEventHandler
        
        Private _rowChangedHandler As NaviDRowChangeEventHandler
        
        Private _rowDeletingHandler As NaviDRowChangeEventHandler
        
        Private _rowDeletedHandler As NaviDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = Global.StringTable.GetString(1992173771)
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitColumns
        End Sub
        
        Public Function GetValueColumn01() As Global.System.Data.DataColumn
            Return Me._keyColumn
        End Function
        
        Public Function GetValueColumn02() As Global.System.Data.DataColumn
            Return Me._fieldColumn2
        End Function
        
        Public Function GetValueColumn03() As Global.System.Data.DataColumn
            Return Me._fieldColumn3
        End Function
        
        Public Function GetValueColumn04() As Global.System.Data.DataColumn
            Return Me._fieldColumn4
        End Function
        
        Public Function GetValueColumn05() As Global.System.Data.DataColumn
            Return Me._fieldColumn5
        End Function
        
        Public Function GetValueColumn06() As Global.System.Data.DataColumn
            Return Me._fieldColumn6
        End Function
        
        Public Function GetValueColumn07() As Global.System.Data.DataColumn
            Return Me._fieldColumn7
        End Function
        
        Public Function GetValueColumn08() As Global.System.Data.DataColumn
            Return Me._fieldColumn8
        End Function
        
        Public Function GetValueColumn09() As Global.System.Data.DataColumn
            Return Me._fieldColumn9
        End Function
        
        Public Function GetValueColumn10() As Global.System.Data.DataColumn
            Return Me._fieldColumn10
        End Function
        
        Public Function GetValueColumn11() As Global.System.Data.DataColumn
            Return Me._fieldColumn11
        End Function
        
        Public Function GetValueColumn12() As Global.System.Data.DataColumn
            Return Me._fieldColumn12
        End Function
        
        Public Function GetValueColumn13() As Global.System.Data.DataColumn
            Return Me._fieldColumn13
        End Function
        
        Public Function GetValueColumn14() As Global.System.Data.DataColumn
            Return Me._fieldColumn14
        End Function
        
        Public Function GetValueColumn15() As Global.System.Data.DataColumn
            Return Me._fieldColumn15
        End Function
        
        Public Function GetValueColumn16() As Global.System.Data.DataColumn
            Return Me._fieldColumn16
        End Function
        
        Public Function GetValueColumn17() As Global.System.Data.DataColumn
            Return Me._fieldColumn17
        End Function
        
        Public Function GetValueColumn18() As Global.System.Data.DataColumn
            Return Me._fieldColumn18
        End Function
        
        Public Function GetValueColumn19() As Global.System.Data.DataColumn
            Return Me._fieldColumn19
        End Function
        
        Public Function GetValueColumn20() As Global.System.Data.DataColumn
            Return Me._fieldColumn20
        End Function
        
        Public Function GetValueColumn21() As Global.System.Data.DataColumn
            Return Me._fieldColumn21
        End Function
        
        Public Function GetValueColumn22() As Global.System.Data.DataColumn
            Return Me._fieldColumn22
        End Function
        
        Public Function GetValueColumn23() As Global.System.Data.DataColumn
            Return Me._fieldColumn23
        End Function
        
        Public Function GetValueColumn24() As Global.System.Data.DataColumn
            Return Me._fieldColumn24
        End Function
        
        Public Function GetValueColumn25() As Global.System.Data.DataColumn
            Return Me._fieldColumn25
        End Function
        
        Public Function GetValueColumn26() As Global.System.Data.DataColumn
            Return Me._fieldColumn26
        End Function
    End Class
    
End Class
