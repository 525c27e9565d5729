Option Strict Off
Option Explicit On

Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class InvoiceTable
        Inherits Global.System.Data.TypedTableBase(Of 取引ナビMRow)
        
        Private _rowDeletingHandler As RowChangeEventHandler2
        
        Private _rowDeletedHandler As RowChangeEventHandler2
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New RowChangeEvent2(CType(e.Row,取引ナビMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New RowChangeEvent2(CType(e.Row,取引ナビMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal e As 取引ナビMRow)
            Me.Rows.Remove(e)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GarvetecDatasDataSet = New GarvetecDatasDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "取引ナビMDataTable"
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
    Public NotInheritable Class RowChangeEvent2
        Inherits Global.System.EventArgs
        
        Private _row As 取引ナビMRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 取引ナビMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As 取引ナビMRow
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
    Partial Public NotInheritable Class ActiveTradeTable
        Inherits Global.System.Data.TypedTableBase(Of 取引中Row)
        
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
        
        Private _column32 As Global.System.Data.DataColumn
        
        Private _column33 As Global.System.Data.DataColumn
        
        Private _column34 As Global.System.Data.DataColumn
        
        Private _column35 As Global.System.Data.DataColumn
        
        Private _column36 As Global.System.Data.DataColumn
        
        Private _column37 As Global.System.Data.DataColumn
        
        Private _column38 As Global.System.Data.DataColumn
        
        Private _column39 As Global.System.Data.DataColumn
        
        Private _column40 As Global.System.Data.DataColumn
        
        Private _column41 As Global.System.Data.DataColumn
        
        Private _column42 As Global.System.Data.DataColumn
        
        Private _column43 As Global.System.Data.DataColumn
        
        Private _column44 As Global.System.Data.DataColumn
        
        Private _column45 As Global.System.Data.DataColumn
        
        Private _column46 As Global.System.Data.DataColumn
        
        Private _column47 As Global.System.Data.DataColumn
        
        Private _column48 As Global.System.Data.DataColumn
        
        Private _column49 As Global.System.Data.DataColumn
        
        Private _column50 As Global.System.Data.DataColumn
        
        Private _column51 As Global.System.Data.DataColumn
        
        Private _column52 As Global.System.Data.DataColumn
        
        Private _column53 As Global.System.Data.DataColumn
        
        Private _column54 As Global.System.Data.DataColumn
        
        Private _column55 As Global.System.Data.DataColumn
        
        Private _column56 As Global.System.Data.DataColumn
        
        Private _column57 As Global.System.Data.DataColumn
        
        Private _column58 As Global.System.Data.DataColumn
        
        Private _column59 As Global.System.Data.DataColumn
        
        Private _column60 As Global.System.Data.DataColumn
        
        Private _column61 As Global.System.Data.DataColumn
        
        Private _column62 As Global.System.Data.DataColumn
        
        Private _column63 As Global.System.Data.DataColumn
        
        Private _column64 As Global.System.Data.DataColumn
        
        Private _column65 As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ActiveTradeRowChangeHandler
        
        Private _rowChangedHandler As ActiveTradeRowChangeHandler
        
        Private _rowDeletingHandler As ActiveTradeRowChangeHandler
        
        Private _rowDeletedHandler As ActiveTradeRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(1992178571)
            Me.BeginInit
            Me.InitializeColumns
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
            Me.InitColumns
        End Sub
        
        Public Function GetColumn01() As Global.System.Data.DataColumn
            Return Me._column01
        End Function
        
        Public Function GetColumn02() As Global.System.Data.DataColumn
            Return Me._column02
        End Function
        
        Public Function GetColumn03() As Global.System.Data.DataColumn
            Return Me._column03
        End Function
        
        Public Function GetColumn04() As Global.System.Data.DataColumn
            Return Me._column04
        End Function
        
        Public Function GetColumn05() As Global.System.Data.DataColumn
            Return Me._column05
        End Function
        
        Public Function GetColumn06() As Global.System.Data.DataColumn
            Return Me._column06
        End Function
        
        Public Function GetColumn07() As Global.System.Data.DataColumn
            Return Me._column07
        End Function
        
        Public Function GetColumn08() As Global.System.Data.DataColumn
            Return Me._column08
        End Function
        
        Public Function GetColumn09() As Global.System.Data.DataColumn
            Return Me._column09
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
        
        Public Function GetColumn24() As Global.System.Data.DataColumn
            Return Me._column24
        End Function
        
        Public Function GetColumn25() As Global.System.Data.DataColumn
            Return Me._column25
        End Function
        
        Public Function GetColumn26() As Global.System.Data.DataColumn
            Return Me._column26
        End Function
        
        Public Function GetColumn27() As Global.System.Data.DataColumn
            Return Me._column27
        End Function
        
        Public Function GetColumn28() As Global.System.Data.DataColumn
            Return Me._column28
        End Function
        
        Public Function GetColumn29() As Global.System.Data.DataColumn
            Return Me._column29
        End Function
        
        Public Function GetColumn30() As Global.System.Data.DataColumn
            Return Me._column30
        End Function
        
        Public Function GetColumn31() As Global.System.Data.DataColumn
            Return Me._column31
        End Function
        
        Public Function GetColumn32() As Global.System.Data.DataColumn
            Return Me._column32
        End Function
        
        Public Function GetColumn33() As Global.System.Data.DataColumn
            Return Me._column33
        End Function
        
        Public Function GetColumn34() As Global.System.Data.DataColumn
            Return Me._column34
        End Function
        
        Public Function GetColumn35() As Global.System.Data.DataColumn
            Return Me._column35
        End Function
        
        Public Function GetColumn36() As Global.System.Data.DataColumn
            Return Me._column36
        End Function
        
        Public Function GetColumn37() As Global.System.Data.DataColumn
            Return Me._column37
        End Function
        
        Public Function GetColumn38() As Global.System.Data.DataColumn
            Return Me._column38
        End Function
        
        Public Function GetColumn39() As Global.System.Data.DataColumn
            Return Me._column39
        End Function
        
        Public Function GetColumn40() As Global.System.Data.DataColumn
            Return Me._column40
        End Function
        
        Public Function GetColumn41() As Global.System.Data.DataColumn
            Return Me._column41
        End Function
        
        Public Function GetColumn42() As Global.System.Data.DataColumn
            Return Me._column42
        End Function
        
        Public Function GetColumn43() As Global.System.Data.DataColumn
            Return Me._column43
        End Function
        
        Public Function GetColumn44() As Global.System.Data.DataColumn
            Return Me._column44
        End Function
        
        Public Function GetColumn45() As Global.System.Data.DataColumn
            Return Me._column45
        End Function
        
        Public Function GetColumn46() As Global.System.Data.DataColumn
            Return Me._column46
        End Function
        
        Public Function GetColumn47() As Global.System.Data.DataColumn
            Return Me._column47
        End Function
        
        Public Function GetColumn48() As Global.System.Data.DataColumn
            Return Me._column48
        End Function
        
        Public Function GetColumn49() As Global.System.Data.DataColumn
            Return Me._column49
        End Function
        
        Public Function GetColumn50() As Global.System.Data.DataColumn
            Return Me._column50
        End Function
        
        Public Function GetColumn51() As Global.System.Data.DataColumn
            Return Me._column51
        End Function
        
        Public Function GetColumn52() As Global.System.Data.DataColumn
            Return Me._column52
        End Function
        
        Public Function GetColumn53() As Global.System.Data.DataColumn
            Return Me._column53
        End Function
        
        Public Function GetColumn54() As Global.System.Data.DataColumn
            Return Me._column54
        End Function
        
        Public Function GetColumn55() As Global.System.Data.DataColumn
            Return Me._column55
        End Function
        
        Public Function GetColumn56() As Global.System.Data.DataColumn
            Return Me._column56
        End Function
        
        Public Function GetColumn57() As Global.System.Data.DataColumn
            Return Me._column57
        End Function
        
        Public Function GetColumn58() As Global.System.Data.DataColumn
            Return Me._column58
        End Function
        
        Public Function GetColumn59() As Global.System.Data.DataColumn
            Return Me._column59
        End Function
        
        Public Function GetColumn60() As Global.System.Data.DataColumn
            Return Me._column60
        End Function
        
        Public Function GetColumn61() As Global.System.Data.DataColumn
            Return Me._column61
        End Function
        
        Public Function GetColumn62() As Global.System.Data.DataColumn
            Return Me._column62
        End Function
        
        Public Function GetColumn63() As Global.System.Data.DataColumn
            Return Me._column63
        End Function
        
        Public Function GetColumn64() As Global.System.Data.DataColumn
            Return Me._column64
        End Function
        
        Public Function GetColumn65() As Global.System.Data.DataColumn
            Return Me._column65
        End Function
        
        Public Function Count() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As 取引中Row
            Return CType(Me.Rows(index),取引中Row)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChanging(ByVal handler As ActiveTradeRowChangeHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),ActiveTradeRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChanging(ByVal handler As ActiveTradeRowChangeHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),ActiveTradeRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowChanged(ByVal handler As ActiveTradeRowChangeHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),ActiveTradeRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowChanged(ByVal handler As ActiveTradeRowChangeHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),ActiveTradeRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeleting(ByVal handler As ActiveTradeRowChangeHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, handler),ActiveTradeRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeleting(ByVal handler As ActiveTradeRowChangeHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, handler),ActiveTradeRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRowDeleted(ByVal handler As ActiveTradeRowChangeHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),ActiveTradeRowChangeHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRowDeleted(ByVal handler As ActiveTradeRowChangeHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),ActiveTradeRowChangeHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As 取引中Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddRowWithValues(ByVal value01 As Integer, ByVal value02 As String, ByVal value03 As String, ByVal value04 As String, ByVal value05 As String,
                                         ByVal value06 As String, ByVal value07 As String, ByVal value08 As String, ByVal value09 As String, ByVal value10 As String,
                                         ByVal value11 As String, ByVal value12 As String, ByVal value13 As String, ByVal value14 As String, ByVal value15 As String,
                                         ByVal value16 As String, ByVal value17 As String, ByVal value18 As String, ByVal value19 As Decimal, ByVal value20 As Decimal,
                                         ByVal value21 As String, ByVal value22 As String, ByVal value23 As String, ByVal value24 As String, ByVal value25 As String,
                                         ByVal value26 As String, ByVal value27 As String, ByVal value28 As String, ByVal value29 As String, ByVal value30 As String,
                                         ByVal value31 As String, ByVal value32 As String, ByVal value33 As String, ByVal value34 As String, ByVal value35 As String,
                                         ByVal value36 As Decimal, ByVal value37 As Decimal, ByVal value38 As Decimal, ByVal value39 As String, ByVal value40 As String,
                                         ByVal value41 As String, ByVal value42 As String, ByVal value43 As String, ByVal value44 As Decimal, ByVal value45 As String,
                                         ByVal value46 As String, ByVal value47 As String, ByVal value48 As String, ByVal value49 As String, ByVal value50 As String,
                                         ByVal value51 As String, ByVal value52 As String, ByVal value53 As String, ByVal value54 As String, ByVal value55 As Decimal,
                                         ByVal value56 As String, ByVal value57 As String, ByVal value58 As String, ByVal value59 As String, ByVal value60 As String,
                                         ByVal value61 As String, ByVal value62 As String, ByVal value63 As String, ByVal value64 As String, ByVal value65 As String) As 取引中Row
            Dim row取引中Row As 取引中Row = CType(Me.NewRow,取引中Row)
            Dim columnValuesArray() As Object = New Object() {value01, value02, value03, value04, value05, value06, value07, value08, value09, value10,
                                                              value11, value12, value13, value14, value15, value16, value17, value18, value19, value20,
                                                              value21, value22, value23, value24, value25, value26, value27, value28, value29, value30,
                                                              value31, value32, value33, value34, value35, value36, value37, value38, value39, value40,
                                                              value41, value42, value43, value44, value45, value46, value47, value48, value49, value50,
                                                              value51, value52, value53, value54, value55, value56, value57, value58, value59, value60,
                                                              value61, value62, value63, value64, value65}
            row取引中Row.ItemArray = columnValuesArray
            Me.Rows.Add(row取引中Row)
            Return row取引中Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKey(ByVal 取引番号 As Integer) As 取引中Row
            Return CType(Me.Rows.Find(New Object() {取引番号}),取引中Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ActiveTradeTable = CType(MyBase.Clone,ActiveTradeTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ActiveTradeTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me._column01 = MyBase.Columns(StringTable.GetString(1992206404))
            Me._column02 = MyBase.Columns(StringTable.GetString(1992178566))
            Me._column03 = MyBase.Columns(StringTable.GetString(1992178579))
            Me._column04 = MyBase.Columns(StringTable.GetString(1992178600))
            Me._column05 = MyBase.Columns(StringTable.GetString(1992226685))
            Me._column06 = MyBase.Columns(StringTable.GetString(1992178597))
            Me._column07 = MyBase.Columns(StringTable.GetString(1992196142))
            Me._column08 = MyBase.Columns(StringTable.GetString(1992178612))
            Me._column09 = MyBase.Columns(StringTable.GetString(1992178752))
            Me._column10 = MyBase.Columns(StringTable.GetString(1992178780))
            Me._column11 = MyBase.Columns(StringTable.GetString(1992178792))
            Me._column12 = MyBase.Columns(StringTable.GetString(1992178788))
            Me._column13 = MyBase.Columns(StringTable.GetString(1992178800))
            Me._column14 = MyBase.Columns(StringTable.GetString(1992178700))
            Me._column15 = MyBase.Columns(StringTable.GetString(1992178712))
            Me._column16 = MyBase.Columns(StringTable.GetString(1992178708))
            Me._column17 = MyBase.Columns(StringTable.GetString(1992226668))
            Me._column18 = MyBase.Columns(StringTable.GetString(1992178720))
            Me._column19 = MyBase.Columns(StringTable.GetString(1992178737))
            Me._column20 = MyBase.Columns(StringTable.GetString(1992178882))
            Me._column21 = MyBase.Columns(StringTable.GetString(1992226568))
            Me._column22 = MyBase.Columns(StringTable.GetString(1992178899))
            Me._column23 = MyBase.Columns(StringTable.GetString(1992178914))
            Me._column24 = MyBase.Columns(StringTable.GetString(1992178929))
            Me._column25 = MyBase.Columns(StringTable.GetString(1992178816))
            Me._column26 = MyBase.Columns(StringTable.GetString(1992178839))
            Me._column27 = MyBase.Columns(StringTable.GetString(1992178860))
            Me._column28 = MyBase.Columns(StringTable.GetString(1992178867))
            Me._column29 = MyBase.Columns(StringTable.GetString(1992196155))
            Me._column30 = MyBase.Columns(StringTable.GetString(1992196096))
            Me._column31 = MyBase.Columns(StringTable.GetString(1992196113))
            Me._column32 = MyBase.Columns(StringTable.GetString(1992179020))
            Me._column33 = MyBase.Columns(StringTable.GetString(1992179037))
            Me._column34 = MyBase.Columns(StringTable.GetString(1992179048))
            Me._column35 = MyBase.Columns(StringTable.GetString(1992179045))
            Me._column36 = MyBase.Columns(StringTable.GetString(1992179058))
            Me._column37 = MyBase.Columns(StringTable.GetString(1992178947))
            Me._column38 = MyBase.Columns(StringTable.GetString(1992178974))
            Me._column39 = MyBase.Columns(StringTable.GetString(1992178987))
            Me._column40 = MyBase.Columns(StringTable.GetString(1992178980))
            Me._column41 = MyBase.Columns(StringTable.GetString(1992178997))
            Me._column42 = MyBase.Columns(StringTable.GetString(1992179142))
            Me._column43 = MyBase.Columns(StringTable.GetString(1992179159))
            Me._column44 = MyBase.Columns(StringTable.GetString(1992179168))
            Me._column45 = MyBase.Columns(StringTable.GetString(1992179185))
            Me._column46 = MyBase.Columns(StringTable.GetString(1992179075))
            Me._column47 = MyBase.Columns(StringTable.GetString(1992179101))
            Me._column48 = MyBase.Columns(StringTable.GetString(1992179119))
            Me._column49 = MyBase.Columns(StringTable.GetString(1992179129))
            Me._column50 = MyBase.Columns(StringTable.GetString(1992179275))
            Me._column51 = MyBase.Columns(StringTable.GetString(1992179269))
            Me._column52 = MyBase.Columns(StringTable.GetString(1992179306))
            Me._column53 = MyBase.Columns(StringTable.GetString(1992179321))
            Me._column54 = MyBase.Columns(StringTable.GetString(1992179208))
            Me._column55 = MyBase.Columns(StringTable.GetString(1992179227))
            Me._column56 = MyBase.Columns(StringTable.GetString(1992179222))
            Me._column57 = MyBase.Columns(StringTable.GetString(1992179233))
            Me._column58 = MyBase.Columns(StringTable.GetString(1992179260))
            Me._column59 = MyBase.Columns(StringTable.GetString(1992179404))
            Me._column60 = MyBase.Columns(StringTable.GetString(1992179411))
            Me._column61 = MyBase.Columns(StringTable.GetString(1992179425))
            Me._column62 = MyBase.Columns(StringTable.GetString(1992179440))
            Me._column63 = MyBase.Columns(StringTable.GetString(1992179331))
            Me._column64 = MyBase.Columns(StringTable.GetString(1992179358))
            Me._column65 = MyBase.Columns(StringTable.GetString(1992179371))
        End Sub
        
    End Class
    
End Class
