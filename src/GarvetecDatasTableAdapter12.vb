' Moves rows of one table between an OLE DB data source and a typed ShippingOption2DataTable.
' Reads use a single select command, and writes use the adapter's delete, insert and update
' commands. The adapter, connection and select command are built lazily on first use, and all of
' them share the one connection made from application settings unless SetConnection replaces it.
' Fill and GetData send the select through the adapter, the UpdateTable/UpdateDataSet/UpdateRow(s)
' methods let the adapter choose a command per row, and Delete, Insert and Update run one command
' directly with caller-supplied values. A transaction is never begun here; a caller hands one in
' through SetTransaction and it is copied onto every command.
Imports System.Data.SqlClient
Imports System.Data.OleDb

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Public NotInheritable Class GarvetecDatasTableAdapter12
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Created on the first call to GetOrCreateAdapter and configured once in InitAdapter with the
    ''' table mapping and the delete, insert and update commands, which are then reused, parameters
    ''' and all, for every later call.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

    ''' <summary>
    ''' Shared by every command of this component; built from the settings connection string by
    ''' InitConnection, or replaced wholesale through SetConnection.
    ''' </summary>
    Private _connection As Global.System.Data.OleDb.OleDbConnection

    ''' <summary>
    ''' Only stored and copied onto commands. It stays Nothing until SetTransaction is called, and
    ''' nothing here begins, commits or rolls it back.
    ''' </summary>
    Private _transaction As Global.System.Data.OleDb.OleDbTransaction

    ''' <summary>
    ''' Holds the select queries; InitCommandCollection puts exactly one command at index 0, which
    ''' Fill and GetData install as the adapter's SelectCommand.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

    ''' <summary>
    ''' Set True by the constructor, so Fill empties the target table before loading unless a caller
    ''' switches it off to keep existing rows.
    ''' </summary>
    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.SetClearBeforeFill(True)
    End Sub

    ''' <summary>
    ''' Every data method reaches the adapter through here, so InitAdapter runs once per instance
    ''' and no command or connection exists until a method first needs one.
    ''' </summary>
    Protected Friend Function GetOrCreateAdapter() As Global.System.Data.OleDb.OleDbDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter()
        End If
        Return Me._adapter
    End Function

    ''' <summary>
    ''' Creates the connection on first request but never opens it; opening and closing are left to
    ''' the adapter or to Delete, Insert and Update.
    ''' </summary>
    Friend Function GetConnection() As Global.System.Data.OleDb.OleDbConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection()
        End If
        Return Me._connection
    End Function

    ''' <summary>
    ''' Repoints every command at the new connection so none is left on the old one. Reading through
    ''' GetOrCreateAdapter and GetCommands builds the adapter and select command first, so calling
    ''' this before any other method still leaves every command wired to value.
    ''' </summary>
    Friend Sub SetConnection(ByVal value As Global.System.Data.OleDb.OleDbConnection)
        Me._connection = value
        If (Not (Me.GetOrCreateAdapter.InsertCommand) Is Nothing) Then
            Me.GetOrCreateAdapter.InsertCommand.Connection = value
        End If
        If (Not (Me.GetOrCreateAdapter.DeleteCommand) Is Nothing) Then
            Me.GetOrCreateAdapter.DeleteCommand.Connection = value
        End If
        If (Not (Me.GetOrCreateAdapter.UpdateCommand) Is Nothing) Then
            Me.GetOrCreateAdapter.UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        ' GetCommands is evaluated on each pass but returns the same cached array after the first
        ' call.
        Do While (i < Me.GetCommands.Length)
            If (Not (Me.GetCommands(i)) Is Nothing) Then
                Me.GetCommands(i).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub

    Friend Function GetTransaction() As Global.System.Data.OleDb.OleDbTransaction
        Return Me._transaction
    End Function

    ''' <summary>
    ''' Copies the transaction onto the select command and the adapter's three write commands. The
    ''' caller should pass one begun on the connection these commands use; passing Nothing detaches
    ''' every command again.
    ''' </summary>
    Friend Sub SetTransaction(ByVal value As Global.System.Data.OleDb.OleDbTransaction)
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            Me.GetCommands(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        If ((Not (Me.GetOrCreateAdapter) Is Nothing) _
                    AndAlso (Not (Me.GetOrCreateAdapter.DeleteCommand) Is Nothing)) Then
            Me.GetOrCreateAdapter.DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetOrCreateAdapter) Is Nothing) _
                    AndAlso (Not (Me.GetOrCreateAdapter.InsertCommand) Is Nothing)) Then
            Me.GetOrCreateAdapter.InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetOrCreateAdapter) Is Nothing) _
                    AndAlso (Not (Me.GetOrCreateAdapter.UpdateCommand) Is Nothing)) Then
            Me.GetOrCreateAdapter.UpdateCommand.Transaction = Me._transaction
        End If
    End Sub

    Protected Function GetCommands() As Global.System.Data.OleDb.OleDbCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection()
        End If
        Return Me._commandCollection
    End Function

    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function

    ''' <summary>
    ''' Affects only Fill; GetData always loads into a fresh table.
    ''' </summary>
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
        ' Maps the source table name onto the dataset table name, and each of two columns onto a
        ' column of the same name, so Fill and Update match columns without renaming.
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = StringTable.GetString(1992270846)
        tableMapping.DataSetTable = StringTable.GetString(1992185761)
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992206404), StringTable.GetString(1992206404))
        tableMapping.ColumnMappings.Add(StringTable.GetString(1992271944), StringTable.GetString(1992271944))
        Me._adapter.TableMappings.Add(tableMapping)
        ' The write commands get the connection through GetConnection, so building the adapter
        ' also creates the shared connection if it does not yet exist.
        Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = StringTable.GetString(1992075955)
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        ' OLE DB binds parameters by position, not name, so these three must stay in the order
        ' their placeholders appear in the command text. The first carries the original value of
        ' the first mapped column. The second is built with sourceColumnNullMapping True, so the
        ' adapter sets it to 1 when the second column's original value is null and 0 otherwise.
        ' The third carries that original value itself.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992271180), Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), StringTable.GetString(1992206404), Global.System.Data.DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992076286), Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), StringTable.GetString(1992271944), Global.System.Data.DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992076185), Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), StringTable.GetString(1992271944), Global.System.Data.DataRowVersion.Original, False, Nothing))
        Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = StringTable.GetString(1992076216)
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        ' Insert binds the current values of both mapped columns in mapping order, so rows added
        ' to the table are written with the values they hold when Update runs.
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992206404), Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), StringTable.GetString(1992206404), Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992271944), Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), StringTable.GetString(1992271944), Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = StringTable.GetString(1992076329)
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        ' The first two parameters take the row's current values, and the last three repeat the
        ' delete command's trio of original key, null flag and original text in the same order.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992206404), Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), StringTable.GetString(1992206404), Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992271944), Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), StringTable.GetString(1992271944), Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992271180), Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), StringTable.GetString(1992206404), Global.System.Data.DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992076286), Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), StringTable.GetString(1992271944), Global.System.Data.DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(StringTable.GetString(1992076185), Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), StringTable.GetString(1992271944), Global.System.Data.DataRowVersion.Original, False, Nothing))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.OleDb.OleDbConnection()
        ' The connection string is read from application settings when the connection is built;
        ' later changes to the setting do not reach an existing connection.
        Me._connection.ConnectionString = My.MySettings.Default.GarvetecDatasConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitCommandCollection()
        ' An upper bound of 0 makes a one-element array, so index 0 is the only valid command.
        Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = StringTable.GetString(1992076650)
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Function Fill(ByVal dataTable As Global.ZalvaZo.GarvetecDatasDataSet.ShippingOption2DataTable) As Integer
        ' Installed on every call because InitAdapter leaves SelectCommand unset.
        Me.GetOrCreateAdapter.SelectCommand = Me.GetCommands(0)
        If (Me.GetClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        ' The adapter opens a closed connection for the read and closes it afterwards, and returns
        ' the number of rows it loaded.
        Dim returnValue As Integer = Me.GetOrCreateAdapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Function GetData() As Global.ZalvaZo.GarvetecDatasDataSet.ShippingOption2DataTable
        Me.GetOrCreateAdapter.SelectCommand = Me.GetCommands(0)
        ' A fresh table each time, so ClearBeforeFill plays no part and the row count from Fill is
        ' discarded.
        Dim dataTable As Global.ZalvaZo.GarvetecDatasDataSet.ShippingOption2DataTable = New Global.ZalvaZo.GarvetecDatasDataSet.ShippingOption2DataTable()
        Me.GetOrCreateAdapter.Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateTable(ByVal dataTable As Global.ZalvaZo.GarvetecDatasDataSet.ShippingOption2DataTable) As Integer
        ' The adapter runs InsertCommand for Added rows, UpdateCommand for Modified rows and
        ' DeleteCommand for Deleted rows, and returns the total rows affected.
        Return Me.GetOrCreateAdapter.Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateDataSet(ByVal dataSet As Global.ZalvaZo.GarvetecDatasDataSet) As Integer
        ' Passes the same dataset table name the mapping in InitAdapter uses, so the adapter picks
        ' that table out of the data set.
        Return Me.GetOrCreateAdapter.Update(dataSet, StringTable.GetString(1992185761))
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        ' Wraps the single row in a one-element array so the array overload of Update handles it.
        Return Me.GetOrCreateAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetOrCreateAdapter.Update(dataRows)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
    Public Function Delete(ByVal Original_Key As Global.System.Nullable(Of Integer), ByVal Original_Text As String) As Integer
        ' A key without a value is sent as DBNull.
        If (Original_Key.HasValue = True) Then
            Me.GetOrCreateAdapter.DeleteCommand.Parameters(0).Value = CType(Original_Key.Value, Integer)
        Else
            Me.GetOrCreateAdapter.DeleteCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        ' Fills the null flag and value by hand, mirroring what sourceColumnNullMapping does
        ' during adapter updates. For example, Nothing sends flag 1 with DBNull, while "abc" sends
        ' flag 0 with "abc".
        If (Original_Text Is Nothing) Then
            Me.GetOrCreateAdapter.DeleteCommand.Parameters(1).Value = CType(1, Object)
            Me.GetOrCreateAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetOrCreateAdapter.DeleteCommand.Parameters(1).Value = CType(0, Object)
            Me.GetOrCreateAdapter.DeleteCommand.Parameters(2).Value = CType(Original_Text, String)
        End If
        ' The state is recorded before opening so that Finally closes only a connection this
        ' method opened. A Closed connection is opened, used and closed again; one the caller left
        ' Open, for example around a transaction, stays open.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetOrCreateAdapter.DeleteCommand.Connection.State
        ' Tests the Open bit, so any state without it triggers Open.
        If ((Me.GetOrCreateAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetOrCreateAdapter.DeleteCommand.Connection.Open()
        End If
        Try
            ' Returns the row count the provider reports for the statement.
            Dim returnValue As Integer = Me.GetOrCreateAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetOrCreateAdapter.DeleteCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Function Insert(ByVal Key As Global.System.Nullable(Of Integer), ByVal Text As String) As Integer
        ' Parameter values persist between calls, so each call overwrites both of them.
        If (Key.HasValue = True) Then
            Me.GetOrCreateAdapter.InsertCommand.Parameters(0).Value = CType(Key.Value, Integer)
        Else
            Me.GetOrCreateAdapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        ' A Nothing text is stored as DBNull.
        If (Text Is Nothing) Then
            Me.GetOrCreateAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetOrCreateAdapter.InsertCommand.Parameters(1).Value = CType(Text, String)
        End If
        ' The same open-and-restore pattern as Delete, closing only a connection that was Closed
        ' on entry.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetOrCreateAdapter.InsertCommand.Connection.State
        If ((Me.GetOrCreateAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetOrCreateAdapter.InsertCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetOrCreateAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetOrCreateAdapter.InsertCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function Update(ByVal Key As Global.System.Nullable(Of Integer), ByVal Text As String, ByVal Original_Key As Global.System.Nullable(Of Integer), ByVal Original_Text As String) As Integer
        ' Indexes 0 to 4 follow the order the parameters were added in InitAdapter: new key, new
        ' text, original key, null flag, original text.
        If (Key.HasValue = True) Then
            Me.GetOrCreateAdapter.UpdateCommand.Parameters(0).Value = CType(Key.Value, Integer)
        Else
            Me.GetOrCreateAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Text Is Nothing) Then
            Me.GetOrCreateAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetOrCreateAdapter.UpdateCommand.Parameters(1).Value = CType(Text, String)
        End If
        ' A missing original key is sent as DBNull.
        If (Original_Key.HasValue = True) Then
            Me.GetOrCreateAdapter.UpdateCommand.Parameters(2).Value = CType(Original_Key.Value, Integer)
        Else
            Me.GetOrCreateAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        ' The same flag-and-value pair as Delete: Nothing gives 1 and DBNull, and "old" gives 0
        ' and "old".
        If (Original_Text Is Nothing) Then
            Me.GetOrCreateAdapter.UpdateCommand.Parameters(3).Value = CType(1, Object)
            Me.GetOrCreateAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetOrCreateAdapter.UpdateCommand.Parameters(3).Value = CType(0, Object)
            Me.GetOrCreateAdapter.UpdateCommand.Parameters(4).Value = CType(Original_Text, String)
        End If
        ' The connection is closed afterwards only if it was Closed on entry.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetOrCreateAdapter.UpdateCommand.Connection.State
        If ((Me.GetOrCreateAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetOrCreateAdapter.UpdateCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetOrCreateAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetOrCreateAdapter.UpdateCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function UpdateSimple(ByVal Text As String, ByVal Original_Key As Global.System.Nullable(Of Integer), ByVal Original_Text As String) As Integer
        ' Passes Original_Key as both the new and the original key, so the key stays unchanged and
        ' only the text changes. For example, UpdateSimple("abc", 5, "old") calls Update(5, "abc",
        ' 5, "old").
        Return Me.Update(Original_Key, Text, Original_Key, Original_Text)
    End Function
End Class
