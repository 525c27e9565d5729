Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTables2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelations2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDGV1Table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDGV2Table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDGVsortTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUserItemSetC2Table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDGV1Keys() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDGV2Keys() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDGVsortKeys() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUserItemSetC2Keys() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDGV1Constraints() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDGV2Constraints() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDGVsortConstraints() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub OnTablesCollectionChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As GarvetecDatasDataSet = New GarvetecDatasDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class DGV1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DGV1Row)
        
        Private _dgv1Column1 As Global.System.Data.DataColumn
        
        Private _dgv1Column2 As Global.System.Data.DataColumn
        
        Private _dgv1Column3 As Global.System.Data.DataColumn
        
        Private _dgv1Column4 As Global.System.Data.DataColumn
        
        Private _dgv1Column5 As Global.System.Data.DataColumn
        
        Private _dgv1Column6 As Global.System.Data.DataColumn
        
        Private _dgv1Column7 As Global.System.Data.DataColumn
        
        Private _dgv1Column8 As Global.System.Data.DataColumn
        
        Private _dgv1Column9 As Global.System.Data.DataColumn
        
        Private _dgv1Column10 As Global.System.Data.DataColumn
        
        Private _dgv1Column11 As Global.System.Data.DataColumn
        
        Private _dgv1Column12 As Global.System.Data.DataColumn
        
        Private _dgv1Column13 As Global.System.Data.DataColumn
        
        Private _dgv1Column14 As Global.System.Data.DataColumn
        
        Private _dgv1Column15 As Global.System.Data.DataColumn
        
        Private _dgv1Column16 As Global.System.Data.DataColumn
        
        Private _dgv1Column17 As Global.System.Data.DataColumn
        
        Private _dgv1RowChangingHandler As DGV1RowChangeEventHandler
        
        Private _dgv1RowChangedHandler As DGV1RowChangeEventHandler
        
        Private _dgv1RowDeletingHandler As DGV1RowChangeEventHandler
        
        Private _dgv1RowDeletedHandler As DGV1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(1992206415)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DGV1DataTable = CType(MyBase.Clone,DGV1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DGV1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DGV1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DGV1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._dgv1RowChangedHandler) Is Nothing) Then
                Me._dgv1RowChangedHandler.Invoke(Me, New DGV1RowChangeEvent(CType(e.Row,DGV1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._dgv1RowChangingHandler) Is Nothing) Then
                Me._dgv1RowChangingHandler.Invoke(Me, New DGV1RowChangeEvent(CType(e.Row,DGV1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._dgv1RowDeletedHandler) Is Nothing) Then
                Me._dgv1RowDeletedHandler.Invoke(Me, New DGV1RowChangeEvent(CType(e.Row,DGV1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._dgv1RowDeletingHandler) Is Nothing) Then
                Me._dgv1RowDeletingHandler.Invoke(Me, New DGV1RowChangeEvent(CType(e.Row,DGV1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド1Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド2Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド3Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド4Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド5Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド6Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド7Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド8Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド9Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド10Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド11Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド12Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド13Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド14Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド15Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド16Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv1Column17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._dgv1Column1 = MyBase.Columns(StringTable.GetString(1992206404))
            Me._dgv1Column2 = MyBase.Columns(StringTable.GetString(1992044331) & "1")
            Me._dgv1Column3 = MyBase.Columns(StringTable.GetString(1992044331) & "2")
            Me._dgv1Column4 = MyBase.Columns(StringTable.GetString(1992044331) & "3")
            Me._dgv1Column5 = MyBase.Columns(StringTable.GetString(1992044331) & "4")
            Me._dgv1Column6 = MyBase.Columns(StringTable.GetString(1992044331) & "5")
            Me._dgv1Column7 = MyBase.Columns(StringTable.GetString(1992044331) & "6")
            Me._dgv1Column8 = MyBase.Columns(StringTable.GetString(1992044331) & "7")
            Me._dgv1Column9 = MyBase.Columns(StringTable.GetString(1992044331) & "8")
            Me._dgv1Column10 = MyBase.Columns(StringTable.GetString(1992044331) & "9")
            Me._dgv1Column11 = MyBase.Columns(StringTable.GetString(1992044331) & "10")
            Me._dgv1Column12 = MyBase.Columns(StringTable.GetString(1992044331) & "11")
            Me._dgv1Column13 = MyBase.Columns(StringTable.GetString(1992044331) & "12")
            Me._dgv1Column14 = MyBase.Columns(StringTable.GetString(1992044331) & "13")
            Me._dgv1Column15 = MyBase.Columns(StringTable.GetString(1992044331) & "14")
            Me._dgv1Column16 = MyBase.Columns(StringTable.GetString(1992044331) & "15")
            Me._dgv1Column17 = MyBase.Columns(StringTable.GetString(1992044331) & "16")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._dgv1Column1 = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column1)
            Me._dgv1Column2 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column2)
            Me._dgv1Column3 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column3)
            Me._dgv1Column4 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column4)
            Me._dgv1Column5 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column5)
            Me._dgv1Column6 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column6)
            Me._dgv1Column7 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column7)
            Me._dgv1Column8 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column8)
            Me._dgv1Column9 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column9)
            Me._dgv1Column10 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column10)
            Me._dgv1Column11 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column11)
            Me._dgv1Column12 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column12)
            Me._dgv1Column13 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column13)
            Me._dgv1Column14 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column14)
            Me._dgv1Column15 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column15)
            Me._dgv1Column16 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column16)
            Me._dgv1Column17 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv1Column17)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._dgv1Column1}, true))
            Me._dgv1Column1.AllowDBNull = false
            Me._dgv1Column1.Unique = true
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class DGV1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As DGV1Row
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DGV1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class DGV2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As DGV2Row
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DGV2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class DGV2DataTable
        Inherits Global.System.Data.TypedTableBase(Of DGV2Row)
        
        Private _dgv2Column1 As Global.System.Data.DataColumn
        
        Private _dgv2Column2 As Global.System.Data.DataColumn
        
        Private _dgv2Column3 As Global.System.Data.DataColumn
        
        Private _dgv2Column4 As Global.System.Data.DataColumn
        
        Private _dgv2Column5 As Global.System.Data.DataColumn
        
        Private _dgv2Column6 As Global.System.Data.DataColumn
        
        Private _dgv2Column7 As Global.System.Data.DataColumn
        
        Private _dgv2Column8 As Global.System.Data.DataColumn
        
        Private _dgv2Column9 As Global.System.Data.DataColumn
        
        Private _dgv2Column10 As Global.System.Data.DataColumn
        
        Private _dgv2Column11 As Global.System.Data.DataColumn
        
        Private _dgv2Column12 As Global.System.Data.DataColumn
        
        Private _dgv2Column13 As Global.System.Data.DataColumn
        
        Private _dgv2Column14 As Global.System.Data.DataColumn
        
        Private _dgv2Column15 As Global.System.Data.DataColumn
        
        Private _dgv2Column16 As Global.System.Data.DataColumn
        
        Private _dgv2Column17 As Global.System.Data.DataColumn
        
        Private _dgv2Column18 As Global.System.Data.DataColumn
        
        Private _dgv2Column19 As Global.System.Data.DataColumn
        
        Private _dgv2Column20 As Global.System.Data.DataColumn
        
        Private _dgv2Column21 As Global.System.Data.DataColumn
        
        Private _dgv2Column22 As Global.System.Data.DataColumn
        
        Private _dgv2Column23 As Global.System.Data.DataColumn
        
        Private _dgv2Column24 As Global.System.Data.DataColumn
        
        Private _dgv2Column25 As Global.System.Data.DataColumn
        
        Private _dgv2Column26 As Global.System.Data.DataColumn
        
        Private _dgv2Column27 As Global.System.Data.DataColumn
        
        Private _dgv2Column28 As Global.System.Data.DataColumn
        
        Private _dgv2Column29 As Global.System.Data.DataColumn
        
        Private _dgv2Column30 As Global.System.Data.DataColumn
        
        Private _dgv2Column31 As Global.System.Data.DataColumn
        
        Private _dgv2Column32 As Global.System.Data.DataColumn
        
        Private _dgv2Column33 As Global.System.Data.DataColumn
        
        Private _dgv2Column34 As Global.System.Data.DataColumn
        
        Private _dgv2Column35 As Global.System.Data.DataColumn
        
        Private _dgv2Column36 As Global.System.Data.DataColumn
        
        Private _dgv2Column37 As Global.System.Data.DataColumn
        
        Private _dgv2Column38 As Global.System.Data.DataColumn
        
        Private _dgv2Column39 As Global.System.Data.DataColumn
        
        Private _dgv2Column40 As Global.System.Data.DataColumn
        
        Private _dgv2Column41 As Global.System.Data.DataColumn
        
        Private _dgv2Column42 As Global.System.Data.DataColumn
        
        Private _dgv2Column43 As Global.System.Data.DataColumn
        
        Private _dgv2Column44 As Global.System.Data.DataColumn
        
        Private _dgv2Column45 As Global.System.Data.DataColumn
        
        Private _dgv2Column46 As Global.System.Data.DataColumn
        
        Private _dgv2Column47 As Global.System.Data.DataColumn
        
        Private _dgv2Column48 As Global.System.Data.DataColumn
        
        Private _dgv2Column49 As Global.System.Data.DataColumn
        
        Private _dgv2Column50 As Global.System.Data.DataColumn
        
        Private _dgv2Column51 As Global.System.Data.DataColumn
        
        Private _dgv2Column52 As Global.System.Data.DataColumn
        
        Private _dgv2Column53 As Global.System.Data.DataColumn
        
        Private _dgv2Column54 As Global.System.Data.DataColumn
        
        Private _dgv2Column55 As Global.System.Data.DataColumn
        
        Private _dgv2Column56 As Global.System.Data.DataColumn
        
        Private _dgv2RowChangingHandler As DGV2RowChangeEventHandler
        
        Private _dgv2RowChangedHandler As DGV2RowChangeEventHandler
        
        Private _dgv2RowDeletingHandler As DGV2RowChangeEventHandler
        
        Private _dgv2RowDeletedHandler As DGV2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(1992208190)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DGV2DataTable = CType(MyBase.Clone,DGV2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DGV2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DGV2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DGV2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._dgv2RowChangedHandler) Is Nothing) Then
                Me._dgv2RowChangedHandler.Invoke(Me, New DGV2RowChangeEvent(CType(e.Row,DGV2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._dgv2RowChangingHandler) Is Nothing) Then
                Me._dgv2RowChangingHandler.Invoke(Me, New DGV2RowChangeEvent(CType(e.Row,DGV2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._dgv2RowDeletedHandler) Is Nothing) Then
                Me._dgv2RowDeletedHandler.Invoke(Me, New DGV2RowChangeEvent(CType(e.Row,DGV2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._dgv2RowDeletingHandler) Is Nothing) Then
                Me._dgv2RowDeletingHandler.Invoke(Me, New DGV2RowChangeEvent(CType(e.Row,DGV2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド1Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド2Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド3Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド4Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド5Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド6Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド7Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド8Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド9Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド10Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド11Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド12Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド13Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド14Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド15Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド16Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド17Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド18Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド19Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド20Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド21Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド22Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド23Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド24Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド25Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド26Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド27Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド28Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド29Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド30Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド31Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド32Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド33Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド34Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド35Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド36Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド37Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド38Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド39Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド40Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド41Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド42Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド43Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド44Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド45Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド46Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド47Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド48Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド49Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド50Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column51
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド51Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column52
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド52Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column53
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド53Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column54
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド54Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column55
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フィールド55Column() As Global.System.Data.DataColumn
            Get
                Return Me._dgv2Column56
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._dgv2Column1 = MyBase.Columns(StringTable.GetString(1992206404))
            Me._dgv2Column2 = MyBase.Columns(StringTable.GetString(1992044331) & "1")
            Me._dgv2Column3 = MyBase.Columns(StringTable.GetString(1992044331) & "2")
            Me._dgv2Column4 = MyBase.Columns(StringTable.GetString(1992044331) & "3")
            Me._dgv2Column5 = MyBase.Columns(StringTable.GetString(1992044331) & "4")
            Me._dgv2Column6 = MyBase.Columns(StringTable.GetString(1992044331) & "5")
            Me._dgv2Column7 = MyBase.Columns(StringTable.GetString(1992044331) & "6")
            Me._dgv2Column8 = MyBase.Columns(StringTable.GetString(1992044331) & "7")
            Me._dgv2Column9 = MyBase.Columns(StringTable.GetString(1992044331) & "8")
            Me._dgv2Column10 = MyBase.Columns(StringTable.GetString(1992044331) & "9")
            Me._dgv2Column11 = MyBase.Columns(StringTable.GetString(1992044331) & "10")
            Me._dgv2Column12 = MyBase.Columns(StringTable.GetString(1992044331) & "11")
            Me._dgv2Column13 = MyBase.Columns(StringTable.GetString(1992044331) & "12")
            Me._dgv2Column14 = MyBase.Columns(StringTable.GetString(1992044331) & "13")
            Me._dgv2Column15 = MyBase.Columns(StringTable.GetString(1992044331) & "14")
            Me._dgv2Column16 = MyBase.Columns(StringTable.GetString(1992044331) & "15")
            Me._dgv2Column17 = MyBase.Columns(StringTable.GetString(1992044331) & "16")
            Me._dgv2Column18 = MyBase.Columns(StringTable.GetString(1992044331) & "17")
            Me._dgv2Column19 = MyBase.Columns(StringTable.GetString(1992044331) & "18")
            Me._dgv2Column20 = MyBase.Columns(StringTable.GetString(1992044331) & "19")
            Me._dgv2Column21 = MyBase.Columns(StringTable.GetString(1992044331) & "20")
            Me._dgv2Column22 = MyBase.Columns(StringTable.GetString(1992044331) & "21")
            Me._dgv2Column23 = MyBase.Columns(StringTable.GetString(1992044331) & "22")
            Me._dgv2Column24 = MyBase.Columns(StringTable.GetString(1992044331) & "23")
            Me._dgv2Column25 = MyBase.Columns(StringTable.GetString(1992044331) & "24")
            Me._dgv2Column26 = MyBase.Columns(StringTable.GetString(1992044331) & "25")
            Me._dgv2Column27 = MyBase.Columns(StringTable.GetString(1992044331) & "26")
            Me._dgv2Column28 = MyBase.Columns(StringTable.GetString(1992044331) & "27")
            Me._dgv2Column29 = MyBase.Columns(StringTable.GetString(1992044331) & "28")
            Me._dgv2Column30 = MyBase.Columns(StringTable.GetString(1992044331) & "29")
            Me._dgv2Column31 = MyBase.Columns(StringTable.GetString(1992044331) & "30")
            Me._dgv2Column32 = MyBase.Columns(StringTable.GetString(1992044331) & "31")
            Me._dgv2Column33 = MyBase.Columns(StringTable.GetString(1992044331) & "32")
            Me._dgv2Column34 = MyBase.Columns(StringTable.GetString(1992044331) & "33")
            Me._dgv2Column35 = MyBase.Columns(StringTable.GetString(1992044331) & "34")
            Me._dgv2Column36 = MyBase.Columns(StringTable.GetString(1992044331) & "35")
            Me._dgv2Column37 = MyBase.Columns(StringTable.GetString(1992044331) & "36")
            Me._dgv2Column38 = MyBase.Columns(StringTable.GetString(1992044331) & "37")
            Me._dgv2Column39 = MyBase.Columns(StringTable.GetString(1992044331) & "38")
            Me._dgv2Column40 = MyBase.Columns(StringTable.GetString(1992044331) & "39")
            Me._dgv2Column41 = MyBase.Columns(StringTable.GetString(1992044331) & "40")
            Me._dgv2Column42 = MyBase.Columns(StringTable.GetString(1992044331) & "41")
            Me._dgv2Column43 = MyBase.Columns(StringTable.GetString(1992044331) & "42")
            Me._dgv2Column44 = MyBase.Columns(StringTable.GetString(1992044331) & "43")
            Me._dgv2Column45 = MyBase.Columns(StringTable.GetString(1992044331) & "44")
            Me._dgv2Column46 = MyBase.Columns(StringTable.GetString(1992044331) & "45")
            Me._dgv2Column47 = MyBase.Columns(StringTable.GetString(1992044331) & "46")
            Me._dgv2Column48 = MyBase.Columns(StringTable.GetString(1992044331) & "47")
            Me._dgv2Column49 = MyBase.Columns(StringTable.GetString(1992044331) & "48")
            Me._dgv2Column50 = MyBase.Columns(StringTable.GetString(1992044331) & "49")
            Me._dgv2Column51 = MyBase.Columns(StringTable.GetString(1992044331) & "50")
            Me._dgv2Column52 = MyBase.Columns(StringTable.GetString(1992044331) & "51")
            Me._dgv2Column53 = MyBase.Columns(StringTable.GetString(1992044331) & "52")
            Me._dgv2Column54 = MyBase.Columns(StringTable.GetString(1992044331) & "53")
            Me._dgv2Column55 = MyBase.Columns(StringTable.GetString(1992044331) & "54")
            Me._dgv2Column56 = MyBase.Columns(StringTable.GetString(1992044331) & "55")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._dgv2Column1 = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column1)
            Me._dgv2Column2 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column2)
            Me._dgv2Column3 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column3)
            Me._dgv2Column4 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column4)
            Me._dgv2Column5 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column5)
            Me._dgv2Column6 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column6)
            Me._dgv2Column7 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column7)
            Me._dgv2Column8 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column8)
            Me._dgv2Column9 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column9)
            Me._dgv2Column10 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column10)
            Me._dgv2Column11 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column11)
            Me._dgv2Column12 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column12)
            Me._dgv2Column13 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column13)
            Me._dgv2Column14 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column14)
            Me._dgv2Column15 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column15)
            Me._dgv2Column16 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column16)
            Me._dgv2Column17 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column17)
            Me._dgv2Column18 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column18)
            Me._dgv2Column19 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column19)
            Me._dgv2Column20 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column20)
            Me._dgv2Column21 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column21)
            Me._dgv2Column22 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column22)
            Me._dgv2Column23 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column23)
            Me._dgv2Column24 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column24)
            Me._dgv2Column25 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column25)
            Me._dgv2Column26 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column26)
            Me._dgv2Column27 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column27)
            Me._dgv2Column28 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column28)
            Me._dgv2Column29 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column29)
            Me._dgv2Column30 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column30)
            Me._dgv2Column31 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column31)
            Me._dgv2Column32 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column32)
            Me._dgv2Column33 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column33)
            Me._dgv2Column34 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column34)
            Me._dgv2Column35 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column35)
            Me._dgv2Column36 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column36)
            Me._dgv2Column37 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column37)
            Me._dgv2Column38 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "37", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column38)
            Me._dgv2Column39 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column39)
            Me._dgv2Column40 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "39", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column40)
            Me._dgv2Column41 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column41)
            Me._dgv2Column42 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column42)
            Me._dgv2Column43 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column43)
            Me._dgv2Column44 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column44)
            Me._dgv2Column45 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column45)
            Me._dgv2Column46 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column46)
            Me._dgv2Column47 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column47)
            Me._dgv2Column48 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column48)
            Me._dgv2Column49 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column49)
            Me._dgv2Column50 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "49", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column50)
            Me._dgv2Column51 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column51)
            Me._dgv2Column52 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "51", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column52)
            Me._dgv2Column53 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "52", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column53)
            Me._dgv2Column54 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "53", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column54)
            Me._dgv2Column55 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "54", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column55)
            Me._dgv2Column56 = New Global.System.Data.DataColumn(StringTable.GetString(1992044331) & "55", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgv2Column56)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._dgv2Column1}, true))
            Me._dgv2Column1.AllowDBNull = false
            Me._dgv2Column1.Unique = true
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class DGVsortDataTable
        Inherits Global.System.Data.TypedTableBase(Of DGVsortRow)
        
        Private _dgvsortColumn1 As Global.System.Data.DataColumn
        
        Private _dgvsortColumn2 As Global.System.Data.DataColumn
        
        Private _dgvsortColumn3 As Global.System.Data.DataColumn
        
        Private _dgvsortColumn4 As Global.System.Data.DataColumn
        
        Private _dgvsortRowChangingHandler As DGVsortRowChangeEventHandler
        
        Private _dgvsortRowChangedHandler As DGVsortRowChangeEventHandler
        
        Private _dgvsortRowDeletingHandler As DGVsortRowChangeEventHandler
        
        Private _dgvsortRowDeletedHandler As DGVsortRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(1992209823)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DGVsortDataTable = CType(MyBase.Clone,DGVsortDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DGVsortDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DGVsortRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DGVsortRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._dgvsortRowChangedHandler) Is Nothing) Then
                Me._dgvsortRowChangedHandler.Invoke(Me, New DGVsortRowChangeEvent(CType(e.Row,DGVsortRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._dgvsortRowChangingHandler) Is Nothing) Then
                Me._dgvsortRowChangingHandler.Invoke(Me, New DGVsortRowChangeEvent(CType(e.Row,DGVsortRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._dgvsortRowDeletedHandler) Is Nothing) Then
                Me._dgvsortRowDeletedHandler.Invoke(Me, New DGVsortRowChangeEvent(CType(e.Row,DGVsortRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._dgvsortRowDeletingHandler) Is Nothing) Then
                Me._dgvsortRowDeletingHandler.Invoke(Me, New DGVsortRowChangeEvent(CType(e.Row,DGVsortRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._dgvsortColumn1 = MyBase.Columns(StringTable.GetString(1992206404))
            Me._dgvsortColumn2 = MyBase.Columns(StringTable.GetString(1992209824))
            Me._dgvsortColumn3 = MyBase.Columns(StringTable.GetString(1992209833))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._dgvsortColumn1 = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgvsortColumn1)
            Me._dgvsortColumn2 = New Global.System.Data.DataColumn(StringTable.GetString(1992209824), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgvsortColumn2)
            Me._dgvsortColumn3 = New Global.System.Data.DataColumn(StringTable.GetString(1992209833), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dgvsortColumn3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._dgvsortColumn1}, true))
            Me._dgvsortColumn1.AllowDBNull = false
            Me._dgvsortColumn1.Unique = true
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class ImageTable
        Inherits Global.System.Data.TypedTableBase(Of User項目SetC2Row)
        
        Private IdColumn As Global.System.Data.DataColumn
        
        Private FirstTextColumn As Global.System.Data.DataColumn
        
        Private SecondTextColumn As Global.System.Data.DataColumn
        
        Private ThirdTextColumn As Global.System.Data.DataColumn
        
        Private FourthTextColumn As Global.System.Data.DataColumn
        
        Private FifthTextColumn As Global.System.Data.DataColumn
        
        Private SixthTextColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(1992203850)
            Me.BeginInit
            Me.InitializeClass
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
        
    End Class
    
End Class
