Option Strict Off
Option Explicit On

Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ListingDataTable
        Inherits Global.System.Data.TypedTableBase(Of 出品中Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute
            Dim ds As GarvetecDatasDataSet
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence
            Dim complexType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            sequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ds = New GarvetecDatasDataSet()
            any1 = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = StringTable.GetString(1992206627)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            any2 = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = StringTable.GetString(1992206788)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            attribute1 = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = StringTable.GetString(1992206836)
            attribute1.FixedValue = ds.Namespace
            complexType.Attributes.Add(attribute1)
            attribute2 = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = StringTable.GetString(1992206724)
            attribute2.FixedValue = StringTable.GetString(1992226720)
            complexType.Attributes.Add(attribute2)
            complexType.Particle = sequence
            dsSchema = ds.GetSchemaSerializable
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
                                Return complexType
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
            Return complexType
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ListingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As 出品中Row
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 出品中Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As 出品中Row
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ListingOutputRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As 出品中データー出力Row
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 出品中データー出力Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As 出品中データー出力Row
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
     Global.System.Reflection.DefaultMemberAttribute("Item"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class CurrencyTable
        Inherits Global.System.Data.TypedTableBase(Of 出品中データー出力Row)
        
        Private _keyColumn As Global.System.Data.DataColumn
        
        Private _column2 As Global.System.Data.DataColumn
        
        Private _column3 As Global.System.Data.DataColumn
        
        Private _column4 As Global.System.Data.DataColumn
        
        Private _column5 As Global.System.Data.DataColumn
        
        Private _column6 As Global.System.Data.DataColumn
        
        Private _column7 As Global.System.Data.DataColumn
        
        Private _column8 As Global.System.Data.DataColumn
        
        Private _column9 As Global.System.Data.DataColumn
        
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
        
        Private _rowChangingHandler As ListingOutputRowChangeEventHandler
        
        Private _rowChangedHandler As ListingOutputRowChangeEventHandler
        
        Private _rowDeletingHandler As ListingOutputRowChangeEventHandler
        
        Private _rowDeletedHandler As ListingOutputRowChangeEventHandler
        
        Private Shared _trackedInstances As Global.System.Collections.Generic.List(Of Global.System.WeakReference) = New Global.System.Collections.Generic.List(Of Global.System.WeakReference)()
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            TrackInstance(Me)
            Me.TableName = StringTable.GetString(1992215609)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            TrackInstance(Me)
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
            TrackInstance(Me)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Shared Sub TrackInstance(ByVal instance As Object)
            Dim liveCount As Integer
            Dim index As Integer
            Dim reference As Global.System.WeakReference
            SyncLock _trackedInstances
                If (_trackedInstances.Count = _trackedInstances.Capacity) Then
                    liveCount = 0
                    For index = 0 To (_trackedInstances.Count - 1)
                        reference = _trackedInstances.Item(index)
                        If reference.IsAlive Then
                            If (index <> liveCount) Then
                                _trackedInstances.Item(liveCount) = _trackedInstances.Item(index)
                            End If
                            liveCount = (liveCount + 1)
                        End If
                    Next
                    _trackedInstances.RemoveRange(liveCount, (_trackedInstances.Count - liveCount))
                    _trackedInstances.Capacity = _trackedInstances.Count
                End If
                _trackedInstances.Add(New Global.System.WeakReference(instance))
            End SyncLock
        End Sub
        
        Public Function GetKeyColumn() As Global.System.Data.DataColumn
            Return Me._keyColumn
        End Function
        
        Public Function GetColumn2() As Global.System.Data.DataColumn
            Return Me._column2
        End Function
        
        Public Function GetColumn3() As Global.System.Data.DataColumn
            Return Me._column3
        End Function
        
        Public Function GetColumn4() As Global.System.Data.DataColumn
            Return Me._column4
        End Function
        
        Public Function GetColumn5() As Global.System.Data.DataColumn
            Return Me._column5
        End Function
        
        Public Function GetColumn6() As Global.System.Data.DataColumn
            Return Me._column6
        End Function
        
        Public Function GetColumn7() As Global.System.Data.DataColumn
            Return Me._column7
        End Function
        
        Public Function GetColumn8() As Global.System.Data.DataColumn
            Return Me._column8
        End Function
        
        Public Function GetColumn9() As Global.System.Data.DataColumn
            Return Me._column9
        End Function
        
        Public Function GetColumn10() As Global.System.Data.DataColumn
            Return Me._column10
        End Function
        
        Public Function GetColumn11() As Global.System.Data.DataColumn
            Return Me._column11
        End Function
        
        Public Function GetColumn12() As Global.System.Data.DataColumn
            Return Me._column12
        End Function
        
        Public Function GetColumn13() As Global.System.Data.DataColumn
            Return Me._column13
        End Function
        
        Public Function GetColumn14() As Global.System.Data.DataColumn
            Return Me._column14
        End Function
        
        Public Function GetColumn15() As Global.System.Data.DataColumn
            Return Me._column15
        End Function
        
        Public Function GetColumn16() As Global.System.Data.DataColumn
            Return Me._column16
        End Function
        
        Public Function GetColumn17() As Global.System.Data.DataColumn
            Return Me._column17
        End Function
        
        Public Function GetColumn18() As Global.System.Data.DataColumn
            Return Me._column18
        End Function
        
        Public Function GetColumn19() As Global.System.Data.DataColumn
            Return Me._column19
        End Function
        
        Public Function GetColumn20() As Global.System.Data.DataColumn
            Return Me._column20
        End Function
        
        Public Function GetColumn21() As Global.System.Data.DataColumn
            Return Me._column21
        End Function
        
        Public Function GetColumn22() As Global.System.Data.DataColumn
            Return Me._column22
        End Function
        
        Public Function GetColumn23() As Global.System.Data.DataColumn
            Return Me._column23
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As 出品中データー出力Row
            Return CType(Me.Rows(index),出品中データー出力Row)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChangingHandler(ByVal handler As ListingOutputRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),ListingOutputRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChangingHandler(ByVal handler As ListingOutputRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),ListingOutputRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChangedHandler(ByVal handler As ListingOutputRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),ListingOutputRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChangedHandler(ByVal handler As ListingOutputRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),ListingOutputRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeletingHandler(ByVal handler As ListingOutputRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, handler),ListingOutputRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListingOutputRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, handler),ListingOutputRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeletedHandler(ByVal handler As ListingOutputRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),ListingOutputRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListingOutputRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),ListingOutputRowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRow(ByVal row As 出品中データー出力Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRow(ByVal key As Integer, ByVal column2 As String, ByVal column3 As String, ByVal column4 As String, ByVal column5 As String, ByVal column6 As String, ByVal column7 As String, ByVal column8 As String, ByVal column9 As String, ByVal column10 As String, ByVal column11 As String, ByVal column12 As String, ByVal column13 As String, ByVal column14 As String, ByVal column15 As String, ByVal column16 As String, ByVal column17 As String, ByVal column18 As String, ByVal column19 As String, ByVal column20 As String, ByVal column21 As String, ByVal column22 As String, ByVal column23 As String) As 出品中データー出力Row
            Dim newRow As 出品中データー出力Row = CType(Me.NewRow,出品中データー出力Row)
            Dim values() As Object = New Object() {key, column2, column3, column4, column5, column6, column7, column8, column9, column10, column11, column12, column13, column14, column15, column16, column17, column18, column19, column20, column21, column22, column23}
            newRow.ItemArray = values
            Me.Rows.Add(newRow)
            Return newRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKey(ByVal key As Integer) As 出品中データー出力Row
            Return CType(Me.Rows.Find(New Object() {key}),出品中データー出力Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CurrencyTable = CType(MyBase.Clone,CurrencyTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CurrencyTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._keyColumn = MyBase.Columns(StringTable.GetString(1992206404))
            Me._column2 = MyBase.Columns(StringTable.GetString(1992215744))
            Me._column3 = MyBase.Columns(StringTable.GetString(1992215772))
            Me._column4 = MyBase.Columns(StringTable.GetString(1992215786))
            Me._column5 = MyBase.Columns(StringTable.GetString(1992206419))
            Me._column6 = MyBase.Columns(StringTable.GetString(1992206432))
            Me._column7 = MyBase.Columns(StringTable.GetString(1992206453))
            Me._column8 = MyBase.Columns(StringTable.GetString(1992206362))
            Me._column9 = MyBase.Columns(StringTable.GetString(1992206383))
            Me._column10 = MyBase.Columns(StringTable.GetString(1992206396))
            Me._column11 = MyBase.Columns(StringTable.GetString(1992206529))
            Me._column12 = MyBase.Columns(StringTable.GetString(1992206550))
            Me._column13 = MyBase.Columns(StringTable.GetString(1992206587))
            Me._column14 = MyBase.Columns(StringTable.GetString(1992206472))
            Me._column15 = MyBase.Columns(StringTable.GetString(1992215803))
            Me._column16 = MyBase.Columns(StringTable.GetString(1992215796))
            Me._column17 = MyBase.Columns(StringTable.GetString(1992215707))
            Me._column18 = MyBase.Columns(StringTable.GetString(1992215702))
            Me._column19 = MyBase.Columns(StringTable.GetString(1992215715))
            Me._column20 = MyBase.Columns(StringTable.GetString(1992215742))
            Me._column21 = MyBase.Columns(StringTable.GetString(1992215881))
            Me._column22 = MyBase.Columns(StringTable.GetString(1992215876))
            Me._column23 = MyBase.Columns(StringTable.GetString(1992215913))
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._keyColumn = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._keyColumn)
            Me._column2 = New Global.System.Data.DataColumn(StringTable.GetString(1992215744), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column2)
            Me._column3 = New Global.System.Data.DataColumn(StringTable.GetString(1992215772), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column3)
            Me._column4 = New Global.System.Data.DataColumn(StringTable.GetString(1992215786), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column4)
            Me._column5 = New Global.System.Data.DataColumn(StringTable.GetString(1992206419), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column5)
            Me._column6 = New Global.System.Data.DataColumn(StringTable.GetString(1992206432), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column6)
            Me._column7 = New Global.System.Data.DataColumn(StringTable.GetString(1992206453), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column7)
            Me._column8 = New Global.System.Data.DataColumn(StringTable.GetString(1992206362), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column8)
            Me._column9 = New Global.System.Data.DataColumn(StringTable.GetString(1992206383), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column9)
            Me._column10 = New Global.System.Data.DataColumn(StringTable.GetString(1992206396), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column10)
            Me._column11 = New Global.System.Data.DataColumn(StringTable.GetString(1992206529), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column11)
            Me._column12 = New Global.System.Data.DataColumn(StringTable.GetString(1992206550), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column12)
            Me._column13 = New Global.System.Data.DataColumn(StringTable.GetString(1992206587), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column13)
            Me._column14 = New Global.System.Data.DataColumn(StringTable.GetString(1992206472), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column14)
            Me._column15 = New Global.System.Data.DataColumn(StringTable.GetString(1992215803), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column15)
            Me._column16 = New Global.System.Data.DataColumn(StringTable.GetString(1992215796), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column16)
            Me._column17 = New Global.System.Data.DataColumn(StringTable.GetString(1992215707), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column17)
            Me._column18 = New Global.System.Data.DataColumn(StringTable.GetString(1992215702), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column18)
            Me._column19 = New Global.System.Data.DataColumn(StringTable.GetString(1992215715), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column19)
            Me._column20 = New Global.System.Data.DataColumn(StringTable.GetString(1992215742), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column20)
            Me._column21 = New Global.System.Data.DataColumn(StringTable.GetString(1992215881), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column21)
            Me._column22 = New Global.System.Data.DataColumn(StringTable.GetString(1992215876), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column22)
            Me._column23 = New Global.System.Data.DataColumn(StringTable.GetString(1992215913), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column23)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me._keyColumn}, true))
            Me._keyColumn.AllowDBNull = false
            Me._keyColumn.Unique = true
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
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function CreateRow() As 出品中データー出力Row
            Return CType(Me.NewRow,出品中データー出力Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 出品中データー出力Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(出品中データー出力Row)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            Dim handler As ListingOutputRowChangeEventHandler
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                handler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListingOutputRowChangeEvent(CType(e.Row,出品中データー出力Row), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            Dim handler As ListingOutputRowChangeEventHandler
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                handler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListingOutputRowChangeEvent(CType(e.Row,出品中データー出力Row), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            Dim handler As ListingOutputRowChangeEventHandler
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                handler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListingOutputRowChangeEvent(CType(e.Row,出品中データー出力Row), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            Dim handler As ListingOutputRowChangeEventHandler
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                handler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListingOutputRowChangeEvent(CType(e.Row,出品中データー出力Row), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As 出品中データー出力Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
