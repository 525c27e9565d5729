'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class GarvetecDatasTableAdapter15
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
    
    Private _connection As Global.System.Data.OleDb.OleDbConnection
    
    Private _transaction As Global.System.Data.OleDb.OleDbTransaction
    
    Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.SetClearBeforeFill(true)
    End Sub
    
    Protected Friend Function GetAdapter() As Global.System.Data.OleDb.OleDbDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    Friend Function GetConnection() As Global.System.Data.OleDb.OleDbConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    Friend Sub SetConnection(ByVal value As Global.System.Data.OleDb.OleDbConnection)
        Me._connection = value
        If (Not (Me.GetAdapter().InsertCommand) Is Nothing) Then
            Me.GetAdapter().InsertCommand.Connection = value
        End If
        If (Not (Me.GetAdapter().DeleteCommand) Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Connection = value
        End If
        If (Not (Me.GetAdapter().UpdateCommand) Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                CType(Me.GetCommands()(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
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
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().DeleteCommand) Is Nothing)) Then
            Me.GetAdapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().InsertCommand) Is Nothing)) Then
            Me.GetAdapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().UpdateCommand) Is Nothing)) Then
            Me.GetAdapter().UpdateCommand.Transaction = Me._transaction
        End If
    End Sub
    
    Protected Function GetCommands() As Global.System.Data.OleDb.OleDbCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection
        End If
        Return Me._commandCollection
    End Function
    
    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function
    
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = StringTable.GetString(1992270846)
        tableMapping.DataSetTable = StringTable.GetString(1992172139)
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992206404), StringTable.GetString(1992206404))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219768), StringTable.GetString(1992219768))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219760), StringTable.GetString(1992219760))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219656), StringTable.GetString(1992219656))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219648), StringTable.GetString(1992219648))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219672), StringTable.GetString(1992219672))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219664), StringTable.GetString(1992219664))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219688), StringTable.GetString(1992219688))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219680), StringTable.GetString(1992219680))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219704), StringTable.GetString(1992219704))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219696), StringTable.GetString(1992219696))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219855), StringTable.GetString(1992219855))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219846), StringTable.GetString(1992219846))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219869), StringTable.GetString(1992219869))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219860), StringTable.GetString(1992219860))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219875), StringTable.GetString(1992219875))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219898), StringTable.GetString(1992219898))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219889), StringTable.GetString(1992219889))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219784), StringTable.GetString(1992219784))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219783), StringTable.GetString(1992219783))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219806), StringTable.GetString(1992219806))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219797), StringTable.GetString(1992219797))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219820), StringTable.GetString(1992219820))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219835), StringTable.GetString(1992219835))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219826), StringTable.GetString(1992219826))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219977), StringTable.GetString(1992219977))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219968), StringTable.GetString(1992219968))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219999), StringTable.GetString(1992219999))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992219990), StringTable.GetString(1992219990))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992220013), StringTable.GetString(1992220013))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992220004), StringTable.GetString(1992220004))
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = StringTable.GetString(1992241773)
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992271180), Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992206404), Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = StringTable.GetString(1992241714)
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992206404), Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992206404), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219768), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219768), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219760), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219760), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219656), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219656), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219648), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219648), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219672), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219672), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219664), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219664), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219688), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219688), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219680), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219680), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219704), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219704), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219696), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219696), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219855), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219855), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219846), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219846), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219869), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219869), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219860), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219860), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219875), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219875), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219898), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219898), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219889), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219889), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219784), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219784), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219783), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219783), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219806), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219806), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219797), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219797), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219820), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219820), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219835), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219835), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219826), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219826), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219977), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219977), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219968), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219968), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219999), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219999), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219990), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219990), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992220013), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992220013), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992220004), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992220004), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = StringTable.GetString(1992241983)
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992206404), Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992206404), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219768), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219768), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219760), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219760), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219656), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219656), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219648), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219648), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219672), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219672), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219664), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219664), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219688), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219688), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219680), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219680), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219704), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219704), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219696), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219696), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219855), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219855), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219846), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219846), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219869), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219869), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219860), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219860), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219875), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219875), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219898), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219898), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219889), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219889), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219784), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219784), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219783), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219783), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219806), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219806), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219797), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219797), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219820), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219820), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219835), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219835), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219826), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219826), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219977), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219977), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219968), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219968), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219999), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219999), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992219990), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992219990), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992220013), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992220013), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992220004), Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992220004), Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992271180), Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringTable.GetString(1992206404), Global.System.Data.DataRowVersion.Original, false, Nothing))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.OleDb.OleDbConnection()
        Me._connection.ConnectionString = Global.ZalvaZo.My.MySettings.Default.GarvetecDatasConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commandCollection(0).Connection = Me.GetConnection()
        Me._commandCollection(0).CommandText = StringTable.GetString(1992242199)
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill13(ByVal dataTable As Global.ZalvaZo.GarvetecDatasDataSet.InvoiceTable) As Integer
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetAdapter().Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As Global.ZalvaZo.GarvetecDatasDataSet.InvoiceTable
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.ZalvaZo.GarvetecDatasDataSet.InvoiceTable = New Global.ZalvaZo.GarvetecDatasDataSet.InvoiceTable()
        Me.GetAdapter().Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As Global.ZalvaZo.GarvetecDatasDataSet.InvoiceTable) As Integer
        Return Me.GetAdapter().Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.ZalvaZo.GarvetecDatasDataSet) As Integer
        Return Me.GetAdapter().Update(dataSet, StringTable.GetString(1992172139))
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter().Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function Delete(ByVal Original_id As Global.System.Nullable(Of Integer)) As Integer
        If (Original_id.HasValue = true) Then
            Me.GetAdapter().DeleteCommand.Parameters(0).Value = CType(Original_id.Value,Integer)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().DeleteCommand.Connection.State
        If ((Me.GetAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function Insert( _
                ByVal id As Global.System.Nullable(Of Integer),  _
                ByVal field1 As String,  _
                ByVal field2 As String,  _
                ByVal field3 As String,  _
                ByVal field4 As String,  _
                ByVal field5 As String,  _
                ByVal field6 As String,  _
                ByVal field7 As String,  _
                ByVal field8 As String,  _
                ByVal field9 As String,  _
                ByVal field10 As String,  _
                ByVal field11 As String,  _
                ByVal field12 As String,  _
                ByVal field13 As String,  _
                ByVal field14 As String,  _
                ByVal field15 As String,  _
                ByVal field16 As String,  _
                ByVal field17 As String,  _
                ByVal field18 As String,  _
                ByVal field19 As String,  _
                ByVal field20 As String,  _
                ByVal field21 As String,  _
                ByVal field22 As String,  _
                ByVal field23 As String,  _
                ByVal field24 As String,  _
                ByVal field25 As String,  _
                ByVal field26 As String,  _
                ByVal field27 As String,  _
                ByVal field28 As String,  _
                ByVal field29 As String,  _
                ByVal field30 As String) As Integer
        If (id.HasValue = true) Then
            Me.GetAdapter().InsertCommand.Parameters(0).Value = CType(id.Value,Integer)
        Else
            Me.GetAdapter().InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (field1 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(1).Value = CType(field1,String)
        End If
        If (field2 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(2).Value = CType(field2,String)
        End If
        If (field3 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(3).Value = CType(field3,String)
        End If
        If (field4 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(4).Value = CType(field4,String)
        End If
        If (field5 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(5).Value = CType(field5,String)
        End If
        If (field6 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(6).Value = CType(field6,String)
        End If
        If (field7 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(7).Value = CType(field7,String)
        End If
        If (field8 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(8).Value = CType(field8,String)
        End If
        If (field9 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(9).Value = CType(field9,String)
        End If
        If (field10 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(10).Value = CType(field10,String)
        End If
        If (field11 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(11).Value = CType(field11,String)
        End If
        If (field12 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(12).Value = CType(field12,String)
        End If
        If (field13 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(13).Value = CType(field13,String)
        End If
        If (field14 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(14).Value = CType(field14,String)
        End If
        If (field15 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(15).Value = CType(field15,String)
        End If
        If (field16 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(16).Value = CType(field16,String)
        End If
        If (field17 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(17).Value = CType(field17,String)
        End If
        If (field18 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(18).Value = CType(field18,String)
        End If
        If (field19 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(19).Value = CType(field19,String)
        End If
        If (field20 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(20).Value = CType(field20,String)
        End If
        If (field21 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(21).Value = CType(field21,String)
        End If
        If (field22 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(22).Value = CType(field22,String)
        End If
        If (field23 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(23).Value = CType(field23,String)
        End If
        If (field24 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(24).Value = CType(field24,String)
        End If
        If (field25 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(25).Value = CType(field25,String)
        End If
        If (field26 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(26).Value = CType(field26,String)
        End If
        If (field27 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(27).Value = CType(field27,String)
        End If
        If (field28 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(28).Value = CType(field28,String)
        End If
        If (field29 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(29).Value = CType(field29,String)
        End If
        If (field30 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(30).Value = CType(field30,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().InsertCommand.Connection.State
        If ((Me.GetAdapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecord( _
                ByVal id As Global.System.Nullable(Of Integer),  _
                ByVal field1 As String,  _
                ByVal field2 As String,  _
                ByVal field3 As String,  _
                ByVal field4 As String,  _
                ByVal field5 As String,  _
                ByVal field6 As String,  _
                ByVal field7 As String,  _
                ByVal field8 As String,  _
                ByVal field9 As String,  _
                ByVal field10 As String,  _
                ByVal field11 As String,  _
                ByVal field12 As String,  _
                ByVal field13 As String,  _
                ByVal field14 As String,  _
                ByVal field15 As String,  _
                ByVal field16 As String,  _
                ByVal field17 As String,  _
                ByVal field18 As String,  _
                ByVal field19 As String,  _
                ByVal field20 As String,  _
                ByVal field21 As String,  _
                ByVal field22 As String,  _
                ByVal field23 As String,  _
                ByVal field24 As String,  _
                ByVal field25 As String,  _
                ByVal field26 As String,  _
                ByVal field27 As String,  _
                ByVal field28 As String,  _
                ByVal field29 As String,  _
                ByVal field30 As String,  _
                ByVal Original_id As Global.System.Nullable(Of Integer)) As Integer
        If (id.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(0).Value = CType(id.Value,Integer)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (field1 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(1).Value = CType(field1,String)
        End If
        If (field2 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(2).Value = CType(field2,String)
        End If
        If (field3 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(3).Value = CType(field3,String)
        End If
        If (field4 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(4).Value = CType(field4,String)
        End If
        If (field5 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(5).Value = CType(field5,String)
        End If
        If (field6 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(6).Value = CType(field6,String)
        End If
        If (field7 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(7).Value = CType(field7,String)
        End If
        If (field8 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(8).Value = CType(field8,String)
        End If
        If (field9 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(9).Value = CType(field9,String)
        End If
        If (field10 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(10).Value = CType(field10,String)
        End If
        If (field11 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(11).Value = CType(field11,String)
        End If
        If (field12 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(12).Value = CType(field12,String)
        End If
        If (field13 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(13).Value = CType(field13,String)
        End If
        If (field14 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(14).Value = CType(field14,String)
        End If
        If (field15 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(15).Value = CType(field15,String)
        End If
        If (field16 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(16).Value = CType(field16,String)
        End If
        If (field17 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(17).Value = CType(field17,String)
        End If
        If (field18 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(18).Value = CType(field18,String)
        End If
        If (field19 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(19).Value = CType(field19,String)
        End If
        If (field20 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(20).Value = CType(field20,String)
        End If
        If (field21 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(21).Value = CType(field21,String)
        End If
        If (field22 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(22).Value = CType(field22,String)
        End If
        If (field23 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(23).Value = CType(field23,String)
        End If
        If (field24 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(24).Value = CType(field24,String)
        End If
        If (field25 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(25).Value = CType(field25,String)
        End If
        If (field26 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(26).Value = CType(field26,String)
        End If
        If (field27 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(27).Value = CType(field27,String)
        End If
        If (field28 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(28).Value = CType(field28,String)
        End If
        If (field29 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(29).Value = CType(field29,String)
        End If
        If (field30 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(30).Value = CType(field30,String)
        End If
        If (Original_id.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(31).Value = CType(Original_id.Value,Integer)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().UpdateCommand.Connection.State
        If ((Me.GetAdapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecordFromValues( _
                ByVal field1 As String,  _
                ByVal field2 As String,  _
                ByVal field3 As String,  _
                ByVal field4 As String,  _
                ByVal field5 As String,  _
                ByVal field6 As String,  _
                ByVal field7 As String,  _
                ByVal field8 As String,  _
                ByVal field9 As String,  _
                ByVal field10 As String,  _
                ByVal field11 As String,  _
                ByVal field12 As String,  _
                ByVal field13 As String,  _
                ByVal field14 As String,  _
                ByVal field15 As String,  _
                ByVal field16 As String,  _
                ByVal field17 As String,  _
                ByVal field18 As String,  _
                ByVal field19 As String,  _
                ByVal field20 As String,  _
                ByVal field21 As String,  _
                ByVal field22 As String,  _
                ByVal field23 As String,  _
                ByVal field24 As String,  _
                ByVal field25 As String,  _
                ByVal field26 As String,  _
                ByVal field27 As String,  _
                ByVal field28 As String,  _
                ByVal field29 As String,  _
                ByVal field30 As String,  _
                ByVal Original_id As Global.System.Nullable(Of Integer)) As Integer
        Return Me.UpdateRecord(Original_id, field1, field2, field3, field4, field5, field6, field7, field8, field9, field10, field11, field12, field13, field14, field15, field16, field17, field18, field19, field20, field21, field22, field23, field24, field25, field26, field27, field28, field29, field30, Original_id)
    End Function
End Class
