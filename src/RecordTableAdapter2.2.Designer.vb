Partial Public NotInheritable Class RecordTableAdapter2
    Inherits Global.System.ComponentModel.Component

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.OleDb.OleDbConnection()
        Me._connection.ConnectionString = My.MySettings.Default.GarvetecDatasConnectionString
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitCommands()
        Me._commands = New Global.System.Data.OleDb.OleDbCommand(0) {}
        Me._commands(0) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commands(0).Connection = Me.GetConnection()
        Me._commands(0).CommandText = StringTable.GetString(1992256750)
        Me._commands(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function FillTable(ByVal dataTable As Global.ZalvaZo.GarvetecDatasDataSet.AddressTable) As Integer
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        Dim returnValue As Integer
        Dim clear As Boolean = Me.GetClearBeforeFill()
        If (clear = True) Then
            dataTable.Clear()
        End If
        returnValue = Me.GetAdapter().Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Function GetData() As Global.ZalvaZo.GarvetecDatasDataSet.AddressTable
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.ZalvaZo.GarvetecDatasDataSet.AddressTable = New Global.ZalvaZo.GarvetecDatasDataSet.AddressTable()
        Me.GetAdapter().Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateTable(ByVal dataTable As Global.ZalvaZo.GarvetecDatasDataSet.AddressTable) As Integer
        Return Me.GetAdapter().Update(dataTable)
    End Function

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Function UpdateDataSet(ByVal dataSet As Global.ZalvaZo.GarvetecDatasDataSet) As Integer
        Return Me.GetAdapter().Update(dataSet, StringTable.GetString(1992164346))
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter().Update(dataRows)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function DeleteRow(ByVal Original_ID As Global.System.Nullable(Of Integer), ByVal Original_Column1 As String, ByVal Original_Column2 As String, ByVal Original_Column3 As String, ByVal Original_Column4 As String, ByVal Original_Column5 As String, ByVal Original_Column6 As String, ByVal Original_Column7 As String, ByVal Original_Column8 As String, ByVal Original_Column9 As String, ByVal Original_Column10 As String, ByVal Original_Column11 As String, ByVal Original_Column12 As String, ByVal Original_Column13 As String, ByVal Original_Column14 As String, ByVal Original_Column15 As String, ByVal Original_Column16 As String, ByVal Original_Column17 As String, ByVal Original_Column18 As String, ByVal Original_Column19 As String, ByVal Original_Column20 As String, ByVal Original_Column21 As String, ByVal Original_Column22 As String, ByVal Original_Column23 As String, ByVal Original_Column24 As String, ByVal Original_Column25 As String, ByVal Original_Column26 As String, ByVal Original_Column27 As String, ByVal Original_Column28 As String, ByVal Original_Column29 As String, ByVal Original_Column30 As String, ByVal Original_Column31 As String, ByVal Original_Column32 As String, ByVal Original_Column33 As String, ByVal Original_Column34 As String, ByVal Original_Column35 As String, ByVal Original_Column36 As String, ByVal Original_Column37 As String, ByVal Original_Column38 As String, ByVal Original_Column39 As String, ByVal Original_Column40 As String, ByVal Original_Column41 As String, ByVal Original_Column42 As String, ByVal Original_Column43 As String, ByVal Original_Column44 As String, ByVal Original_Column45 As String, ByVal Original_Column46 As String, ByVal Original_Column47 As String, ByVal Original_Column48 As String, ByVal Original_Column49 As String, ByVal Original_Column50 As String, ByVal Original_Column51 As String, ByVal Original_Column52 As String, ByVal Original_Column53 As String, ByVal Original_Column54 As String, ByVal Original_Column55 As String, ByVal Original_Column56 As String, ByVal Original_Column57 As String, ByVal Original_Column58 As String, ByVal Original_Column59 As String, ByVal Original_Column60 As String, ByVal Original_Column61 As String, ByVal Original_Column62 As String, ByVal Original_Column63 As String) As Integer
        If (Original_ID.HasValue = True) Then
            Me.GetAdapter().DeleteCommand.Parameters(0).Value = CType(Original_ID.Value, Integer)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(0).Value = Global.System.Convert.DBNull
        End If
        If (Original_Column1 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(1).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(2).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(1).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(2).Value = CType(Original_Column1, String)
        End If
        If (Original_Column2 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(3).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(4).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(3).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(4).Value = CType(Original_Column2, String)
        End If
        If (Original_Column3 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(5).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(6).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(5).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(6).Value = CType(Original_Column3, String)
        End If
        If (Original_Column4 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(7).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(8).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(7).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(8).Value = CType(Original_Column4, String)
        End If
        If (Original_Column5 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(9).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(10).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(9).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(10).Value = CType(Original_Column5, String)
        End If
        If (Original_Column6 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(11).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(12).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(11).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(12).Value = CType(Original_Column6, String)
        End If
        If (Original_Column7 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(13).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(14).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(13).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(14).Value = CType(Original_Column7, String)
        End If
        If (Original_Column8 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(15).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(16).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(15).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(16).Value = CType(Original_Column8, String)
        End If
        If (Original_Column9 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(17).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(18).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(17).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(18).Value = CType(Original_Column9, String)
        End If
        If (Original_Column10 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(19).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(20).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(19).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(20).Value = CType(Original_Column10, String)
        End If
        If (Original_Column11 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(21).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(22).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(21).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(22).Value = CType(Original_Column11, String)
        End If
        If (Original_Column12 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(23).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(24).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(23).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(24).Value = CType(Original_Column12, String)
        End If
        If (Original_Column13 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(25).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(26).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(25).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(26).Value = CType(Original_Column13, String)
        End If
        If (Original_Column14 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(27).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(28).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(27).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(28).Value = CType(Original_Column14, String)
        End If
        If (Original_Column15 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(29).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(30).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(29).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(30).Value = CType(Original_Column15, String)
        End If
        If (Original_Column16 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(31).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(32).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(31).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(32).Value = CType(Original_Column16, String)
        End If
        If (Original_Column17 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(33).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(34).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(33).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(34).Value = CType(Original_Column17, String)
        End If
        If (Original_Column18 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(35).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(36).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(35).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(36).Value = CType(Original_Column18, String)
        End If
        If (Original_Column19 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(37).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(38).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(37).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(38).Value = CType(Original_Column19, String)
        End If
        If (Original_Column20 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(39).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(40).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(39).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(40).Value = CType(Original_Column20, String)
        End If
        If (Original_Column21 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(41).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(42).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(41).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(42).Value = CType(Original_Column21, String)
        End If
        If (Original_Column22 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(43).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(44).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(43).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(44).Value = CType(Original_Column22, String)
        End If
        If (Original_Column23 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(45).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(46).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(45).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(46).Value = CType(Original_Column23, String)
        End If
        If (Original_Column24 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(47).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(48).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(47).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(48).Value = CType(Original_Column24, String)
        End If
        If (Original_Column25 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(49).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(50).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(49).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(50).Value = CType(Original_Column25, String)
        End If
        If (Original_Column26 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(51).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(52).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(51).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(52).Value = CType(Original_Column26, String)
        End If
        If (Original_Column27 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(53).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(54).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(53).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(54).Value = CType(Original_Column27, String)
        End If
        If (Original_Column28 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(55).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(56).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(55).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(56).Value = CType(Original_Column28, String)
        End If
        If (Original_Column29 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(57).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(58).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(57).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(58).Value = CType(Original_Column29, String)
        End If
        If (Original_Column30 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(59).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(60).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(59).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(60).Value = CType(Original_Column30, String)
        End If
        If (Original_Column31 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(61).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(62).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(61).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(62).Value = CType(Original_Column31, String)
        End If
        If (Original_Column32 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(63).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(64).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(63).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(64).Value = CType(Original_Column32, String)
        End If
        If (Original_Column33 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(65).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(66).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(65).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(66).Value = CType(Original_Column33, String)
        End If
        If (Original_Column34 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(67).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(68).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(67).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(68).Value = CType(Original_Column34, String)
        End If
        If (Original_Column35 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(69).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(70).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(69).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(70).Value = CType(Original_Column35, String)
        End If
        If (Original_Column36 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(71).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(72).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(71).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(72).Value = CType(Original_Column36, String)
        End If
        If (Original_Column37 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(73).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(74).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(73).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(74).Value = CType(Original_Column37, String)
        End If
        If (Original_Column38 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(75).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(76).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(75).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(76).Value = CType(Original_Column38, String)
        End If
        If (Original_Column39 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(77).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(78).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(77).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(78).Value = CType(Original_Column39, String)
        End If
        If (Original_Column40 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(79).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(80).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(79).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(80).Value = CType(Original_Column40, String)
        End If
        If (Original_Column41 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(81).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(82).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(81).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(82).Value = CType(Original_Column41, String)
        End If
        If (Original_Column42 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(83).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(84).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(83).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(84).Value = CType(Original_Column42, String)
        End If
        If (Original_Column43 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(85).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(86).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(85).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(86).Value = CType(Original_Column43, String)
        End If
        If (Original_Column44 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(87).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(88).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(87).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(88).Value = CType(Original_Column44, String)
        End If
        If (Original_Column45 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(89).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(90).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(89).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(90).Value = CType(Original_Column45, String)
        End If
        If (Original_Column46 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(91).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(92).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(91).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(92).Value = CType(Original_Column46, String)
        End If
        If (Original_Column47 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(93).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(94).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(93).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(94).Value = CType(Original_Column47, String)
        End If
        If (Original_Column48 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(95).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(96).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(95).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(96).Value = CType(Original_Column48, String)
        End If
        If (Original_Column49 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(97).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(98).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(97).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(98).Value = CType(Original_Column49, String)
        End If
        If (Original_Column50 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(99).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(100).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(99).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(100).Value = CType(Original_Column50, String)
        End If
        If (Original_Column51 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(101).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(102).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(101).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(102).Value = CType(Original_Column51, String)
        End If
        If (Original_Column52 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(103).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(104).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(103).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(104).Value = CType(Original_Column52, String)
        End If
        If (Original_Column53 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(105).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(106).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(105).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(106).Value = CType(Original_Column53, String)
        End If
        If (Original_Column54 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(107).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(108).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(107).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(108).Value = CType(Original_Column54, String)
        End If
        If (Original_Column55 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(109).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(110).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(109).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(110).Value = CType(Original_Column55, String)
        End If
        If (Original_Column56 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(111).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(112).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(111).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(112).Value = CType(Original_Column56, String)
        End If
        If (Original_Column57 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(113).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(114).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(113).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(114).Value = CType(Original_Column57, String)
        End If
        If (Original_Column58 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(115).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(116).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(115).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(116).Value = CType(Original_Column58, String)
        End If
        If (Original_Column59 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(117).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(118).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(117).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(118).Value = CType(Original_Column59, String)
        End If
        If (Original_Column60 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(119).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(120).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(119).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(120).Value = CType(Original_Column60, String)
        End If
        If (Original_Column61 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(121).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(122).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(121).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(122).Value = CType(Original_Column61, String)
        End If
        If (Original_Column62 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(123).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(124).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(123).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(124).Value = CType(Original_Column62, String)
        End If
        If (Original_Column63 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(125).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(126).Value = Global.System.Convert.DBNull
        Else
            Me.GetAdapter().DeleteCommand.Parameters(125).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(126).Value = CType(Original_Column63, String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().DeleteCommand.Connection.State
        If ((Me.GetAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().DeleteCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetAdapter().DeleteCommand.ExecuteNonQuery()
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().DeleteCommand.Connection.Close()
            End If
        End Try
    End Function
End Class
