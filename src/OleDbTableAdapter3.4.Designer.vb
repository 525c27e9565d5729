Partial Public NotInheritable Class OleDbTableAdapter3
    Inherits Global.System.ComponentModel.Component

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecord(ByVal id As Global.System.Nullable(Of Integer), ByVal column1 As String, ByVal column2 As String, ByVal column3 As String, ByVal column4 As String, ByVal column5 As String, ByVal column6 As String, ByVal column7 As String, ByVal column8 As String, ByVal column9 As String, ByVal column10 As String, ByVal column11 As String, ByVal column12 As String, ByVal column13 As String, ByVal column14 As String, ByVal column15 As String, ByVal column16 As String, ByVal column17 As String, ByVal column18 As String, ByVal column19 As String, ByVal column20 As String, ByVal column21 As String, ByVal column22 As String, ByVal column23 As String, ByVal column24 As String, ByVal column25 As String, ByVal column26 As String, ByVal column27 As String, ByVal column28 As String, ByVal column29 As String, ByVal column30 As String, ByVal column31 As String, ByVal column32 As String, ByVal column33 As String, ByVal column34 As String, ByVal column35 As String, ByVal column36 As String, ByVal column37 As String, ByVal column38 As String, ByVal column39 As String, ByVal column40 As String, ByVal column41 As String, ByVal column42 As String, ByVal column43 As String, ByVal column44 As String, ByVal column45 As String, ByVal column46 As String, ByVal column47 As String, ByVal column48 As String, ByVal column49 As String, ByVal column50 As String, ByVal column51 As String, ByVal column52 As String, ByVal column53 As String, ByVal column54 As String, ByVal column55 As String, ByVal column56 As String, ByVal column57 As String, ByVal column58 As String, ByVal column59 As String, ByVal column60 As String, ByVal column61 As String, ByVal column62 As String, ByVal column63 As String, ByVal column64 As String, ByVal originalId As Global.System.Nullable(Of Integer), ByVal originalColumn1 As String, ByVal originalColumn2 As String, ByVal originalColumn3 As String, ByVal originalColumn4 As String, ByVal originalColumn5 As String, ByVal originalColumn6 As String, ByVal originalColumn7 As String, ByVal originalColumn8 As String, ByVal originalColumn9 As String, ByVal originalColumn10 As String, ByVal originalColumn11 As String, ByVal originalColumn12 As String, ByVal originalColumn13 As String, ByVal originalColumn14 As String, ByVal originalColumn15 As String, ByVal originalColumn16 As String, ByVal originalColumn17 As String, ByVal originalColumn18 As String, ByVal originalColumn19 As String, ByVal originalColumn20 As String, ByVal originalColumn21 As String, ByVal originalColumn22 As String, ByVal originalColumn23 As String, ByVal originalColumn24 As String, ByVal originalColumn25 As String, ByVal originalColumn26 As String, ByVal originalColumn27 As String, ByVal originalColumn28 As String, ByVal originalColumn29 As String, ByVal originalColumn30 As String, ByVal originalColumn31 As String, ByVal originalColumn32 As String, ByVal originalColumn33 As String, ByVal originalColumn34 As String, ByVal originalColumn35 As String, ByVal originalColumn36 As String, ByVal originalColumn37 As String, ByVal originalColumn38 As String, ByVal originalColumn39 As String, ByVal originalColumn40 As String, ByVal originalColumn41 As String, ByVal originalColumn42 As String, ByVal originalColumn43 As String, ByVal originalColumn44 As String, ByVal originalColumn45 As String, ByVal originalColumn46 As String, ByVal originalColumn47 As String, ByVal originalColumn48 As String, ByVal originalColumn49 As String, ByVal originalColumn50 As String, ByVal originalColumn51 As String, ByVal originalColumn52 As String, ByVal originalColumn53 As String, ByVal originalColumn54 As String, ByVal originalColumn55 As String, ByVal originalColumn56 As String, ByVal originalColumn57 As String, ByVal originalColumn58 As String, ByVal originalColumn59 As String, ByVal originalColumn60 As String, ByVal originalColumn61 As String, ByVal originalColumn62 As String, ByVal originalColumn63 As String) As Integer
        If (id.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(0).Value = CType(id.Value,Integer)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (column1 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(1).Value = CType(column1,String)
        End If
        If (column2 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(2).Value = CType(column2,String)
        End If
        If (column3 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(3).Value = CType(column3,String)
        End If
        If (column4 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(4).Value = CType(column4,String)
        End If
        If (column5 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(5).Value = CType(column5,String)
        End If
        If (column6 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(6).Value = CType(column6,String)
        End If
        If (column7 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(7).Value = CType(column7,String)
        End If
        If (column8 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(8).Value = CType(column8,String)
        End If
        If (column9 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(9).Value = CType(column9,String)
        End If
        If (column10 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(10).Value = CType(column10,String)
        End If
        If (column11 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(11).Value = CType(column11,String)
        End If
        If (column12 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(12).Value = CType(column12,String)
        End If
        If (column13 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(13).Value = CType(column13,String)
        End If
        If (column14 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(14).Value = CType(column14,String)
        End If
        If (column15 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(15).Value = CType(column15,String)
        End If
        If (column16 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(16).Value = CType(column16,String)
        End If
        If (column17 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(17).Value = CType(column17,String)
        End If
        If (column18 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(18).Value = CType(column18,String)
        End If
        If (column19 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(19).Value = CType(column19,String)
        End If
        If (column20 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(20).Value = CType(column20,String)
        End If
        If (column21 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(21).Value = CType(column21,String)
        End If
        If (column22 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(22).Value = CType(column22,String)
        End If
        If (column23 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(23).Value = CType(column23,String)
        End If
        If (column24 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(24).Value = CType(column24,String)
        End If
        If (column25 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(25).Value = CType(column25,String)
        End If
        If (column26 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(26).Value = CType(column26,String)
        End If
        If (column27 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(27).Value = CType(column27,String)
        End If
        If (column28 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(28).Value = CType(column28,String)
        End If
        If (column29 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(29).Value = CType(column29,String)
        End If
        If (column30 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(30).Value = CType(column30,String)
        End If
        If (column31 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(31).Value = CType(column31,String)
        End If
        If (column32 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(32).Value = CType(column32,String)
        End If
        If (column33 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(33).Value = CType(column33,String)
        End If
        If (column34 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(34).Value = CType(column34,String)
        End If
        If (column35 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(35).Value = CType(column35,String)
        End If
        If (column36 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(36).Value = CType(column36,String)
        End If
        If (column37 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(37).Value = CType(column37,String)
        End If
        If (column38 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(38).Value = CType(column38,String)
        End If
        If (column39 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(39).Value = CType(column39,String)
        End If
        If (column40 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(40).Value = CType(column40,String)
        End If
        If (column41 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(41).Value = CType(column41,String)
        End If
        If (column42 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(42).Value = CType(column42,String)
        End If
        If (column43 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(43).Value = CType(column43,String)
        End If
        If (column44 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(44).Value = CType(column44,String)
        End If
        If (column45 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(45).Value = CType(column45,String)
        End If
        If (column46 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(46).Value = CType(column46,String)
        End If
        If (column47 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(47).Value = CType(column47,String)
        End If
        If (column48 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(48).Value = CType(column48,String)
        End If
        If (column49 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(49).Value = CType(column49,String)
        End If
        If (column50 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(50).Value = CType(column50,String)
        End If
        If (column51 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(51).Value = CType(column51,String)
        End If
        If (column52 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(52).Value = CType(column52,String)
        End If
        If (column53 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(53).Value = CType(column53,String)
        End If
        If (column54 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(54).Value = CType(column54,String)
        End If
        If (column55 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(55).Value = CType(column55,String)
        End If
        If (column56 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(56).Value = CType(column56,String)
        End If
        If (column57 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(57).Value = CType(column57,String)
        End If
        If (column58 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(58).Value = CType(column58,String)
        End If
        If (column59 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(59).Value = CType(column59,String)
        End If
        If (column60 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(60).Value = CType(column60,String)
        End If
        If (column61 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(61).Value = CType(column61,String)
        End If
        If (column62 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(62).Value = CType(column62,String)
        End If
        If (column63 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(63).Value = CType(column63,String)
        End If
        If (column64 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(64).Value = CType(column64,String)
        End If
        If (originalId.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(65).Value = CType(originalId.Value,Integer)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
        End If
        If (originalColumn1 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(67).Value = CType(originalColumn1,String)
        End If
        If (originalColumn2 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(69).Value = CType(originalColumn2,String)
        End If
        If (originalColumn3 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(71).Value = CType(originalColumn3,String)
        End If
        If (originalColumn4 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(73).Value = CType(originalColumn4,String)
        End If
        If (originalColumn5 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(75).Value = CType(originalColumn5,String)
        End If
        If (originalColumn6 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(77).Value = CType(originalColumn6,String)
        End If
        If (originalColumn7 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(79).Value = CType(originalColumn7,String)
        End If
        If (originalColumn8 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(81).Value = CType(originalColumn8,String)
        End If
        If (originalColumn9 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(83).Value = CType(originalColumn9,String)
        End If
        If (originalColumn10 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(85).Value = CType(originalColumn10,String)
        End If
        If (originalColumn11 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(87).Value = CType(originalColumn11,String)
        End If
        If (originalColumn12 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(89).Value = CType(originalColumn12,String)
        End If
        If (originalColumn13 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(91).Value = CType(originalColumn13,String)
        End If
        If (originalColumn14 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(93).Value = CType(originalColumn14,String)
        End If
        If (originalColumn15 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(95).Value = CType(originalColumn15,String)
        End If
        If (originalColumn16 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(97).Value = CType(originalColumn16,String)
        End If
        If (originalColumn17 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(99).Value = CType(originalColumn17,String)
        End If
        If (originalColumn18 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(101).Value = CType(originalColumn18,String)
        End If
        If (originalColumn19 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(103).Value = CType(originalColumn19,String)
        End If
        If (originalColumn20 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(105).Value = CType(originalColumn20,String)
        End If
        If (originalColumn21 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(107).Value = CType(originalColumn21,String)
        End If
        If (originalColumn22 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(109).Value = CType(originalColumn22,String)
        End If
        If (originalColumn23 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(111).Value = CType(originalColumn23,String)
        End If
        If (originalColumn24 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(113).Value = CType(originalColumn24,String)
        End If
        If (originalColumn25 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(115).Value = CType(originalColumn25,String)
        End If
        If (originalColumn26 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(117).Value = CType(originalColumn26,String)
        End If
        If (originalColumn27 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(119).Value = CType(originalColumn27,String)
        End If
        If (originalColumn28 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(121).Value = CType(originalColumn28,String)
        End If
        If (originalColumn29 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(123).Value = CType(originalColumn29,String)
        End If
        If (originalColumn30 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(125).Value = CType(originalColumn30,String)
        End If
        If (originalColumn31 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(127).Value = CType(originalColumn31,String)
        End If
        If (originalColumn32 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(129).Value = CType(originalColumn32,String)
        End If
        If (originalColumn33 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(131).Value = CType(originalColumn33,String)
        End If
        If (originalColumn34 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(133).Value = CType(originalColumn34,String)
        End If
        If (originalColumn35 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(135).Value = CType(originalColumn35,String)
        End If
        If (originalColumn36 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(137).Value = CType(originalColumn36,String)
        End If
        If (originalColumn37 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(139).Value = CType(originalColumn37,String)
        End If
        If (originalColumn38 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(141).Value = CType(originalColumn38,String)
        End If
        If (originalColumn39 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(143).Value = CType(originalColumn39,String)
        End If
        If (originalColumn40 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(145).Value = CType(originalColumn40,String)
        End If
        If (originalColumn41 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(147).Value = CType(originalColumn41,String)
        End If
        If (originalColumn42 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(149).Value = CType(originalColumn42,String)
        End If
        If (originalColumn43 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(151).Value = CType(originalColumn43,String)
        End If
        If (originalColumn44 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(153).Value = CType(originalColumn44,String)
        End If
        If (originalColumn45 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(155).Value = CType(originalColumn45,String)
        End If
        If (originalColumn46 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(157).Value = CType(originalColumn46,String)
        End If
        If (originalColumn47 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(159).Value = CType(originalColumn47,String)
        End If
        If (originalColumn48 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(161).Value = CType(originalColumn48,String)
        End If
        If (originalColumn49 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(163).Value = CType(originalColumn49,String)
        End If
        If (originalColumn50 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(165).Value = CType(originalColumn50,String)
        End If
        If (originalColumn51 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(167).Value = CType(originalColumn51,String)
        End If
        If (originalColumn52 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(169).Value = CType(originalColumn52,String)
        End If
        If (originalColumn53 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(171).Value = CType(originalColumn53,String)
        End If
        If (originalColumn54 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(173).Value = CType(originalColumn54,String)
        End If
        If (originalColumn55 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(175).Value = CType(originalColumn55,String)
        End If
        If (originalColumn56 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(177).Value = CType(originalColumn56,String)
        End If
        If (originalColumn57 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(179).Value = CType(originalColumn57,String)
        End If
        If (originalColumn58 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(181).Value = CType(originalColumn58,String)
        End If
        If (originalColumn59 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(183).Value = CType(originalColumn59,String)
        End If
        If (originalColumn60 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(185).Value = CType(originalColumn60,String)
        End If
        If (originalColumn61 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(187).Value = CType(originalColumn61,String)
        End If
        If (originalColumn62 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(189).Value = CType(originalColumn62,String)
        End If
        If (originalColumn63 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(191).Value = CType(originalColumn63,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter.UpdateCommand.Connection.State
        If ((Me.EnsureAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
End Class
