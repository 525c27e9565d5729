'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
Public NotInheritable Class AcquireToolFTableAdapter
    Inherits Global.System.ComponentModel.Component

    Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

    Private _connection As Global.System.Data.OleDb.OleDbConnection

    Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.SetClearBeforeFill(True)
    End Sub

    Protected Friend Function GetAdapter() As Global.System.Data.OleDb.OleDbDataAdapter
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

    Protected Function GetCommands() As Global.System.Data.OleDb.OleDbCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection()
        End If
        Return Me._commandCollection
    End Function

    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function

    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = StringTable.GetString(1992190781)
        tableMapping.ColumnMappings.Add("ID", StringTable.GetString(1992206404))
        tableMapping.ColumnMappings.Add("落札者ID", StringTable.GetString(1992178597))
        tableMapping.ColumnMappings.Add("氏名", StringTable.GetString(1992196142))
        tableMapping.ColumnMappings.Add("ふりがな", StringTable.GetString(1992196155))
        tableMapping.ColumnMappings.Add("郵便番号", StringTable.GetString(1992196096))
        tableMapping.ColumnMappings.Add("住所", StringTable.GetString(1992196113))
        tableMapping.ColumnMappings.Add("電話番号", StringTable.GetString(1992179020))
        tableMapping.ColumnMappings.Add("_E_Mail", StringTable.GetString(1992196306))
        tableMapping.ColumnMappings.Add("備考", StringTable.GetString(1992179048))
        tableMapping.ColumnMappings.Add("日付指定", StringTable.GetString(1992178997))
        tableMapping.ColumnMappings.Add("時間指定", StringTable.GetString(1992179142))
        tableMapping.ColumnMappings.Add("支払方法", StringTable.GetString(1992179159))
        tableMapping.ColumnMappings.Add("宅配業者", StringTable.GetString(1992178987))
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [取得ツールF] WHERE ([ID] = ?)"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
        Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [取得ツールF] ([ID], [落札者ID], [氏名], [ふりがな], [郵便番号], [住所], [電話番号], [_E_Mail], [備考], [日付指定], " & _
            "[時間指定], [支払方法], [宅配業者]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("落札者ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "落札者ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("氏名", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "氏名", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ふりがな", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ふりがな", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("郵便番号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "郵便番号", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("住所", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "住所", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("電話番号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "電話番号", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("_E_Mail", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "_E_Mail", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("備考", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "備考", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("日付指定", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "日付指定", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("時間指定", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "時間指定", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("支払方法", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "支払方法", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("宅配業者", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "宅配業者", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [取得ツールF] SET [落札者ID] = ?, [氏名] = ?, [ふりがな] = ?, [郵便番号] = ?, [住所] = ?, [電話番号] = ?, " & _
            "[_E_Mail] = ?, [備考] = ?, [日付指定] = ?, [時間指定] = ?, [支払方法] = ?, [宅配業者] = ? WHERE ([ID] = ?)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("落札者ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "落札者ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("氏名", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "氏名", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ふりがな", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ふりがな", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("郵便番号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "郵便番号", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("住所", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "住所", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("電話番号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "電話番号", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("_E_Mail", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "_E_Mail", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("備考", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "備考", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("日付指定", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "日付指定", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("時間指定", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "時間指定", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("支払方法", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "支払方法", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("宅配業者", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "宅配業者", Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.OleDb.OleDbConnection()
        Me._connection.ConnectionString = My.MySettings.Default.GarvetecDatasConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = "SELECT [ID], [落札者ID], [氏名], [ふりがな], [郵便番号], [住所], [電話番号], [_E_Mail], [備考], [日付指定], [時間指定], [支払方法], " & _
            "[宅配業者] FROM [取得ツールF]"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Fill16(ByVal dataTable As Global.ZalvaZo.GarvetecDatasDataSet.AcquisitionToolFTable) As Integer
        Me.GetAdapter.SelectCommand = Me.GetCommands(0)
        If (Me.GetClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.GetAdapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Update(ByVal dataTable As Global.ZalvaZo.GarvetecDatasDataSet.AcquisitionToolFTable) As Integer
        Return Me.GetAdapter.Update(dataTable)
    End Function
End Class
