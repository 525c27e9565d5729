<Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.DataObject(True),  _
 Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>  _
Partial Public NotInheritable Class OleDbTableAdapter3
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
    
    Private _connection As Global.System.Data.OleDb.OleDbConnection
    
    Private _transaction As Global.System.Data.OleDb.OleDbTransaction
    
    Private _commands() As Global.System.Data.OleDb.OleDbCommand
    
    Private _enabled As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.SetEnabled(True)
    End Sub
    
    Protected Friend Function EnsureAdapter() As Global.System.Data.OleDb.OleDbDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter()
        End If
        Return Me._adapter
    End Function
    
    Friend Function GetConnection() As Global.System.Data.OleDb.OleDbConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection()
        End If
        Return Me._connection
    End Function
    
    Friend Sub SetConnection(ByVal value As Global.System.Data.OleDb.OleDbConnection)
        Me._connection = value
        If (Not (Me.EnsureAdapter().InsertCommand) Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Connection = value
        End If
        If (Not (Me.EnsureAdapter().DeleteCommand) Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Connection = value
        End If
        If (Not (Me.EnsureAdapter().UpdateCommand) Is Nothing) Then
            Me.EnsureAdapter().UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                Me.GetCommands()(i).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    Friend Function GetTransaction() As Global.System.Data.OleDb.OleDbTransaction
        Return Me._transaction
    End Function
    
    Friend Sub SetTransaction(ByVal value As Global.System.Data.OleDb.OleDbTransaction)
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            Me.GetCommands()(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        If ((Not (Me.EnsureAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.EnsureAdapter().DeleteCommand) Is Nothing)) Then
            Me.EnsureAdapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.EnsureAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.EnsureAdapter().InsertCommand) Is Nothing)) Then
            Me.EnsureAdapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.EnsureAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.EnsureAdapter().UpdateCommand) Is Nothing)) Then
            Me.EnsureAdapter().UpdateCommand.Transaction = Me._transaction
        End If
    End Sub
    
    Protected Function GetCommands() As Global.System.Data.OleDb.OleDbCommand()
        If (Me._commands Is Nothing) Then
            Me.InitCommands()
        End If
        Return Me._commands
    End Function
    
    Public Function IsEnabled() As Boolean
        Return Me._enabled
    End Function
    
    Public Sub SetEnabled(ByVal value As Boolean)
        Me._enabled = value
    End Sub
    
End Class
