' Typed row wrappers for two tables of the enclosing DataSet. Each row casts its owning table to
' that table's concrete type once, when the DataRowBuilder constructs it. Every accessor then gets
' a DataColumn from that cached table and reads or writes the cell through the DataRow indexer. In
' 完了ナビMRow, the string getters turn the InvalidCastException raised by a DBNull cell into a
' StrongTypingException, with a message taken from StringTable. The Is_nNull and Set_nNull pairs
' let callers test a cell for DBNull before reading it, or store DBNull in it. Property and helper
' numbers always run one behind the column getter numbers, so Column7 and Is_7Null both use
' GetColumn08().
Option Strict Off
Option Explicit On

Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 完了ナビDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once in the constructor. The null helpers call Column31() on it, so
        ''' Me.Table is not recast on every call.
        ''' </summary>
        Private _dTable As CompletionNaviDTable
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly. Rows come from a DataRowBuilder, which
        ''' the base constructor uses to attach the row to its table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first because it sets up the table link that Me.Table
            ' reads on the next line.
            MyBase.New(rb)
            ' Construction fails with InvalidCastException unless the owning table is a
            ' CompletionNaviDTable. This ties the row class to that table type.
            Me._dTable = CType(Me.Table,CompletionNaviDTable)
        End Sub
        
        ''' <summary>
        ''' Returns True when the cell under Column31() holds DBNull. The 30 in the name is one less
        ''' than the 31 in the accessor, the same offset the M row uses throughout.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_30Null() As Boolean
            Return Me.IsNull(Me._dTable.Column31())
        End Function
        
        ''' <summary>
        ''' Clears that same cell by storing Convert.DBNull. Is_30Null then returns True until a
        ''' value is written to the column again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_30Null()
            Me(Me._dTable.Column31()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''完了ナビMテーブルの行を表します。
    '''</summary>
    Partial Public Class 完了ナビMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once at construction. Every property and null helper below gets its
        ''' DataColumn through this field's GetColumnNN methods.
        ''' </summary>
        Private _mTable As CompletedNaviTable
        
        ''' <summary>
        ''' Same pattern as the D row: the builder supplies the table link, then the table is cast
        ''' to CompletedNaviTable and cached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If Me.Table is not a CompletedNaviTable, CType throws here and the row is never
            ' created.
            Me._mTable = CType(Me.Table,CompletedNaviTable)
        End Sub
        
        ''' <summary>
        ''' Integer column read from GetColumn01(). Unlike the string properties below, this getter
        ''' has no catch, so a DBNull cell escapes as a plain InvalidCastException, not a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                ' CType on an Object goes through the Visual Basic runtime conversion. A cell
                ' holding the string "12" yields 12; DBNull or an unconvertible value throws.
                Return CType(Me(Me._mTable.GetColumn01()),Integer)
            End Get
            Set
                ' Boxes the Integer into the cell. Type checking against the column and change
                ' tracking happen inside the DataRow indexer.
                Me(Me._mTable.GetColumn01()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First string property. It is stored under GetColumn02() because property numbers are
        ''' shifted by one from the table's column getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column1() As String
            Get
                ' The Try guards only the cast. When the cell holds DBNull, CType throws
                ' InvalidCastException, which the catch wraps.
                Try 
                    Return CType(Me(Me._mTable.GetColumn02()),String)
                Catch e As Global.System.InvalidCastException
                    ' The original exception is kept as InnerException. The message comes from
                    ' StringTable by a numeric id, and each string property passes its own
                    ' distinct id.
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992179982), e)
                End Try
            End Get
            Set
                ' The value is written as given; an empty string is stored as an empty string, not
                ' as DBNull. Use Set_1Null to clear the cell.
                Me(Me._mTable.GetColumn02()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column2 reads and writes GetColumn03(). Call Is_2Null before reading, because the getter
        ''' throws on DBNull instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column2() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn03()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992180191), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn03()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column3 maps to GetColumn04(). Every string property here reads in the same three steps:
        ''' get the column, index the row, cast the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column3() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn04()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992180136), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn04()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column4 maps to GetColumn05(). Is_4Null and Set_4Null use the same column, so the
        ''' property and its helpers always refer to one cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column4() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn05()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992180345), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn05()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column5 maps to GetColumn06(). A DBNull there surfaces to callers as
        ''' StrongTypingException, never as a Nothing result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column5() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn06()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992180426), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn06()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column6 maps to GetColumn07(). Writing a string replaces whatever the cell held,
        ''' including DBNull, so Is_6Null then returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column6() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn07()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992180379), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn07()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: if the cell under GetColumn08() holds DBNull, reading Column7 makes CType
        ''' fail, the catch runs, and StrongTypingException is thrown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column7() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn08()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992180564), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn08()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column8 maps to GetColumn09(), following the same offset of one between property number
        ''' and column number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column8() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn09()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992180517), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn09()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column9 maps to GetColumn10(). This is where the two-digit column getters begin, while
        ''' the property is still numbered 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column9() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn10()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992180726), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn10()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column10 maps to GetColumn11(). It pairs with Is_10Null and Set_10Null, which address
        ''' the same column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column10() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn11()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992180807), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn11()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column11 maps to GetColumn12(). The setter and the getter use the same accessor, so a
        ''' round trip returns the written string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column11() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn12()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992180758), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn12()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column12 maps to GetColumn13(). Its null helpers are the last pair declared in this
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column12() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn13()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992180965), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn13()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column13 maps to GetColumn14(). If the cell holds DBNull, the getter throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column13() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn14()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992180916), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn14()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column14 maps to GetColumn15(). Catching StrongTypingException around this getter is one
        ''' way to handle cells that were never filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column14() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn15()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992181019), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn15()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column15 maps to GetColumn16(). The catch reacts only to InvalidCastException; other
        ''' exceptions from the indexer pass through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column15() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn16()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992181226), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn16()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column16 maps to GetColumn17(), using the same cast-and-wrap read as the properties
        ''' above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column16() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn17()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992181177), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn17()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column17 maps to GetColumn18(). Because the column is looked up on the cached table,
        ''' reading it costs no cast of Me.Table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column17() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn18()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992181256), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn18()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column18 maps to GetColumn19(). Setting the value goes straight into the DataRow indexer
        ''' with no conversion in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column18() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn19()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992181471), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn19()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column19 maps to GetColumn20(). The catch turns the cast failure into a
        ''' StrongTypingException with this property's own message id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column19() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn20()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992181422), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn20()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column20 maps to GetColumn21(). Like every string property here, it throws rather than
        ''' returning a default when the cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column20() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn21()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992181629), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn21()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column21 maps to GetColumn22(). Its read and write paths match Column20, with the column
        ''' one further along.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column21() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn22()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992181708), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn22()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column22 maps to GetColumn23(). A write followed by a read returns the same string
        ''' unless the column's own rules change the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column22() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn23()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992181651), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn23()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column23 maps to GetColumn24(). Its message id starts a higher range than the properties
        ''' above, but it is still only a key into StringTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column23() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn24()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992185954), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn24()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column24 maps to GetColumn25(). A DBNull read ends in StrongTypingException with the
        ''' InvalidCastException kept inside it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column24() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn25()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992185905), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn25()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column25 maps to GetColumn26(), using the same Try/Catch around the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column25() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn26()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992185984), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn26()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column26 maps to GetColumn27(). The setter accepts any String and leaves validation to
        ''' the DataColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column26() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn27()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992186199), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn27()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column27 maps to GetColumn28(). The offset of one holds here too: property 27, column
        ''' getter 28.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column27() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn28()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992186150), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn28()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column28 maps to GetColumn29(). As with the neighbouring properties, DBNull is the usual
        ''' cause of the caught cast failure.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column28() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn29()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992186357), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn29()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column29 maps to GetColumn30(), the second-to-last string column of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column29() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn30()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992186436), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn30()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column30 maps to GetColumn31(), the highest column getter this row uses. With ID on
        ''' GetColumn01(), it covers 31 column getters in all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Column30() As String
            Get
                Try 
                    Return CType(Me(Me._mTable.GetColumn31()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992186411), e)
                End Try
            End Get
            Set
                Me(Me._mTable.GetColumn31()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the Column1 cell, GetColumn02(), through DataRow.IsNull. A True result means
        ''' reading Column1 would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_1Null() As Boolean
            Return Me.IsNull(Me._mTable.GetColumn02())
        End Function
        
        ''' <summary>
        ''' Writes DBNull into the Column1 cell. Afterwards Is_1Null returns True and reading
        ''' Column1 throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_1Null()
            Me(Me._mTable.GetColumn02()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when GetColumn03(), the Column2 cell, holds DBNull. Check this before reading
        ''' Column2 to avoid the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_2Null() As Boolean
            Return Me.IsNull(Me._mTable.GetColumn03())
        End Function
        
        ''' <summary>
        ''' Clears the Column2 cell. Setting Column2 to a string later makes Is_2Null return False
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_2Null()
            Me(Me._mTable.GetColumn03()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Column3, on GetColumn04().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_3Null() As Boolean
            Return Me.IsNull(Me._mTable.GetColumn04())
        End Function
        
        ''' <summary>
        ''' Stores DBNull under GetColumn04(), the same cell the Column3 setter writes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_3Null()
            Me(Me._mTable.GetColumn04()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Column4, on GetColumn05(), with the same shift of one as the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_4Null() As Boolean
            Return Me.IsNull(Me._mTable.GetColumn05())
        End Function
        
        ''' <summary>
        ''' Marks the Column4 cell as DBNull. There is no empty-string substitute; the cell holds
        ''' DBNull itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_4Null()
            Me(Me._mTable.GetColumn05()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Column5, reading GetColumn06().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_5Null() As Boolean
            Return Me.IsNull(Me._mTable.GetColumn06())
        End Function
        
        ''' <summary>
        ''' Stores DBNull under GetColumn06(). The Column5 getter will throw until a string is
        ''' written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_5Null()
            Me(Me._mTable.GetColumn06()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Column6 on GetColumn07(). Call it before the getter to tell an empty cell
        ''' from a real string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_6Null() As Boolean
            Return Me.IsNull(Me._mTable.GetColumn07())
        End Function
        
        ''' <summary>
        ''' Clears the Column6 cell via GetColumn07().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_6Null()
            Me(Me._mTable.GetColumn07()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Column7 on GetColumn08(). For a DBNull cell it returns True, which is the
        ''' case the Column7 getter turns into StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_7Null() As Boolean
            Return Me.IsNull(Me._mTable.GetColumn08())
        End Function
        
        ''' <summary>
        ''' Stores DBNull under GetColumn08(), the Column7 cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_7Null()
            Me(Me._mTable.GetColumn08()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Column8 on GetColumn09().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_8Null() As Boolean
            Return Me.IsNull(Me._mTable.GetColumn09())
        End Function
        
        ''' <summary>
        ''' Clears the Column8 cell through GetColumn09().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_8Null()
            Me(Me._mTable.GetColumn09()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Column9 on GetColumn10(). The helper number 9 and column number 10 follow
        ''' the usual offset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_9Null() As Boolean
            Return Me.IsNull(Me._mTable.GetColumn10())
        End Function
        
        ''' <summary>
        ''' Stores DBNull under GetColumn10(), the Column9 cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_9Null()
            Me(Me._mTable.GetColumn10()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Column10 on GetColumn11().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_10Null() As Boolean
            Return Me.IsNull(Me._mTable.GetColumn11())
        End Function
        
        ''' <summary>
        ''' Clears the Column10 cell via GetColumn11(). Is_10Null then returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_10Null()
            Me(Me._mTable.GetColumn11()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Column11 on GetColumn12().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_11Null() As Boolean
            Return Me.IsNull(Me._mTable.GetColumn12())
        End Function
        
        ''' <summary>
        ''' Stores DBNull under GetColumn12(), the cell behind Column11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_11Null()
            Me(Me._mTable.GetColumn12()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Column12 on GetColumn13(), the last pair of helpers in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_12Null() As Boolean
            Return Me.IsNull(Me._mTable.GetColumn13())
        End Function
        
        ''' <summary>
        ''' Clears the Column12 cell through GetColumn13(). Reading Column12 afterwards throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_12Null()
            Me(Me._mTable.GetColumn13()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
