Partial Public Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public NotInheritable Class CompletedNaviTable
        Inherits Global.System.Data.TypedTableBase(Of 完了ナビMRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private column01 As Global.System.Data.DataColumn
        
        Private column02 As Global.System.Data.DataColumn
        
        Private column03 As Global.System.Data.DataColumn
        
        Private column04 As Global.System.Data.DataColumn
        
        Private column05 As Global.System.Data.DataColumn
        
        Private column06 As Global.System.Data.DataColumn
        
        Private column07 As Global.System.Data.DataColumn
        
        Private column08 As Global.System.Data.DataColumn
        
        Private column09 As Global.System.Data.DataColumn
        
        Private column10 As Global.System.Data.DataColumn
        
        Private column11 As Global.System.Data.DataColumn
        
        Private column12 As Global.System.Data.DataColumn
        
        Private column13 As Global.System.Data.DataColumn
        
        Private column14 As Global.System.Data.DataColumn
        
        Private column15 As Global.System.Data.DataColumn
        
        Private column16 As Global.System.Data.DataColumn
        
        Private column17 As Global.System.Data.DataColumn
        
        Private column18 As Global.System.Data.DataColumn
        
        Private column19 As Global.System.Data.DataColumn
        
        Private column20 As Global.System.Data.DataColumn
        
        Private column21 As Global.System.Data.DataColumn
        
        Private column22 As Global.System.Data.DataColumn
        
        Private column23 As Global.System.Data.DataColumn
        
        Private column24 As Global.System.Data.DataColumn
        
        Private column25 As Global.System.Data.DataColumn
        
        Private column26 As Global.System.Data.DataColumn
        
        Private column27 As Global.System.Data.DataColumn
        
        Private column28 As Global.System.Data.DataColumn
        
        Private column29 As Global.System.Data.DataColumn
        
        Private column30 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As 完了ナビMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddRowValues(ByVal ID As Integer, ByVal フィールド1 As String, ByVal フィールド2 As String, ByVal フィールド3 As String, ByVal フィールド4 As String, ByVal フィールド5 As String, ByVal フィールド6 As String, ByVal フィールド7 As String, ByVal フィールド8 As String, ByVal フィールド9 As String, ByVal フィールド10 As String, ByVal フィールド11 As String, ByVal フィールド12 As String, ByVal フィールド13 As String, ByVal フィールド14 As String, ByVal フィールド15 As String, ByVal フィールド16 As String, ByVal フィールド17 As String, ByVal フィールド18 As String, ByVal フィールド19 As String, ByVal フィールド20 As String, ByVal フィールド21 As String, ByVal フィールド22 As String, ByVal フィールド23 As String, ByVal フィールド24 As String, ByVal フィールド25 As String, ByVal フィールド26 As String, ByVal フィールド27 As String, ByVal フィールド28 As String, ByVal フィールド29 As String, ByVal フィールド30 As String) As 完了ナビMRow
            Dim row完了ナビMRow As 完了ナビMRow = CType(Me.NewRow,完了ナビMRow)
            Dim columnValuesArray() As Object = New Object() {ID, フィールド1, フィールド2, フィールド3, フィールド4, フィールド5, フィールド6, フィールド7, フィールド8, フィールド9, フィールド10, フィールド11, フィールド12, フィールド13, フィールド14, フィールド15, フィールド16, フィールド17, フィールド18, フィールド19, フィールド20, フィールド21, フィールド22, フィールド23, フィールド24, フィールド25, フィールド26, フィールド27, フィールド28, フィールド29, フィールド30}
            row完了ナビMRow.ItemArray = columnValuesArray
            Me.Rows.Add(row完了ナビMRow)
            Return row完了ナビMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As 完了ナビMRow
            Return CType(Me.Rows.Find(New Object() {ID}),完了ナビMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompletedNaviTable = CType(MyBase.Clone,CompletedNaviTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompletedNaviTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns(StringTable.GetString(1992206404))
            Me.column01 = MyBase.Columns(StringTable.GetString(1992219768))
            Me.column02 = MyBase.Columns(StringTable.GetString(1992219760))
            Me.column03 = MyBase.Columns(StringTable.GetString(1992219656))
            Me.column04 = MyBase.Columns(StringTable.GetString(1992219648))
            Me.column05 = MyBase.Columns(StringTable.GetString(1992219672))
            Me.column06 = MyBase.Columns(StringTable.GetString(1992219664))
            Me.column07 = MyBase.Columns(StringTable.GetString(1992219688))
            Me.column08 = MyBase.Columns(StringTable.GetString(1992219680))
            Me.column09 = MyBase.Columns(StringTable.GetString(1992219704))
            Me.column10 = MyBase.Columns(StringTable.GetString(1992219696))
            Me.column11 = MyBase.Columns(StringTable.GetString(1992219855))
            Me.column12 = MyBase.Columns(StringTable.GetString(1992219846))
            Me.column13 = MyBase.Columns(StringTable.GetString(1992219869))
            Me.column14 = MyBase.Columns(StringTable.GetString(1992219860))
            Me.column15 = MyBase.Columns(StringTable.GetString(1992219875))
            Me.column16 = MyBase.Columns(StringTable.GetString(1992219898))
            Me.column17 = MyBase.Columns(StringTable.GetString(1992219889))
            Me.column18 = MyBase.Columns(StringTable.GetString(1992219784))
            Me.column19 = MyBase.Columns(StringTable.GetString(1992219783))
            Me.column20 = MyBase.Columns(StringTable.GetString(1992219806))
            Me.column21 = MyBase.Columns(StringTable.GetString(1992219797))
            Me.column22 = MyBase.Columns(StringTable.GetString(1992219820))
            Me.column23 = MyBase.Columns(StringTable.GetString(1992219835))
            Me.column24 = MyBase.Columns(StringTable.GetString(1992219826))
            Me.column25 = MyBase.Columns(StringTable.GetString(1992219977))
            Me.column26 = MyBase.Columns(StringTable.GetString(1992219968))
            Me.column27 = MyBase.Columns(StringTable.GetString(1992219999))
            Me.column28 = MyBase.Columns(StringTable.GetString(1992219990))
            Me.column29 = MyBase.Columns(StringTable.GetString(1992220013))
            Me.column30 = MyBase.Columns(StringTable.GetString(1992220004))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn(StringTable.GetString(1992206404), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column01 = New Global.System.Data.DataColumn(StringTable.GetString(1992219768), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column01.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220019))
            Me.column01.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219768))
            MyBase.Columns.Add(Me.column01)
            Me.column02 = New Global.System.Data.DataColumn(StringTable.GetString(1992219760), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column02.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219917))
            Me.column02.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219760))
            MyBase.Columns.Add(Me.column02)
            Me.column03 = New Global.System.Data.DataColumn(StringTable.GetString(1992219656), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column03.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219935))
            Me.column03.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219656))
            MyBase.Columns.Add(Me.column03)
            Me.column04 = New Global.System.Data.DataColumn(StringTable.GetString(1992219648), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column04.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219945))
            Me.column04.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219648))
            MyBase.Columns.Add(Me.column04)
            Me.column05 = New Global.System.Data.DataColumn(StringTable.GetString(1992219672), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column05.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219963))
            Me.column05.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219672))
            MyBase.Columns.Add(Me.column05)
            Me.column06 = New Global.System.Data.DataColumn(StringTable.GetString(1992219664), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column06.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992219957))
            Me.column06.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219664))
            MyBase.Columns.Add(Me.column06)
            Me.column07 = New Global.System.Data.DataColumn(StringTable.GetString(1992219688), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column07.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220103))
            Me.column07.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219688))
            MyBase.Columns.Add(Me.column07)
            Me.column08 = New Global.System.Data.DataColumn(StringTable.GetString(1992219680), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column08.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220113))
            Me.column08.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219680))
            MyBase.Columns.Add(Me.column08)
            Me.column09 = New Global.System.Data.DataColumn(StringTable.GetString(1992219704), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column09.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220131))
            Me.column09.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219704))
            MyBase.Columns.Add(Me.column09)
            Me.column10 = New Global.System.Data.DataColumn(StringTable.GetString(1992219696), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column10.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220157))
            Me.column10.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219696))
            MyBase.Columns.Add(Me.column10)
            Me.column11 = New Global.System.Data.DataColumn(StringTable.GetString(1992219855), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column11.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220046))
            Me.column11.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219855))
            MyBase.Columns.Add(Me.column11)
            Me.column12 = New Global.System.Data.DataColumn(StringTable.GetString(1992219846), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column12.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220063))
            Me.column12.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219846))
            MyBase.Columns.Add(Me.column12)
            Me.column13 = New Global.System.Data.DataColumn(StringTable.GetString(1992219869), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column13.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220072))
            Me.column13.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219869))
            MyBase.Columns.Add(Me.column13)
            Me.column14 = New Global.System.Data.DataColumn(StringTable.GetString(1992219860), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column14.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220089))
            Me.column14.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219860))
            MyBase.Columns.Add(Me.column14)
            Me.column15 = New Global.System.Data.DataColumn(StringTable.GetString(1992219875), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column15.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220234))
            Me.column15.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219875))
            MyBase.Columns.Add(Me.column15)
            Me.column16 = New Global.System.Data.DataColumn(StringTable.GetString(1992219898), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column16.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220251))
            Me.column16.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219898))
            MyBase.Columns.Add(Me.column16)
            Me.column17 = New Global.System.Data.DataColumn(StringTable.GetString(1992219889), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column17.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220244))
            Me.column17.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219889))
            MyBase.Columns.Add(Me.column17)
            Me.column18 = New Global.System.Data.DataColumn(StringTable.GetString(1992219784), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column18.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220261))
            Me.column18.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219784))
            MyBase.Columns.Add(Me.column18)
            Me.column19 = New Global.System.Data.DataColumn(StringTable.GetString(1992219783), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column19.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220278))
            Me.column19.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219783))
            MyBase.Columns.Add(Me.column19)
            Me.column20 = New Global.System.Data.DataColumn(StringTable.GetString(1992219806), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column20.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220167))
            Me.column20.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219806))
            MyBase.Columns.Add(Me.column20)
            Me.column21 = New Global.System.Data.DataColumn(StringTable.GetString(1992219797), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column21.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220176))
            Me.column21.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219797))
            MyBase.Columns.Add(Me.column21)
            Me.column22 = New Global.System.Data.DataColumn(StringTable.GetString(1992219820), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column22.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220193))
            Me.column22.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219820))
            MyBase.Columns.Add(Me.column22)
            Me.column23 = New Global.System.Data.DataColumn(StringTable.GetString(1992219835), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column23.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220210))
            Me.column23.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219835))
            MyBase.Columns.Add(Me.column23)
            Me.column24 = New Global.System.Data.DataColumn(StringTable.GetString(1992219826), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column24.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220355))
            Me.column24.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219826))
            MyBase.Columns.Add(Me.column24)
            Me.column25 = New Global.System.Data.DataColumn(StringTable.GetString(1992219977), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column25.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220380))
            Me.column25.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219977))
            MyBase.Columns.Add(Me.column25)
            Me.column26 = New Global.System.Data.DataColumn(StringTable.GetString(1992219968), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column26.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220397))
            Me.column26.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219968))
            MyBase.Columns.Add(Me.column26)
            Me.column27 = New Global.System.Data.DataColumn(StringTable.GetString(1992219999), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column27.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220414))
            Me.column27.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219999))
            MyBase.Columns.Add(Me.column27)
            Me.column28 = New Global.System.Data.DataColumn(StringTable.GetString(1992219990), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column28.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220303))
            Me.column28.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992219990))
            MyBase.Columns.Add(Me.column28)
            Me.column29 = New Global.System.Data.DataColumn(StringTable.GetString(1992220013), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column29.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220312))
            Me.column29.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992220013))
            MyBase.Columns.Add(Me.column29)
            Me.column30 = New Global.System.Data.DataColumn(StringTable.GetString(1992220004), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column30.ExtendedProperties.Add(StringTable.GetString(1992196607), StringTable.GetString(1992220329))
            Me.column30.ExtendedProperties.Add(StringTable.GetString(1992196518), StringTable.GetString(1992220004))
            MyBase.Columns.Add(Me.column30)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(1992206621), New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.column01.MaxLength = 536870910
            Me.column02.MaxLength = 536870910
            Me.column03.MaxLength = 536870910
            Me.column04.MaxLength = 536870910
            Me.column05.MaxLength = 536870910
            Me.column06.MaxLength = 536870910
            Me.column07.MaxLength = 536870910
            Me.column08.MaxLength = 536870910
            Me.column09.MaxLength = 536870910
            Me.column10.MaxLength = 536870910
            Me.column11.MaxLength = 536870910
            Me.column12.MaxLength = 536870910
            Me.column13.MaxLength = 536870910
            Me.column14.MaxLength = 536870910
            Me.column15.MaxLength = 536870910
            Me.column16.MaxLength = 536870910
            Me.column17.MaxLength = 536870910
            Me.column18.MaxLength = 536870910
            Me.column19.MaxLength = 536870910
            Me.column20.MaxLength = 536870910
            Me.column21.MaxLength = 536870910
            Me.column22.MaxLength = 536870910
            Me.column23.MaxLength = 536870910
            Me.column24.MaxLength = 536870910
            Me.column25.MaxLength = 536870910
            Me.column26.MaxLength = 536870910
            Me.column27.MaxLength = 536870910
            Me.column28.MaxLength = 536870910
            Me.column29.MaxLength = 536870910
            Me.column30.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function CreateRow() As 完了ナビMRow
            Return CType(Me.NewRow,完了ナビMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 完了ナビMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(完了ナビMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 完了ナビMRowChanged(Me, New CompletedNaviRowChangeEvent(CType(e.Row,完了ナビMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 完了ナビMRowChanging(Me, New CompletedNaviRowChangeEvent(CType(e.Row,完了ナビMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 完了ナビMRowDeleted(Me, New CompletedNaviRowChangeEvent(CType(e.Row,完了ナビMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 完了ナビMRowDeleting(Me, New CompletedNaviRowChangeEvent(CType(e.Row,完了ナビMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As 完了ナビMRow)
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
            attribute2.FixedValue = StringTable.GetString(1992180073)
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DGV1Row
        Inherits Global.System.Data.DataRow
        
        Private tableDGV1 As DGV1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDGV1 = CType(Me.Table,DGV1DataTable)
            Me._dataTable = CType(Me.Table,DGV1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID As Integer
            Get
                Return CType(Me(Me.tableDGV1.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDGV1.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド1 As String
            Get
                Try 
                    Return CType(Me(Me.tableDGV1.フィールド1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992206780), e)
                End Try
            End Get
            Set
                Me(Me.tableDGV1.フィールド1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド2 As String
            Get
                Try 
                    Return CType(Me(Me.tableDGV1.フィールド2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992206853), e)
                End Try
            End Get
            Set
                Me(Me.tableDGV1.フィールド2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド3 As String
            Get
                Try 
                    Return CType(Me(Me.tableDGV1.フィールド3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992207086), e)
                End Try
            End Get
            Set
                Me(Me.tableDGV1.フィールド3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド4 As String
            Get
                Try 
                    Return CType(Me(Me.tableDGV1.フィールド4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992207031), e)
                End Try
            End Get
            Set
                Me(Me.tableDGV1.フィールド4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
