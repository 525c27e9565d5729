Option Strict Off
Option Explicit On

Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ShippingOption2DataTable
        Inherits Global.System.Data.TypedTableBase(Of 発送Option2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute
            Dim dataSet As GarvetecDatasDataSet
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence
            Dim complexType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            sequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            dataSet = New GarvetecDatasDataSet()
            any1 = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            any2 = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            attribute1 = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = dataSet.Namespace
            complexType.Attributes.Add(attribute1)
            attribute2 = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "発送Option2DataTable"
            complexType.Attributes.Add(attribute2)
            complexType.Particle = sequence
            dsSchema = dataSet.GetSchemaSerializable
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
    '''User項目SetC4Rowが変更されるときに発生する行を表します。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As User項目SetC4Row
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As User項目SetC4Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function Row() As User項目SetC4Row
            Return Me._row
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class UserInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of UserInfoRow)
        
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
        
        Private _userInfoRowChangingHandlers As UserInfoRowChangeEventHandler
        
        Private _userInfoRowChangedHandlers As UserInfoRowChangeEventHandler
        
        Private _userInfoRowDeletingHandlers As UserInfoRowChangeEventHandler
        
        Private _userInfoRowDeletedHandlers As UserInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(1992196199)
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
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
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As UserInfoRow
            Return CType(Me.Rows(index),UserInfoRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddUserInfoRowChangingHandler(ByVal handler As UserInfoRowChangeEventHandler)
            Me._userInfoRowChangingHandlers = CType(Global.System.Delegate.Combine(Me._userInfoRowChangingHandlers, handler),UserInfoRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUserInfoRowChangingHandler(ByVal handler As UserInfoRowChangeEventHandler)
            Me._userInfoRowChangingHandlers = CType(Global.System.Delegate.Remove(Me._userInfoRowChangingHandlers, handler),UserInfoRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddUserInfoRowChangedHandler(ByVal handler As UserInfoRowChangeEventHandler)
            Me._userInfoRowChangedHandlers = CType(Global.System.Delegate.Combine(Me._userInfoRowChangedHandlers, handler),UserInfoRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUserInfoRowChangedHandler(ByVal handler As UserInfoRowChangeEventHandler)
            Me._userInfoRowChangedHandlers = CType(Global.System.Delegate.Remove(Me._userInfoRowChangedHandlers, handler),UserInfoRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddUserInfoRowDeletingHandler(ByVal handler As UserInfoRowChangeEventHandler)
            Me._userInfoRowDeletingHandlers = CType(Global.System.Delegate.Combine(Me._userInfoRowDeletingHandlers, handler),UserInfoRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUserInfoRowDeletingHandler(ByVal handler As UserInfoRowChangeEventHandler)
            Me._userInfoRowDeletingHandlers = CType(Global.System.Delegate.Remove(Me._userInfoRowDeletingHandlers, handler),UserInfoRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddUserInfoRowDeletedHandler(ByVal handler As UserInfoRowChangeEventHandler)
            Me._userInfoRowDeletedHandlers = CType(Global.System.Delegate.Combine(Me._userInfoRowDeletedHandlers, handler),UserInfoRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUserInfoRowDeletedHandler(ByVal handler As UserInfoRowChangeEventHandler)
            Me._userInfoRowDeletedHandlers = CType(Global.System.Delegate.Remove(Me._userInfoRowDeletedHandlers, handler),UserInfoRowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddUserInfoRow(ByVal row As UserInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function AddUserInfoRowValues(ByVal 更新日 As String, ByVal 連番 As String, ByVal ファイル名 As String, ByVal シート名 As String, ByVal 入力入金日 As String, ByVal 請求日 As String, ByVal 入力請求金額 As String, ByVal 回収方法 As String, ByVal 名称２ As String, ByVal 名称 As String, ByVal データ区分 As String, ByVal 会社名 As String, ByVal 事業所 As String, ByVal 事業所名 As String, ByVal 代理店名 As String, ByVal 担当者 As String, ByVal 契約日 As String, ByVal 保険会社 As String, ByVal 種別 As String, ByVal 保険料 As String, ByVal 確定保険料 As String, ByVal 備考 As String, ByVal 備考2 As String, ByVal obi As String, ByVal 新備考1 As String) As UserInfoRow
            Dim rowUserInfoRow As UserInfoRow = CType(Me.NewRow,UserInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, 更新日, 連番, ファイル名, シート名, 入力入金日, 請求日, 入力請求金額, 回収方法, 名称２, 名称, データ区分, 会社名, 事業所, 事業所名, 代理店名, 担当者, 契約日, 保険会社, 種別, 保険料, 確定保険料, 備考, 備考2, obi, 新備考1}
            rowUserInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUserInfoRow)
            Return rowUserInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As UserInfoRow
            Return CType(Me.Rows.Find(New Object() {id}),UserInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserInfoDataTable = CType(MyBase.Clone,UserInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._column01 = MyBase.Columns("整理番号")
            Me._column02 = MyBase.Columns("更新日")
            Me._column03 = MyBase.Columns("連番")
            Me._column04 = MyBase.Columns("ファイル名")
            Me._column05 = MyBase.Columns("シート名")
            Me._column06 = MyBase.Columns("入力入金日")
            Me._column07 = MyBase.Columns("請求日")
            Me._column08 = MyBase.Columns("入力請求金額")
            Me._column09 = MyBase.Columns("回収方法")
            Me._column10 = MyBase.Columns("名称２")
            Me._column11 = MyBase.Columns("名称")
            Me._column12 = MyBase.Columns("データ区分")
            Me._column13 = MyBase.Columns("会社名")
            Me._column14 = MyBase.Columns("事業所")
            Me._column15 = MyBase.Columns("事業所名")
            Me._column16 = MyBase.Columns("代理店名")
            Me._column17 = MyBase.Columns("担当者")
            Me._column18 = MyBase.Columns("契約日")
            Me._column19 = MyBase.Columns("保険会社")
            Me._column20 = MyBase.Columns("種別")
            Me._column21 = MyBase.Columns("保険料")
            Me._column22 = MyBase.Columns("確定保険料")
            Me._column23 = MyBase.Columns("備考")
            Me._column24 = MyBase.Columns("備考2")
            Me._column25 = MyBase.Columns("obi")
            Me._column26 = MyBase.Columns("新備考1")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._column01 = New Global.System.Data.DataColumn("整理番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column01)
            Me._column02 = New Global.System.Data.DataColumn("更新日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column02)
            Me._column03 = New Global.System.Data.DataColumn("連番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column03)
            Me._column04 = New Global.System.Data.DataColumn("ファイル名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column04)
            Me._column05 = New Global.System.Data.DataColumn("シート名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column05)
            Me._column06 = New Global.System.Data.DataColumn("入力入金日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column06)
            Me._column07 = New Global.System.Data.DataColumn("請求日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column07)
            Me._column08 = New Global.System.Data.DataColumn("入力請求金額", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column08)
            Me._column09 = New Global.System.Data.DataColumn("回収方法", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column09.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "回収方法Column")
            Me._column09.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "回収方法")
            MyBase.Columns.Add(Me._column09)
            Me._column10 = New Global.System.Data.DataColumn("名称２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column10)
            Me._column11 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column11)
            Me._column12 = New Global.System.Data.DataColumn("データ区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column12)
            Me._column13 = New Global.System.Data.DataColumn("会社名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column13)
            Me._column14 = New Global.System.Data.DataColumn("事業所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column14)
            Me._column15 = New Global.System.Data.DataColumn("事業所名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column15)
            Me._column16 = New Global.System.Data.DataColumn("代理店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column16)
            Me._column17 = New Global.System.Data.DataColumn("担当者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column17)
            Me._column18 = New Global.System.Data.DataColumn("契約日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column18)
            Me._column19 = New Global.System.Data.DataColumn("保険会社", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column19)
            Me._column20 = New Global.System.Data.DataColumn("種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column20)
            Me._column21 = New Global.System.Data.DataColumn("保険料", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column21)
            Me._column22 = New Global.System.Data.DataColumn("確定保険料", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column22)
            Me._column23 = New Global.System.Data.DataColumn("備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column23)
            Me._column24 = New Global.System.Data.DataColumn("備考2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column24)
            Me._column25 = New Global.System.Data.DataColumn("obi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column25)
            Me._column26 = New Global.System.Data.DataColumn("新備考1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column26)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._column01}, true))
            Me._column01.AutoIncrement = true
            Me._column01.AutoIncrementSeed = -1
            Me._column01.AutoIncrementStep = -1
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewUserInfoRow() As UserInfoRow
            Return CType(Me.NewRow,UserInfoRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserInfoRow(builder)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserInfoRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._userInfoRowChangedHandlers) Is Nothing) Then
                Me._userInfoRowChangedHandlers.Invoke(Me, New UserInfoRowChangeEvent(CType(e.Row,UserInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._userInfoRowChangingHandlers) Is Nothing) Then
                Me._userInfoRowChangingHandlers.Invoke(Me, New UserInfoRowChangeEvent(CType(e.Row,UserInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._userInfoRowDeletedHandlers) Is Nothing) Then
                Me._userInfoRowDeletedHandlers.Invoke(Me, New UserInfoRowChangeEvent(CType(e.Row,UserInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._userInfoRowDeletingHandlers) Is Nothing) Then
                Me._userInfoRowDeletingHandlers.Invoke(Me, New UserInfoRowChangeEvent(CType(e.Row,UserInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUserInfoRow(ByVal row As UserInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''定型文2Rowが変更されるときに発生する行を表します。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class StandardTextRowChangeEventArgs
        Inherits Global.System.EventArgs
        
        Private _row As 定型文2Row
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 定型文2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function Row() As 定型文2Row
            Return Me._row
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
End Class
