Option Strict Off
Option Explicit On

Partial Public Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 取得ツールFRow
        Inherits Global.System.Data.DataRow
        
        Private _fTable As AcquisitionToolFTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._fTable = CType(Me.Table,AcquisitionToolFTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me._fTable.Column3()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(22772)& Microsoft.VisualBasic.ChrW(21517)& ",テーブル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール F"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Nu"& _ 
                            "ll にできません。",e)
                End Try
            End Get
            Set
                Me(Me._fTable.Column3()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ふりがな() As String
            Get
                Try 
                    Return CType(Me(Me._fTable.Column4()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(12405)& "りがな,テ"& _ 
                            "ーブル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール F"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._fTable.Column4()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me._fTable.GetTextColumn4()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(37109)& Microsoft.VisualBasic.ChrW(20415)& Microsoft.VisualBasic.ChrW(30058)& Microsoft.VisualBasic.ChrW(21495)& ",テーブ"& _ 
                            "ル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール F"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._fTable.GetTextColumn4()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 住所() As String
            Get
                Try 
                    Return CType(Me(Me._fTable.GetTextColumn5()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(20303)& Microsoft.VisualBasic.ChrW(25152)& ",テーブ"& _ 
                            "ル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール F"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._fTable.GetTextColumn5()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電話番号() As String
            Get
                Try 
                    Return CType(Me(Me._fTable.GetTextColumn6()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(38651)& Microsoft.VisualBasic.ChrW(35441)& Microsoft.VisualBasic.ChrW(30058)& Microsoft.VisualBasic.ChrW(21495)& ",テーブ"& _ 
                            "ル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール F"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._fTable.GetTextColumn6()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _E_Mail() As String
            Get
                Try 
                    Return CType(Me(Me._fTable.GetTextColumn7()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。_E_Mail,テーブル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール F"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null に"& _ 
                            "できません。",e)
                End Try
            End Get
            Set
                Me(Me._fTable.GetTextColumn7()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 備考() As String
            Get
                Try 
                    Return CType(Me(Me._fTable.GetTextColumn8()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(20633)& Microsoft.VisualBasic.ChrW(32771)& ",テーブル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール F"& ""& Microsoft.VisualBasic.ChrW(12365)& "は N"& _ 
                            "ull にできません。",e)
                End Try
            End Get
            Set
                Me(Me._fTable.GetTextColumn8()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日付指定() As String
            Get
                Try 
                    Return CType(Me(Me._fTable.GetTextColumn9()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(26085)& Microsoft.VisualBasic.ChrW(20184)& Microsoft.VisualBasic.ChrW(25351)& Microsoft.VisualBasic.ChrW(23450)& ",テ"& _ 
                            "ーブル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール F"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._fTable.GetTextColumn9()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 時間指定() As String
            Get
                Try 
                    Return CType(Me(Me._fTable.GetTextColumn10()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(26178)& Microsoft.VisualBasic.ChrW(38291)& Microsoft.VisualBasic.ChrW(25351)& Microsoft.VisualBasic.ChrW(23450)& ",テ"& _ 
                            "ーブル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール F"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._fTable.GetTextColumn10()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払方法() As String
            Get
                Try 
                    Return CType(Me(Me._fTable.GetTextColumn11()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(25903)& Microsoft.VisualBasic.ChrW(25648)& Microsoft.VisualBasic.ChrW(26041)& Microsoft.VisualBasic.ChrW(27861)& ",テーブ"& _ 
                            "ル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール F"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._fTable.GetTextColumn11()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 宅配業者() As String
            Get
                Try 
                    Return CType(Me(Me._fTable.GetTextColumn12()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(23429)& Microsoft.VisualBasic.ChrW(37197)& Microsoft.VisualBasic.ChrW(26989)& Microsoft.VisualBasic.ChrW(32773)& ",テーブ"& _ 
                            "ル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール F"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._fTable.GetTextColumn12()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is落札者IDNull() As Boolean
            Return Me.IsNull(Me._fTable.Column2())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set落札者IDNull()
            Me(Me._fTable.Column2()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me._fTable.Column3())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set氏名Null()
            Me(Me._fTable.Column3()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsふりがなNull() As Boolean
            Return Me.IsNull(Me._fTable.Column4())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetふりがなNull()
            Me(Me._fTable.Column4()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is郵便番号Null() As Boolean
            Return Me.IsNull(Me._fTable.GetTextColumn4())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set郵便番号Null()
            Me(Me._fTable.GetTextColumn4()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is住所Null() As Boolean
            Return Me.IsNull(Me._fTable.GetTextColumn5())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set住所Null()
            Me(Me._fTable.GetTextColumn5()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is電話番号Null() As Boolean
            Return Me.IsNull(Me._fTable.GetTextColumn6())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set電話番号Null()
            Me(Me._fTable.GetTextColumn6()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_E_MailNull() As Boolean
            Return Me.IsNull(Me._fTable.GetTextColumn7())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_E_MailNull()
            Me(Me._fTable.GetTextColumn7()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is備考Null() As Boolean
            Return Me.IsNull(Me._fTable.GetTextColumn8())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set備考Null()
            Me(Me._fTable.GetTextColumn8()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is日付指定Null() As Boolean
            Return Me.IsNull(Me._fTable.GetTextColumn9())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set日付指定Null()
            Me(Me._fTable.GetTextColumn9()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is時間指定Null() As Boolean
            Return Me.IsNull(Me._fTable.GetTextColumn10())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set時間指定Null()
            Me(Me._fTable.GetTextColumn10()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is支払方法Null() As Boolean
            Return Me.IsNull(Me._fTable.GetTextColumn11())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set支払方法Null()
            Me(Me._fTable.GetTextColumn11()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is宅配業者Null() As Boolean
            Return Me.IsNull(Me._fTable.GetTextColumn12())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set宅配業者Null()
            Me(Me._fTable.GetTextColumn12()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 取得ツールRRow
        Inherits Global.System.Data.DataRow
        
        Private _rTable As AcquisitionToolRTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._rTable = CType(Me.Table,AcquisitionToolRTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me._rTable.GetKeyColumn()),Integer)
            End Get
            Set
                Me(Me._rTable.GetKeyColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 落札者ID() As String
            Get
                Try 
                    Return CType(Me(Me._rTable.GetTextColumn1()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(33853)& Microsoft.VisualBasic.ChrW(26408)& Microsoft.VisualBasic.ChrW(32773)& "ID,テーブル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール R"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Nu"& _ 
                            "ll にできません。",e)
                End Try
            End Get
            Set
                Me(Me._rTable.GetTextColumn1()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me._rTable.GetTextColumn2()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(22772)& Microsoft.VisualBasic.ChrW(21517)& ",テーブル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール R"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Nu"& _ 
                            "ll にできません。",e)
                End Try
            End Get
            Set
                Me(Me._rTable.GetTextColumn2()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ふりがな() As String
            Get
                Try 
                    Return CType(Me(Me._rTable.GetTextColumn3()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(12405)& "りがな,テ"& _ 
                            "ーブル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール R"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._rTable.GetTextColumn3()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me._rTable.GetTextColumn4()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(37109)& Microsoft.VisualBasic.ChrW(20415)& Microsoft.VisualBasic.ChrW(30058)& Microsoft.VisualBasic.ChrW(21495)& ",テーブ"& _ 
                            "ル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール R"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._rTable.GetTextColumn4()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 住所() As String
            Get
                Try 
                    Return CType(Me(Me._rTable.GetTextColumn5()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(20303)& Microsoft.VisualBasic.ChrW(25152)& ",テーブ"& _ 
                            "ル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール R"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._rTable.GetTextColumn5()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電話番号() As String
            Get
                Try 
                    Return CType(Me(Me._rTable.GetTextColumn6()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(38651)& Microsoft.VisualBasic.ChrW(35441)& Microsoft.VisualBasic.ChrW(30058)& Microsoft.VisualBasic.ChrW(21495)& ",テーブ"& _ 
                            "ル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール R"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._rTable.GetTextColumn6()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _E_Mail() As String
            Get
                Try 
                    Return CType(Me(Me._rTable.GetTextColumn7()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。_E_Mail,テーブル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール R"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null に"& _ 
                            "できません。",e)
                End Try
            End Get
            Set
                Me(Me._rTable.GetTextColumn7()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 備考() As String
            Get
                Try 
                    Return CType(Me(Me._rTable.GetTextColumn8()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(20633)& Microsoft.VisualBasic.ChrW(32771)& ",テーブル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール R"& ""& Microsoft.VisualBasic.ChrW(12365)& "は N"& _ 
                            "ull にできません。",e)
                End Try
            End Get
            Set
                Me(Me._rTable.GetTextColumn8()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日付指定() As String
            Get
                Try 
                    Return CType(Me(Me._rTable.GetTextColumn9()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(26085)& Microsoft.VisualBasic.ChrW(20184)& Microsoft.VisualBasic.ChrW(25351)& Microsoft.VisualBasic.ChrW(23450)& ",テ"& _ 
                            "ーブル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール R"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._rTable.GetTextColumn9()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 時間指定() As String
            Get
                Try 
                    Return CType(Me(Me._rTable.GetTextColumn10()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(26178)& Microsoft.VisualBasic.ChrW(38291)& Microsoft.VisualBasic.ChrW(25351)& Microsoft.VisualBasic.ChrW(23450)& ",テ"& _ 
                            "ーブル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール R"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._rTable.GetTextColumn10()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払方法() As String
            Get
                Try 
                    Return CType(Me(Me._rTable.GetTextColumn11()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(25903)& Microsoft.VisualBasic.ChrW(25648)& Microsoft.VisualBasic.ChrW(26041)& Microsoft.VisualBasic.ChrW(27861)& ",テーブ"& _ 
                            "ル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール R"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._rTable.GetTextColumn11()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 宅配業者() As String
            Get
                Try 
                    Return CType(Me(Me._rTable.GetTextColumn12()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値を Null にすることはできません。"& Microsoft.VisualBasic.ChrW(23429)& Microsoft.VisualBasic.ChrW(37197)& Microsoft.VisualBasic.ChrW(26989)& Microsoft.VisualBasic.ChrW(32773)& ",テーブ"& _ 
                            "ル"& Microsoft.VisualBasic.ChrW(12398)& ""& Microsoft.VisualBasic.ChrW(21015)& "取得ツール R"& ""& Microsoft.VisualBasic.ChrW(12365)& "は Null にできません。",e)
                End Try
            End Get
            Set
                Me(Me._rTable.GetTextColumn12()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is落札者IDNull() As Boolean
            Return Me.IsNull(Me._rTable.GetTextColumn1())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set落札者IDNull()
            Me(Me._rTable.GetTextColumn1()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me._rTable.GetTextColumn2())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set氏名Null()
            Me(Me._rTable.GetTextColumn2()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsふりがなNull() As Boolean
            Return Me.IsNull(Me._rTable.GetTextColumn3())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetふりがなNull()
            Me(Me._rTable.GetTextColumn3()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is郵便番号Null() As Boolean
            Return Me.IsNull(Me._rTable.GetTextColumn4())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set郵便番号Null()
            Me(Me._rTable.GetTextColumn4()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is住所Null() As Boolean
            Return Me.IsNull(Me._rTable.GetTextColumn5())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set住所Null()
            Me(Me._rTable.GetTextColumn5()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is電話番号Null() As Boolean
            Return Me.IsNull(Me._rTable.GetTextColumn6())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set電話番号Null()
            Me(Me._rTable.GetTextColumn6()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_E_MailNull() As Boolean
            Return Me.IsNull(Me._rTable.GetTextColumn7())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_E_MailNull()
            Me(Me._rTable.GetTextColumn7()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is備考Null() As Boolean
            Return Me.IsNull(Me._rTable.GetTextColumn8())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set備考Null()
            Me(Me._rTable.GetTextColumn8()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is日付指定Null() As Boolean
            Return Me.IsNull(Me._rTable.GetTextColumn9())
        End Function
        
    End Class
    
End Class
