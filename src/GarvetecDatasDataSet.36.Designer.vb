Option Strict Off
Option Explicit On

Partial Public NotInheritable Class GarvetecDatasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DGV2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド15() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992206296), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド16() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992206247), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド17() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992210446), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド18() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992210645), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド19() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992210620), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド20() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992210715), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド21() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992210914), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド22() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992211017), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド23() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992210960), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド24() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992211199), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド25() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992211270), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド26() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992211245), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド27() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992211444), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド28() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992211539), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド29() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992211514), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド30() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992211585), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド31() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992211816), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド32() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992211767), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド33() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992211870), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド34() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992212069), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド35() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド35Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992212172), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド36() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド36Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992212139), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド37() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド37Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992212338), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド38() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド38Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992212441), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド39() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド39Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992212384), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド40() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992208399), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド41() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992208598), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド42() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992208573), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド43() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992208644), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド44() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド44Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992208867), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド45() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド45Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992208970), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド46() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド46Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992208913), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド47() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド47Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992209144), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド48() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド48Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992209223), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド49() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド49Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992209198), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド50() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992209397), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド51() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド51Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992209500), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド52() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド52Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992209467), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド53() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド53Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992209538), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド54() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド54Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992209769), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フィールド55() As String
            Get
                Try 
                    Return CType(Me(Me._columnOrdinals.フィールド55Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.GetString(1992209712), e)
                End Try
            End Get
            Set
                Me(Me._columnOrdinals.フィールド55Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isフィールド1Null() As Boolean
            Return Me.IsNull(Me._columnOrdinals.フィールド1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setフィールド1Null()
            Me(Me._columnOrdinals.フィールド1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
