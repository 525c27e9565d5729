Partial Public NotInheritable Class OleDbTableAdapter3
    Inherits Global.System.ComponentModel.Component

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.OleDb.OleDbConnection()
        Me._connection.ConnectionString = Global.ZalvaZo.My.MySettings.Default.GarvetecDatasConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommands()
        Me._commands = New Global.System.Data.OleDb.OleDbCommand(0) {}
        Me._commands(0) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commands(0).Connection = Me.GetConnection()
        Me._commands(0).CommandText = StringTable.GetString(1992236541)
        Me._commands(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill(ByVal dataTable As ZalvaZo.GarvetecDatasDataSet.ActiveTradeTable) As Integer
        Me.EnsureAdapter().SelectCommand = Me.GetCommands()(0)
        Dim returnValue As Integer
        If (Me.IsEnabled() = true) Then
            dataTable.Clear
        End If
        returnValue = Me.EnsureAdapter().Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As ZalvaZo.GarvetecDatasDataSet.ActiveTradeTable
        Me.EnsureAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As ZalvaZo.GarvetecDatasDataSet.ActiveTradeTable = New ZalvaZo.GarvetecDatasDataSet.ActiveTradeTable()
        Me.EnsureAdapter().Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As ZalvaZo.GarvetecDatasDataSet.ActiveTradeTable) As Integer
        Return Me.EnsureAdapter().Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As ZalvaZo.GarvetecDatasDataSet) As Integer
        Return Me.EnsureAdapter().Update(dataSet, StringTable.GetString(1992178571))
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.EnsureAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.EnsureAdapter().Update(dataRows)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function DeleteRecord( _
                ByVal Original_id As Global.System.Nullable(Of Integer),  _
                ByVal Original_f1 As String,  _
                ByVal Original_f2 As String,  _
                ByVal Original_f3 As String,  _
                ByVal Original_f4 As String,  _
                ByVal Original_f5 As String,  _
                ByVal Original_f6 As String,  _
                ByVal Original_f7 As String,  _
                ByVal Original_f8 As String,  _
                ByVal Original_f9 As String,  _
                ByVal Original_f10 As String,  _
                ByVal Original_c1 As String,  _
                ByVal Original_c2 As String,  _
                ByVal Original_c3 As String,  _
                ByVal Original_hca As String,  _
                ByVal Original_hcb As String,  _
                ByVal Original_hcc As String,  _
                ByVal Original_hcd As String,  _
                ByVal Original_hce As String,  _
                ByVal Original_hcf As String,  _
                ByVal Original_hcg As String,  _
                ByVal Original_hch As String,  _
                ByVal Original_hci As String,  _
                ByVal Original_hcj As String,  _
                ByVal Original_hck As String,  _
                ByVal Original_hcl As String,  _
                ByVal Original_hcm As String,  _
                ByVal Original_hcn As String,  _
                ByVal Original_hco As String,  _
                ByVal Original_hcp As String,  _
                ByVal Original_hcq As String,  _
                ByVal Original_hcr As String,  _
                ByVal Original_hcs As String,  _
                ByVal Original_hct As String,  _
                ByVal Original_hcu As String,  _
                ByVal Original_hcv As String,  _
                ByVal Original_hcw As String,  _
                ByVal Original_hcx As String,  _
                ByVal Original_hcy As String,  _
                ByVal Original_hcz As String,  _
                ByVal Original_hda As String,  _
                ByVal Original_hdb As String,  _
                ByVal Original_hdc As String,  _
                ByVal Original_hdd As String,  _
                ByVal Original_hde As String,  _
                ByVal Original_hdf As String,  _
                ByVal Original_hdg As String,  _
                ByVal Original_hdh As String,  _
                ByVal Original_hdi As String,  _
                ByVal Original_hdj As String,  _
                ByVal Original_hdk As String,  _
                ByVal Original_hdl As String,  _
                ByVal Original_hdm As String,  _
                ByVal Original_hdn As String,  _
                ByVal Original_hdo As String,  _
                ByVal Original_hdp As String,  _
                ByVal Original_hdq As String,  _
                ByVal Original_hdr As String,  _
                ByVal Original_hds As String,  _
                ByVal Original_hdt As String,  _
                ByVal Original_hdu As String,  _
                ByVal Original_hdv As String,  _
                ByVal Original_hdw As String,  _
                ByVal Original_hdx As String) As Integer
        If (Original_id.HasValue = true) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(0).Value = CType(Original_id.Value,Integer)
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Original_f1 Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(2).Value = CType(Original_f1,String)
        End If
        If (Original_f2 Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(4).Value = CType(Original_f2,String)
        End If
        If (Original_f3 Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(6).Value = CType(Original_f3,String)
        End If
        If (Original_f4 Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(8).Value = CType(Original_f4,String)
        End If
        If (Original_f5 Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(10).Value = CType(Original_f5,String)
        End If
        If (Original_f6 Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(12).Value = CType(Original_f6,String)
        End If
        If (Original_f7 Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(13).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(13).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(14).Value = CType(Original_f7,String)
        End If
        If (Original_f8 Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(15).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(15).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(16).Value = CType(Original_f8,String)
        End If
        If (Original_f9 Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(17).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(17).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(18).Value = CType(Original_f9,String)
        End If
        If (Original_f10 Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(19).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(19).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(20).Value = CType(Original_f10,String)
        End If
        If (Original_c1 Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(21).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(21).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(22).Value = CType(Original_c1,String)
        End If
        If (Original_c2 Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(23).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(23).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(24).Value = CType(Original_c2,String)
        End If
        If (Original_c3 Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(25).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(25).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(26).Value = CType(Original_c3,String)
        End If
        If (Original_hca Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(27).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(27).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(28).Value = CType(Original_hca,String)
        End If
        If (Original_hcb Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(29).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(29).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(30).Value = CType(Original_hcb,String)
        End If
        If (Original_hcc Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(31).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(31).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(32).Value = CType(Original_hcc,String)
        End If
        If (Original_hcd Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(33).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(33).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(34).Value = CType(Original_hcd,String)
        End If
        If (Original_hce Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(35).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(35).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(36).Value = CType(Original_hce,String)
        End If
        If (Original_hcf Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(37).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(37).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(38).Value = CType(Original_hcf,String)
        End If
        If (Original_hcg Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(39).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(39).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(40).Value = CType(Original_hcg,String)
        End If
        If (Original_hch Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(41).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(41).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(42).Value = CType(Original_hch,String)
        End If
        If (Original_hci Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(43).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(43).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(44).Value = CType(Original_hci,String)
        End If
        If (Original_hcj Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(45).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(45).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(46).Value = CType(Original_hcj,String)
        End If
        If (Original_hck Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(47).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(47).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(48).Value = CType(Original_hck,String)
        End If
        If (Original_hcl Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(49).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(49).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(50).Value = CType(Original_hcl,String)
        End If
        If (Original_hcm Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(51).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(51).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(52).Value = CType(Original_hcm,String)
        End If
        If (Original_hcn Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(53).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(53).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(54).Value = CType(Original_hcn,String)
        End If
        If (Original_hco Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(55).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(55).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(56).Value = CType(Original_hco,String)
        End If
        If (Original_hcp Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(57).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(58).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(57).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(58).Value = CType(Original_hcp,String)
        End If
        If (Original_hcq Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(59).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(60).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(59).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(60).Value = CType(Original_hcq,String)
        End If
        If (Original_hcr Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(61).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(62).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(61).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(62).Value = CType(Original_hcr,String)
        End If
        If (Original_hcs Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(63).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(64).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(63).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(64).Value = CType(Original_hcs,String)
        End If
        If (Original_hct Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(65).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(66).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(65).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(66).Value = CType(Original_hct,String)
        End If
        If (Original_hcu Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(67).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(68).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(67).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(68).Value = CType(Original_hcu,String)
        End If
        If (Original_hcv Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(69).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(70).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(69).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(70).Value = CType(Original_hcv,String)
        End If
        If (Original_hcw Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(71).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(72).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(71).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(72).Value = CType(Original_hcw,String)
        End If
        If (Original_hcx Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(73).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(74).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(73).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(74).Value = CType(Original_hcx,String)
        End If
        If (Original_hcy Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(75).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(76).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(75).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(76).Value = CType(Original_hcy,String)
        End If
        If (Original_hcz Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(77).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(78).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(77).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(78).Value = CType(Original_hcz,String)
        End If
        If (Original_hda Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(79).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(80).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(79).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(80).Value = CType(Original_hda,String)
        End If
        If (Original_hdb Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(81).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(82).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(81).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(82).Value = CType(Original_hdb,String)
        End If
        If (Original_hdc Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(83).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(84).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(83).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(84).Value = CType(Original_hdc,String)
        End If
        If (Original_hdd Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(85).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(86).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(85).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(86).Value = CType(Original_hdd,String)
        End If
        If (Original_hde Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(87).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(88).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(87).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(88).Value = CType(Original_hde,String)
        End If
        If (Original_hdf Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(89).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(90).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(89).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(90).Value = CType(Original_hdf,String)
        End If
        If (Original_hdg Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(91).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(92).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(91).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(92).Value = CType(Original_hdg,String)
        End If
        If (Original_hdh Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(93).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(94).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(93).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(94).Value = CType(Original_hdh,String)
        End If
        If (Original_hdi Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(95).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(96).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(95).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(96).Value = CType(Original_hdi,String)
        End If
        If (Original_hdj Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(97).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(98).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(97).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(98).Value = CType(Original_hdj,String)
        End If
        If (Original_hdk Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(99).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(100).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(99).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(100).Value = CType(Original_hdk,String)
        End If
        If (Original_hdl Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(101).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(102).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(101).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(102).Value = CType(Original_hdl,String)
        End If
        If (Original_hdm Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(103).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(104).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(103).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(104).Value = CType(Original_hdm,String)
        End If
        If (Original_hdn Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(105).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(106).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(105).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(106).Value = CType(Original_hdn,String)
        End If
        If (Original_hdo Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(107).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(108).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(107).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(108).Value = CType(Original_hdo,String)
        End If
        If (Original_hdp Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(109).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(110).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(109).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(110).Value = CType(Original_hdp,String)
        End If
        If (Original_hdq Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(111).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(112).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(111).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(112).Value = CType(Original_hdq,String)
        End If
        If (Original_hdr Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(113).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(114).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(113).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(114).Value = CType(Original_hdr,String)
        End If
        If (Original_hds Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(115).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(116).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(115).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(116).Value = CType(Original_hds,String)
        End If
        If (Original_hdt Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(117).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(118).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(117).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(118).Value = CType(Original_hdt,String)
        End If
        If (Original_hdu Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(119).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(120).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(119).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(120).Value = CType(Original_hdu,String)
        End If
        If (Original_hdv Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(121).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(122).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(121).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(122).Value = CType(Original_hdv,String)
        End If
        If (Original_hdw Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(123).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(124).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(123).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(124).Value = CType(Original_hdw,String)
        End If
        If (Original_hdx Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(125).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(126).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(125).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(126).Value = CType(Original_hdx,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter().DeleteCommand.Connection.State
        If ((Me.EnsureAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter().DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureAdapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter().DeleteCommand.Connection.Close
            End If
        End Try
    End Function
End Class
