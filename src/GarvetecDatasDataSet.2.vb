' Gives typed access to rows of two tables in the dataset: one row type gets paired null-test and
' null-clear methods for fourteen text columns, the other gets an integer key property and
' twenty-eight string properties. Neither row type stores cell values itself. Each member resolves
' its column through a table object held on the row, then reads or writes through the inherited
' DataRow indexer or IsNull, so values, null state, row state and change events all live in the
' DataTable. The navi row casts its Table once at construction, and every one of its accessors
' depends on that cached reference. Reading one of its string properties while the cell holds
' DBNull raises StrongTypingException, so callers test for null first.
Option Strict Off
Option Explicit On

Partial Public Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 完了データー出力Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Tests whether the cell in the column returned by GetTextColumn9 is DBNull, using the
        ''' inherited DataRow.IsNull. The number in the method name and the accessor number differ
        ''' by three (フィールド6 uses 9), and that offset holds through フィールド10 and column 13. A new
        ''' pair must therefore be matched by accessor, not by suffix. DebuggerNonUserCode makes the
        ''' debugger step over these members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isフィールド6Null() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn9())
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull, the same instance as DBNull.Value that IsNull tests for, so
        ''' Isフィールド6Null returns True afterwards. The write goes through the DataRow indexer: it
        ''' raises ColumnChanging and ColumnChanged and moves an unchanged attached row to Modified.
        ''' If the column has AllowDBNull set to False, it throws NoNullAllowedException and the old
        ''' value stays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setフィールド6Null()
            Me(Me._outputTable.GetTextColumn9()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' フィールド7 pairs with GetTextColumn10, which is 7 plus the offset of three.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isフィールド7Null() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn10())
        End Function
        
        ''' <summary>
        ''' Clearing touches this one cell only; other columns and the row's place in its table are
        ''' unchanged, and RejectChanges restores the earlier value until AcceptChanges is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setフィールド7Null()
            Me(Me._outputTable.GetTextColumn10()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' フィールド8 pairs with GetTextColumn11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isフィールド8Null() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn11())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setフィールド8Null()
            Me(Me._outputTable.GetTextColumn11()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' フィールド9 pairs with GetTextColumn12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isフィールド9Null() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn12())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setフィールド9Null()
            Me(Me._outputTable.GetTextColumn12()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' フィールド10 pairs with GetTextColumn13, the last of the pairs offset by three.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isフィールド10Null() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn13())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setフィールド10Null()
            Me(Me._outputTable.GetTextColumn13()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' From here the method names carry no number, and the accessors rise by one per pair: ゆうぷり
        ''' 14, ゆうぷりR 15, ヤマト 16, 佐川 17, S日時 18, E日時 19, ワード 20, 出力アイテム 21, DIR 22. The Is and Set
        ''' methods of a pair must name the same accessor, or clearing one column and testing
        ''' another would disagree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsゆうぷりNull() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn14())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetゆうぷりNull()
            Me(Me._outputTable.GetTextColumn14()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ゆうぷりR uses GetTextColumn15, one above ゆうぷり; the two pairs are independent, so clearing
        ''' one leaves the other's null state as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsゆうぷりRNull() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn15())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetゆうぷりRNull()
            Me(Me._outputTable.GetTextColumn15()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ヤマト uses GetTextColumn16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsヤマトNull() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn16())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetヤマトNull()
            Me(Me._outputTable.GetTextColumn16()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' 佐川 uses GetTextColumn17.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is佐川Null() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn17())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set佐川Null()
            Me(Me._outputTable.GetTextColumn17()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' S日時 only tests for and writes null through GetTextColumn18, so this pair works whatever
        ''' DataType that column has; no typed value is read or converted here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS日時Null() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn18())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS日時Null()
            Me(Me._outputTable.GetTextColumn18()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' E日時 uses GetTextColumn19, and like S日時 it never reads a typed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsE日時Null() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn19())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetE日時Null()
            Me(Me._outputTable.GetTextColumn19()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ワード uses GetTextColumn20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsワードNull() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn20())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetワードNull()
            Me(Me._outputTable.GetTextColumn20()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' 出力アイテム uses GetTextColumn21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is出力アイテムNull() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn21())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set出力アイテムNull()
            Me(Me._outputTable.GetTextColumn21()) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DIR uses GetTextColumn22, the highest accessor number this row type uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIRNull() As Boolean
            Return Me.IsNull(Me._outputTable.GetTextColumn22())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIRNull()
            Me(Me._outputTable.GetTextColumn22()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 完了ナビCRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the row's Table already cast to CompletedNaviCDataTable. It is set once in the
        ''' constructor, and every property below looks up its column through it. DataRow.Table
        ''' cannot be reassigned, so the reference stays valid for the row's lifetime.
        ''' </summary>
        Private _naviTable As CompletedNaviCDataTable
        
        ''' <summary>
        ''' The constructor is Friend and needs a DataRowBuilder, which only DataTable creates, so
        ''' rows of this class come from the table's NewRow path, not from direct construction by
        ''' callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New has to come first because it binds the row to its table; Me.Table is only
            ' readable after that.
            MyBase.New(rb)
            ' CType throws InvalidCastException if the table is not a CompletedNaviCDataTable. So
            ' an instance of this row class never carries a table of another type, and the field
            ' is always set once construction succeeds.
            Me._naviTable = CType(Me.Table,CompletedNaviCDataTable)
        End Sub
        
        ''' <summary>
        ''' ID reads through GetKeyColumn rather than a GetColumn accessor and has no Try block. A
        ''' DBNull cell therefore surfaces as a plain InvalidCastException, not as the
        ''' StrongTypingException the TextValue properties raise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me._naviTable.GetKeyColumn()),Integer)
            End Get
            Set
                ' The Integer is boxed into the cell. Outside an edit, if the row is in its table
                ' and the key column carries a unique constraint, a value another row already
                ' holds throws ConstraintException.
                Me(Me._naviTable.GetKeyColumn()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValueN always maps to GetColumn(N+1): TextValue1 uses GetColumn2 and TextValue28
        ''' uses GetColumn29. Inserting a property means shifting both numbers together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue1() As String
            Get
                ' VB's CType from Object to String throws InvalidCastException on DBNull. The
                ' Catch turns only that failure into StrongTypingException, keeps the original as
                ' the inner exception and takes the message from StringTable.
                Try 
                    ' CType converts a non-string, non-null cell by VB conversion rules rather
                    ' than rejecting it: an Integer 5 stored there reads back as "5".
                    Return CType(Me(Me._naviTable.GetColumn2()),String)
                Catch e As Global.System.InvalidCastException
                    ' The integer passed to StringTable.GetString is different for each of the
                    ' twenty-eight properties; here it serves only as a lookup key.
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992195662),e)
                End Try
            End Get
            Set
                ' Writes to a detached row, one from NewRow not yet added, succeed as well; the
                ' value reaches the table's Rows only once the row is added.
                Me(Me._naviTable.GetColumn2()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue2 uses GetColumn3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue2() As String
            Get
                ' An empty string is a real value, not null, so the getter returns "" without an
                ' exception; only DBNull takes the Catch path.
                Try 
                    Return CType(Me(Me._naviTable.GetColumn3()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992195615),e)
                End Try
            End Get
            Set
                ' If the column sets MaxLength, a longer string makes the indexer throw
                ' ArgumentException and the cell keeps its old value.
                Me(Me._naviTable.GetColumn3()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue3 uses GetColumn4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue3() As String
            Get
                Try 
                    ' The indexer reads the Default version: while BeginEdit is open it returns
                    ' the proposed value, otherwise the current one.
                    Return CType(Me(Me._naviTable.GetColumn4()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992195816),e)
                End Try
            End Get
            Set
                ' If the column is ReadOnly, this assignment throws ReadOnlyException.
                Me(Me._naviTable.GetColumn4()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue4 uses GetColumn5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue4() As String
            Get
                ' The Catch names only InvalidCastException, so any other exception from the
                ' indexer passes through unwrapped.
                Try 
                    Return CType(Me(Me._naviTable.GetColumn5()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992195769),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn5()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue5 uses GetColumn6. To avoid the exception, test the cell first with the
        ''' inherited DataRow.IsNull on the same column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue5() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn6()),String)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so a handler for
                    ' DataException catches it as well.
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992195850),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn6()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue6 uses GetColumn7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue6() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn7()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992196059),e)
                End Try
            End Get
            Set
                ' A handler on the table's ColumnChanging event can replace the proposed value
                ' before it is stored, so the cell may not end up holding exactly the string
                ' assigned here.
                Me(Me._naviTable.GetColumn7()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue7 uses GetColumn8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue7() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn8()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992195988),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn8()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue8 uses GetColumn9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue8() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn9()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992192101),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn9()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue9 uses GetColumn10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue9() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn10()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992192054),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn10()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue10 uses GetColumn11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue10() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn11()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992192135),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn11()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue11 uses GetColumn12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue11() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn12()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992192342),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn12()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue12 uses GetColumn13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue12() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn13()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992192293),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn13()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue13 uses GetColumn14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue13() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn14()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992192500),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn14()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue14 uses GetColumn15.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue14() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn15()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992192603),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn15()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue15 uses GetColumn16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue15() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn16()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992192554),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn16()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue16 uses GetColumn17.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue16() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn17()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992192761),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn17()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue17 uses GetColumn18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue17() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn18()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992192840),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn18()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue18 uses GetColumn19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue18() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn19()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992192799),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn19()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue19 uses GetColumn20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue19() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn20()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992193006),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn20()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue20 uses GetColumn21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue20() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn21()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992192957),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn21()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue21 uses GetColumn22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue21() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn22()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992193036),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn22()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue22 uses GetColumn23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue22() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn23()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992193235),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn23()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue23 uses GetColumn24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue23() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn24()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992193186),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn24()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue24 uses GetColumn25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue24() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn25()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992193393),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn25()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue25 uses GetColumn26.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue25() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn26()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992193472),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn26()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue26 uses GetColumn27.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue26() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn27()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992193431),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn27()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue27 uses GetColumn28.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue27() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn28()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992193638),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn28()) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TextValue28 uses GetColumn29, the highest accessor this row type reads; like the others,
        ''' it throws StrongTypingException on DBNull and writes any string straight through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextValue28() As String
            Get
                Try 
                    Return CType(Me(Me._naviTable.GetColumn29()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992193589),e)
                End Try
            End Get
            Set
                Me(Me._naviTable.GetColumn29()) = value
            End Set
        End Property
        
    End Class
    
End Class
