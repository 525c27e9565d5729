Option Strict Off
Option Explicit On

Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class CompletedNaviCDataTable
        Inherits Global.System.Data.TypedTableBase(Of 完了ナビCRow)
        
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
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As 完了ナビCRow
            Return CType(Me.Rows(index),完了ナビCRow)
        End Function
        
        Public Event 完了ナビCRowChanging As CompletedNaviCRowChangeHandler
        
        Public Event 完了ナビCRowChanged As CompletedNaviCRowChangeHandler
        
        Public Event 完了ナビCRowDeleting As CompletedNaviCRowChangeHandler
        
        Public Event 完了ナビCRowDeleted As CompletedNaviCRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRow(ByVal row As 完了ナビCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRow( _
                    ByVal id As Integer,  _
                    ByVal value2 As String,  _
                    ByVal value3 As String,  _
                    ByVal value4 As String,  _
                    ByVal value5 As String,  _
                    ByVal value6 As String,  _
                    ByVal value7 As String,  _
                    ByVal value8 As String,  _
                    ByVal value9 As String,  _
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
                    ByVal value31 As String) As 完了ナビCRow
            Dim newRow As 完了ナビCRow = CType(Me.NewRow,完了ナビCRow)
            Dim columnValuesArray() As Object = New Object() {id, value2, value3, value4, value5, value6, value7, value8, value9, value10, value11, value12, value13, value14, value15, value16, value17, value18, value19, value20, value21, value22, value23, value24, value25, value26, value27, value28, value29, value30, value31}
            newRow.ItemArray = columnValuesArray
            Me.Rows.Add(newRow)
            Return newRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As 完了ナビCRow
            Return CType(Me.Rows.Find(New Object() {id}),完了ナビCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompletedNaviCDataTable = CType(MyBase.Clone,CompletedNaviCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompletedNaviCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._keyColumn = MyBase.Columns(StringTable.GetString(1992206404))
            Me._column2 = MyBase.Columns(StringTable.GetString(1992219768))
            Me._column3 = MyBase.Columns(StringTable.GetString(1992219760))
            Me._column4 = MyBase.Columns(StringTable.GetString(1992219656))
            Me._column5 = MyBase.Columns(StringTable.GetString(1992219648))
            Me._column6 = MyBase.Columns(StringTable.GetString(1992219672))
            Me._column7 = MyBase.Columns(StringTable.GetString(1992219664))
            Me._column8 = MyBase.Columns(StringTable.GetString(1992219688))
            Me._column9 = MyBase.Columns(StringTable.GetString(1992219680))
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._keyColumn = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._keyColumn)
            Me._column2 = New Global.System.Data.DataColumn(StringTable.GetString(1992219768), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column2.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220019))
            Me._column2.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219768))
            MyBase.Columns.Add(Me._column2)
            Me._column3 = New Global.System.Data.DataColumn(StringTable.GetString(1992219760), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column3.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219917))
            Me._column3.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219760))
            MyBase.Columns.Add(Me._column3)
            Me._column4 = New Global.System.Data.DataColumn(StringTable.GetString(1992219656), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column4.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219935))
            Me._column4.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219656))
            MyBase.Columns.Add(Me._column4)
            Me._column5 = New Global.System.Data.DataColumn(StringTable.GetString(1992219648), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column5.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219945))
            Me._column5.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219648))
            MyBase.Columns.Add(Me._column5)
            Me._column6 = New Global.System.Data.DataColumn(StringTable.GetString(1992219672), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column6.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219963))
            Me._column6.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219672))
            MyBase.Columns.Add(Me._column6)
            Me._column7 = New Global.System.Data.DataColumn(StringTable.GetString(1992219664), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column7.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219957))
            Me._column7.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219664))
            MyBase.Columns.Add(Me._column7)
            Me._column8 = New Global.System.Data.DataColumn(StringTable.GetString(1992219688), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column8.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220103))
            Me._column8.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219688))
            MyBase.Columns.Add(Me._column8)
            Me._column9 = New Global.System.Data.DataColumn(StringTable.GetString(1992219680), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column9.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220113))
            Me._column9.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219680))
            MyBase.Columns.Add(Me._column9)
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
        Public Function CreateRow() As 完了ナビCRow
            Return CType(Me.NewRow,完了ナビCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 完了ナビCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(完了ナビCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 完了ナビCRowChanged(Me, New CRowChangeEventArgs(CType(e.Row,完了ナビCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 完了ナビCRowChanging(Me, New CRowChangeEventArgs(CType(e.Row,完了ナビCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 完了ナビCRowDeleted(Me, New CRowChangeEventArgs(CType(e.Row,完了ナビCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 完了ナビCRowDeleting(Me, New CRowChangeEventArgs(CType(e.Row,完了ナビCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As 完了ナビCRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
