Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class OptionTable
        Inherits Global.System.Data.TypedTableBase(Of オプションRow)
        
        Public Event オプションRowChanging As OptionRowChangeEventHandler
        
        Public Event オプションRowChanged As OptionRowChangeEventHandler
        
        Public Event オプションRowDeleting As OptionRowChangeEventHandler
        
        Public Event オプションRowDeleted As OptionRowChangeEventHandler
        
        Public Function GetColumn16() As Global.System.Data.DataColumn
            Return Me._optionColumn16
        End Function
        
        Public Function GetColumn17() As Global.System.Data.DataColumn
            Return Me._optionColumn17
        End Function
        
        Public Function GetColumn18() As Global.System.Data.DataColumn
            Return Me._optionColumn18
        End Function
        
        Public Function GetColumn19() As Global.System.Data.DataColumn
            Return Me._optionColumn19
        End Function
        
        Public Function GetColumn20() As Global.System.Data.DataColumn
            Return Me._optionColumn20
        End Function
        
        Public Function GetColumn21() As Global.System.Data.DataColumn
            Return Me._optionColumn21
        End Function
        
        Public Function GetColumn22() As Global.System.Data.DataColumn
            Return Me._optionColumn22
        End Function
        
        Public Function GetColumn23() As Global.System.Data.DataColumn
            Return Me._optionColumn23
        End Function
        
        Public Function GetColumn24() As Global.System.Data.DataColumn
            Return Me._optionColumn24
        End Function
        
        Public Function GetColumn25() As Global.System.Data.DataColumn
            Return Me._optionColumn25
        End Function
        
        Public Function GetColumn26() As Global.System.Data.DataColumn
            Return Me._optionColumn26
        End Function
        
        Public Function GetColumn27() As Global.System.Data.DataColumn
            Return Me._optionColumn27
        End Function
        
        Public Function GetColumn28() As Global.System.Data.DataColumn
            Return Me._optionColumn28
        End Function
        
        Public Function GetColumn29() As Global.System.Data.DataColumn
            Return Me._optionColumn29
        End Function
        
        Public Function GetColumn30() As Global.System.Data.DataColumn
            Return Me._optionColumn30
        End Function
        
        Public Function GetColumn31() As Global.System.Data.DataColumn
            Return Me._optionColumn31
        End Function
        
        Public Function GetColumn32() As Global.System.Data.DataColumn
            Return Me._optionColumn32
        End Function
        
        Public Function GetColumn33() As Global.System.Data.DataColumn
            Return Me._optionColumn33
        End Function
        
        Public Function GetColumn34() As Global.System.Data.DataColumn
            Return Me._optionColumn34
        End Function
        
        Public Function GetColumn35() As Global.System.Data.DataColumn
            Return Me._optionColumn35
        End Function
        
        Public Function GetColumn36() As Global.System.Data.DataColumn
            Return Me._optionColumn36
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As オプションRow
            Return CType(Me.Rows(index),オプションRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddOptionRow(ByVal row As オプションRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOptionRow( _
                    ByVal id As Integer,  _
                    ByVal option02 As String,  _
                    ByVal option03 As String,  _
                    ByVal option04 As String,  _
                    ByVal option05 As String,  _
                    ByVal option06 As String,  _
                    ByVal option07 As String,  _
                    ByVal option08 As String,  _
                    ByVal option09 As String,  _
                    ByVal option10 As String,  _
                    ByVal option11 As String,  _
                    ByVal option12 As String,  _
                    ByVal option13 As String,  _
                    ByVal option14 As String,  _
                    ByVal option15 As String,  _
                    ByVal option16 As String,  _
                    ByVal option17 As String,  _
                    ByVal option18 As String,  _
                    ByVal option19 As String,  _
                    ByVal option20 As String,  _
                    ByVal option21 As String,  _
                    ByVal option22 As String,  _
                    ByVal option23 As String,  _
                    ByVal option24 As String,  _
                    ByVal option25 As String,  _
                    ByVal option26 As String,  _
                    ByVal option27 As String,  _
                    ByVal option28 As String,  _
                    ByVal option29 As String,  _
                    ByVal option30 As String,  _
                    ByVal option31 As String,  _
                    ByVal option32 As String,  _
                    ByVal option33 As String,  _
                    ByVal option34 As String,  _
                    ByVal option35 As String,  _
                    ByVal option36 As String) As オプションRow
            Dim rowオプションRow As オプションRow = CType(Me.NewRow,オプションRow)
            Dim columnValuesArray() As Object = New Object() {id, option02, option03, option04, option05, option06, option07, option08, option09, option10, option11, option12, option13, option14, option15, option16, option17, option18, option19, option20, option21, option22, option23, option24, option25, option26, option27, option28, option29, option30, option31, option32, option33, option34, option35, option36}
            rowオプションRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowオプションRow)
            Return rowオプションRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById(ByVal id As Integer) As オプションRow
            Return CType(Me.Rows.Find(New Object() {id}),オプションRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OptionTable = CType(MyBase.Clone,OptionTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OptionTable()
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns(StringTable.GetString(1992206404))
            Me._optionColumn02 = MyBase.Columns(StringTable.GetString(1992222341))
            Me._optionColumn03 = MyBase.Columns(StringTable.GetString(1992222356))
            Me._optionColumn04 = MyBase.Columns(StringTable.GetString(1992222372))
            Me._optionColumn05 = MyBase.Columns(StringTable.GetString(1992222531))
            Me._optionColumn06 = MyBase.Columns(StringTable.GetString(1992222546))
            Me._optionColumn07 = MyBase.Columns(StringTable.GetString(1992222572))
            Me._optionColumn08 = MyBase.Columns(StringTable.GetString(1992222579))
            Me._optionColumn09 = MyBase.Columns(StringTable.GetString(1992222472))
            Me._optionColumn10 = MyBase.Columns(StringTable.GetString(1992222491))
            Me._optionColumn11 = MyBase.Columns(StringTable.GetString(1992222480))
            Me._optionColumn12 = MyBase.Columns(StringTable.GetString(1992222510))
            Me._optionColumn13 = MyBase.Columns(StringTable.GetString(1992222522))
            Me._optionColumn14 = MyBase.Columns(StringTable.GetString(1992222517))
            Me._optionColumn15 = MyBase.Columns(StringTable.GetString(1992222682))
            Me._optionColumn16 = MyBase.Columns(StringTable.GetString(1992222677))
            Me._optionColumn17 = MyBase.Columns(StringTable.GetString(1992222690))
            Me._optionColumn18 = MyBase.Columns(StringTable.GetString(1992222709))
            Me._optionColumn19 = MyBase.Columns(StringTable.GetString(1992222616))
            Me._optionColumn20 = MyBase.Columns(StringTable.GetString(1992222627))
            Me._optionColumn21 = MyBase.Columns(StringTable.GetString(1992222646))
            Me._optionColumn22 = MyBase.Columns(StringTable.GetString(1992226881))
            Me._optionColumn23 = MyBase.Columns(StringTable.GetString(1992226897))
            Me._optionColumn24 = MyBase.Columns(StringTable.GetString(1992226938))
            Me._optionColumn25 = MyBase.Columns(StringTable.GetString(1992226819))
            Me._optionColumn26 = MyBase.Columns(StringTable.GetString(1992226834))
            Me._optionColumn27 = MyBase.Columns(StringTable.GetString(1992226849))
            Me._optionColumn28 = MyBase.Columns(StringTable.GetString(1992226864))
            Me._optionColumn29 = MyBase.Columns(StringTable.GetString(1992227015))
            Me._optionColumn30 = MyBase.Columns(StringTable.GetString(1992227030))
            Me._optionColumn31 = MyBase.Columns(StringTable.GetString(1992227045))
            Me._optionColumn32 = MyBase.Columns(StringTable.GetString(1992226958))
            Me._optionColumn33 = MyBase.Columns(StringTable.GetString(1992226969))
            Me._optionColumn34 = MyBase.Columns(StringTable.GetString(1992226986))
            Me._optionColumn35 = MyBase.Columns(StringTable.GetString(1992227003))
            Me._optionColumn36 = MyBase.Columns(StringTable.GetString(1992226992))
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._optionColumn02 = New Global.System.Data.DataColumn(StringTable.GetString(1992222341), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn02)
            Me._optionColumn03 = New Global.System.Data.DataColumn(StringTable.GetString(1992222356), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn03)
            Me._optionColumn04 = New Global.System.Data.DataColumn(StringTable.GetString(1992222372), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn04)
            Me._optionColumn05 = New Global.System.Data.DataColumn(StringTable.GetString(1992222531), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn05)
            Me._optionColumn06 = New Global.System.Data.DataColumn(StringTable.GetString(1992222546), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn06)
            Me._optionColumn07 = New Global.System.Data.DataColumn(StringTable.GetString(1992222572), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn07)
            Me._optionColumn08 = New Global.System.Data.DataColumn(StringTable.GetString(1992222579), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn08)
            Me._optionColumn09 = New Global.System.Data.DataColumn(StringTable.GetString(1992222472), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn09)
            Me._optionColumn10 = New Global.System.Data.DataColumn(StringTable.GetString(1992222491), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn10)
            Me._optionColumn11 = New Global.System.Data.DataColumn(StringTable.GetString(1992222480), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn11)
            Me._optionColumn12 = New Global.System.Data.DataColumn(StringTable.GetString(1992222510), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn12)
            Me._optionColumn13 = New Global.System.Data.DataColumn(StringTable.GetString(1992222522), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn13)
            Me._optionColumn14 = New Global.System.Data.DataColumn(StringTable.GetString(1992222517), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn14)
            Me._optionColumn15 = New Global.System.Data.DataColumn(StringTable.GetString(1992222682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn15)
            Me._optionColumn16 = New Global.System.Data.DataColumn(StringTable.GetString(1992222677), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn16)
            Me._optionColumn17 = New Global.System.Data.DataColumn(StringTable.GetString(1992222690), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn17)
            Me._optionColumn18 = New Global.System.Data.DataColumn(StringTable.GetString(1992222709), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn18)
            Me._optionColumn19 = New Global.System.Data.DataColumn(StringTable.GetString(1992222616), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn19)
            Me._optionColumn20 = New Global.System.Data.DataColumn(StringTable.GetString(1992222627), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn20)
            Me._optionColumn21 = New Global.System.Data.DataColumn(StringTable.GetString(1992222646), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn21)
            Me._optionColumn22 = New Global.System.Data.DataColumn(StringTable.GetString(1992226881), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn22)
            Me._optionColumn23 = New Global.System.Data.DataColumn(StringTable.GetString(1992226897), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn23)
            Me._optionColumn24 = New Global.System.Data.DataColumn(StringTable.GetString(1992226938), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn24)
            Me._optionColumn25 = New Global.System.Data.DataColumn(StringTable.GetString(1992226819), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn25)
            Me._optionColumn26 = New Global.System.Data.DataColumn(StringTable.GetString(1992226834), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn26)
            Me._optionColumn27 = New Global.System.Data.DataColumn(StringTable.GetString(1992226849), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn27)
            Me._optionColumn28 = New Global.System.Data.DataColumn(StringTable.GetString(1992226864), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn28)
            Me._optionColumn29 = New Global.System.Data.DataColumn(StringTable.GetString(1992227015), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn29)
            Me._optionColumn30 = New Global.System.Data.DataColumn(StringTable.GetString(1992227030), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn30)
            Me._optionColumn31 = New Global.System.Data.DataColumn(StringTable.GetString(1992227045), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn31)
            Me._optionColumn32 = New Global.System.Data.DataColumn(StringTable.GetString(1992226958), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn32)
            Me._optionColumn33 = New Global.System.Data.DataColumn(StringTable.GetString(1992226969), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn33)
            Me._optionColumn34 = New Global.System.Data.DataColumn(StringTable.GetString(1992226986), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn34)
            Me._optionColumn35 = New Global.System.Data.DataColumn(StringTable.GetString(1992227003), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn35)
            Me._optionColumn36 = New Global.System.Data.DataColumn(StringTable.GetString(1992226992), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optionColumn36)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._optionColumn02.MaxLength = 255
            Me._optionColumn03.MaxLength = 255
            Me._optionColumn04.MaxLength = 255
            Me._optionColumn05.MaxLength = 255
            Me._optionColumn06.MaxLength = 255
            Me._optionColumn07.MaxLength = 255
            Me._optionColumn08.MaxLength = 255
            Me._optionColumn09.MaxLength = 255
            Me._optionColumn10.MaxLength = 255
            Me._optionColumn11.MaxLength = 255
            Me._optionColumn12.MaxLength = 255
            Me._optionColumn13.MaxLength = 255
            Me._optionColumn14.MaxLength = 255
            Me._optionColumn15.MaxLength = 255
            Me._optionColumn16.MaxLength = 255
            Me._optionColumn17.MaxLength = 255
            Me._optionColumn18.MaxLength = 255
            Me._optionColumn19.MaxLength = 255
            Me._optionColumn20.MaxLength = 255
            Me._optionColumn21.MaxLength = 255
            Me._optionColumn22.MaxLength = 255
            Me._optionColumn23.MaxLength = 255
            Me._optionColumn24.MaxLength = 255
            Me._optionColumn25.MaxLength = 255
            Me._optionColumn26.MaxLength = 255
            Me._optionColumn27.MaxLength = 255
            Me._optionColumn28.MaxLength = 255
            Me._optionColumn29.MaxLength = 255
            Me._optionColumn30.MaxLength = 255
            Me._optionColumn31.MaxLength = 255
            Me._optionColumn32.MaxLength = 255
            Me._optionColumn33.MaxLength = 255
            Me._optionColumn34.MaxLength = 255
            Me._optionColumn35.MaxLength = 255
            Me._optionColumn36.MaxLength = 255
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOptionRow() As オプションRow
            Return CType(Me.NewRow,オプションRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New オプションRow(builder)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(オプションRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.オプションRowChangedEvent) Is Nothing) Then
                RaiseEvent オプションRowChanged(Me, New OptionRowChangeEvent(CType(e.Row,オプションRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.オプションRowChangingEvent) Is Nothing) Then
                RaiseEvent オプションRowChanging(Me, New OptionRowChangeEvent(CType(e.Row,オプションRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.オプションRowDeletedEvent) Is Nothing) Then
                RaiseEvent オプションRowDeleted(Me, New OptionRowChangeEvent(CType(e.Row,オプションRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.オプションRowDeletingEvent) Is Nothing) Then
                RaiseEvent オプションRowDeleting(Me, New OptionRowChangeEvent(CType(e.Row,オプションRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOptionRow(ByVal row As オプションRow)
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
            attribute2.FixedValue = StringTable.GetString(1992227143)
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
    Public NotInheritable Class OptionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As オプションRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As オプションRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As オプションRow
            Return Me._row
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
    Partial Public NotInheritable Class OtherSettingsTable
        Inherits Global.System.Data.TypedTableBase(Of その他設定Row)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _settingsColumn3 As Global.System.Data.DataColumn
        
        Private _noteColumn As Global.System.Data.DataColumn
        
        Private _groupColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(1992226057)
            Me.BeginInit
            Me.CreateColumns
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
        
        Public Function GetSettingsColumn1() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function GetSettingsColumn2() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function GetSettingsColumn3() As Global.System.Data.DataColumn
            Return Me._settingsColumn3
        End Function
        
        Public Function GetSettingsColumn4() As Global.System.Data.DataColumn
            Return Me._noteColumn
        End Function
        
        Public Function GetSettingsColumn5() As Global.System.Data.DataColumn
            Return Me._groupColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As その他設定Row
            Return CType(Me.Rows(index),その他設定Row)
        End Function
        
    End Class
    
End Class
